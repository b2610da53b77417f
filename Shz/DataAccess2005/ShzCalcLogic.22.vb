Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzCalcLogic

#Region "7-10-2.消費税計算"

    ''' <summary>
    ''' Computes the simplified-taxation schedule in the first row of T_Shz6ShuFhyo5_2Kani. It
    ''' reads the client settings and the tax base row from the same DataSet and writes the
    ''' results back into those rows.
    ''' </summary>
    Public Function Shz6ShuFuhyo52(ByVal userContext As UserContextData, _
        ByVal ds As DataSet) As DataSet


        ' Both tables must be present and hold at least one row. Only the first row of each is
        ' used.
        Dim dr52 As DataRow = ds.Tables("T_Shz6ShuFhyo5_2Kani").Rows(0)
        ' JigyobunruiKbn chooses between the single-business layout and the per-category
        ' layout. It is read several times below, so it must not change during the call.
        Dim drM As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)


        ' Inside this block the code reaches the row both through .Item and through dr52, and
        ' both refer to the same row.
        With dr52

            ' Without the business-category breakdown, every per-category input and override
            ' flag is cleared. Otherwise values entered under the category layout would stay
            ' in the row and feed the 75 percent and comparison logic.
            If ShzNullReplace.NBool(drM("JigyobunruiKbn")) = False Then
                ' Turning the three line-6 flags off makes the reset block below zero 6A to 6C.
                ' Only the category branch computes them, so in this mode they end the run at 0.
                .Item("Fhyo5_2Kingaku6AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku6BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku6CKbn") = False 'チェック

                .Item("Fhyo5_2Kingaku7A") = DBNull.Value
                .Item("Fhyo5_2Kingaku7B") = DBNull.Value
                .Item("Fhyo5_2Kingaku7C") = DBNull.Value
                ' With the ratio flag off, the reset block sets 7DWariai to 0. The category branch
                ' that would compute it is not entered, so every ratio ends at 0 in this mode.
                .Item("Fhyo5_2Kingaku7DWariaiKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku8A") = DBNull.Value
                .Item("Fhyo5_2Kingaku8B") = DBNull.Value
                .Item("Fhyo5_2Kingaku8C") = DBNull.Value
                .Item("Fhyo5_2Kingaku8DWariaiKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku9A") = DBNull.Value
                .Item("Fhyo5_2Kingaku9B") = DBNull.Value
                .Item("Fhyo5_2Kingaku9C") = DBNull.Value
                .Item("Fhyo5_2Kingaku9DWariaiKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku10A") = DBNull.Value
                .Item("Fhyo5_2Kingaku10B") = DBNull.Value
                .Item("Fhyo5_2Kingaku10C") = DBNull.Value
                .Item("Fhyo5_2Kingaku10DWariaiKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku11A") = DBNull.Value
                .Item("Fhyo5_2Kingaku11B") = DBNull.Value
                .Item("Fhyo5_2Kingaku11C") = DBNull.Value
                .Item("Fhyo5_2Kingaku11DWariaiKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku12A") = DBNull.Value
                .Item("Fhyo5_2Kingaku12B") = DBNull.Value
                .Item("Fhyo5_2Kingaku12C") = DBNull.Value
                .Item("Fhyo5_2Kingaku12DWariaiKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku14AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku14BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku14CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku15AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku15BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku15CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku16AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku16BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku16CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku17AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku17BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku17CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku18AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku18BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku18CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku19AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku19BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku19CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku20AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku20BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku20CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku21AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku21BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku21CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku22AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku22BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku22CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku23AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku23BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku23CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku24AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku24BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku24CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku25AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku25BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku25CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku26AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku26BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku26CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku27AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku27BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku27CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku28AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku28BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku28CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku29AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku29BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku29CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku30AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku30BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku30CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku31AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku31BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku31CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku32AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku32BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku32CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku33AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku33BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku33CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku34AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku34BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku34CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku35AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku35BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku35CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku36AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku36BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku36CKbn") = False 'チェック
                .Item("Fhyo5_2Keisanshiki37AKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku37AKbn") = False
                .Item("Fhyo5_2Keisanshiki37BKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku37BKbn") = False
                .Item("Fhyo5_2Keisanshiki37CKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku37CKbn") = False
                .Item("Fhyo5_2Keisanshiki37DKbn") = False 'チェック
                .Item("Fhyo5_2Kingaku37DKbn") = False
            End If

            ' The totals and derived lines are zeroed on every run because only one of the two
            ' branches below fills them. Values from an earlier run in the other mode would
            ' otherwise remain.
            .Item("Fhyo5_2Kingaku5A") = 0D
            .Item("Fhyo5_2Kingaku5B") = 0D
            .Item("Fhyo5_2Kingaku5C") = 0D
            ' 5D is written again only in single-business mode, either from 4D or as the sum of 5A
            ' to 5C depending on flgCheck. In category mode 5A to 5D keep this 0.
            .Item("Fhyo5_2Kingaku5D") = 0D
            ' 6D to 19D and 13A to 13D are filled only by the category branch, so in
            ' single-business mode they end the run at 0.
            .Item("Fhyo5_2Kingaku6D") = 0D
            .Item("Fhyo5_2Kingaku7D") = 0D
            .Item("Fhyo5_2Kingaku8D") = 0D
            .Item("Fhyo5_2Kingaku9D") = 0D
            .Item("Fhyo5_2Kingaku10D") = 0D
            .Item("Fhyo5_2Kingaku11D") = 0D
            .Item("Fhyo5_2Kingaku12D") = 0D
            .Item("Fhyo5_2Kingaku13A") = 0D
            .Item("Fhyo5_2Kingaku13B") = 0D
            .Item("Fhyo5_2Kingaku13C") = 0D
            .Item("Fhyo5_2Kingaku13D") = 0D
            .Item("Fhyo5_2Kingaku14D") = 0D
            .Item("Fhyo5_2Kingaku15D") = 0D
            .Item("Fhyo5_2Kingaku16D") = 0D
            .Item("Fhyo5_2Kingaku17D") = 0D
            .Item("Fhyo5_2Kingaku18D") = 0D
            .Item("Fhyo5_2Kingaku19D") = 0D
            ' In single-business mode no later statement writes 20D to 36D, so they end the run at
            ' the 0 set here.
            .Item("Fhyo5_2Kingaku20D") = 0D
            ' Of the four Minashi fields, only 21DMinashi is written again by this method's own
            ' code. That happens only in category mode, when more than one category has sales and
            ' some 21 column is positive. The other three stay null.
            .Item("Fhyo5_2Kingaku21AMinashi") = DBNull.Value
            .Item("Fhyo5_2Kingaku21BMinashi") = DBNull.Value
            .Item("Fhyo5_2Kingaku21CMinashi") = DBNull.Value
            .Item("Fhyo5_2Kingaku21DMinashi") = DBNull.Value
            ' On the D-column route this method computes 21D only when more than one category has
            ' sales. With one category or none, 21D keeps this 0.
            .Item("Fhyo5_2Kingaku21D") = 0D
            .Item("Fhyo5_2Kingaku22D") = 0D
            .Item("Fhyo5_2Kingaku23D") = 0D
            .Item("Fhyo5_2Kingaku24D") = 0D
            .Item("Fhyo5_2Kingaku25D") = 0D
            .Item("Fhyo5_2Kingaku26D") = 0D
            .Item("Fhyo5_2Kingaku27D") = 0D
            .Item("Fhyo5_2Kingaku28D") = 0D
            .Item("Fhyo5_2Kingaku29D") = 0D
            .Item("Fhyo5_2Kingaku30D") = 0D
            .Item("Fhyo5_2Kingaku31D") = 0D
            .Item("Fhyo5_2Kingaku32D") = 0D
            .Item("Fhyo5_2Kingaku33D") = 0D
            .Item("Fhyo5_2Kingaku34D") = 0D
            .Item("Fhyo5_2Kingaku35D") = 0D
            .Item("Fhyo5_2Kingaku36D") = 0D

            ' Each Kbn flag marks a value the user entered by hand. When the flag is off, the
            ' stored value is reset so it gets recalculated. When it is on, the value is kept
            ' and used as input by the steps below.
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6AKbn")) = False Then
                ' In category mode an unflagged 6A is recomputed as the column total of 7A to 12A.
                ' A flagged 6A feeds 6D as entered, even if it no longer matches the category
                ' amounts.
                .Item("Fhyo5_2Kingaku6A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6BKbn")) = False Then
                .Item("Fhyo5_2Kingaku6B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6CKbn")) = False Then
                .Item("Fhyo5_2Kingaku6C") = 0D
            End If
            ' A ratio reset here is recomputed only when 6D is non-zero. With no sales it reaches
            ' the 75 percent test as 0 and so cannot select a preferred rate.
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku7DWariaiKbn")) = False Then
                .Item("Fhyo5_2Kingaku7DWariai") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku8DWariaiKbn")) = False Then
                .Item("Fhyo5_2Kingaku8DWariai") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku9DWariaiKbn")) = False Then
                .Item("Fhyo5_2Kingaku9DWariai") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku10DWariaiKbn")) = False Then
                .Item("Fhyo5_2Kingaku10DWariai") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku11DWariaiKbn")) = False Then
                .Item("Fhyo5_2Kingaku11DWariai") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku12DWariaiKbn")) = False Then
                .Item("Fhyo5_2Kingaku12DWariai") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14AKbn")) = False Then
                .Item("Fhyo5_2Kingaku14A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14BKbn")) = False Then
                .Item("Fhyo5_2Kingaku14B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14CKbn")) = False Then
                .Item("Fhyo5_2Kingaku14C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15AKbn")) = False Then
                .Item("Fhyo5_2Kingaku15A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15BKbn")) = False Then
                .Item("Fhyo5_2Kingaku15B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15CKbn")) = False Then
                .Item("Fhyo5_2Kingaku15C") = 0D
            End If
            ' When recomputed, 16A to 16C come from the category 9 amounts 9A to 9C.
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16AKbn")) = False Then
                .Item("Fhyo5_2Kingaku16A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16BKbn")) = False Then
                .Item("Fhyo5_2Kingaku16B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16CKbn")) = False Then
                .Item("Fhyo5_2Kingaku16C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17AKbn")) = False Then
                .Item("Fhyo5_2Kingaku17A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17BKbn")) = False Then
                .Item("Fhyo5_2Kingaku17B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17CKbn")) = False Then
                .Item("Fhyo5_2Kingaku17C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18AKbn")) = False Then
                .Item("Fhyo5_2Kingaku18A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18BKbn")) = False Then
                .Item("Fhyo5_2Kingaku18B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18CKbn")) = False Then
                .Item("Fhyo5_2Kingaku18C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19AKbn")) = False Then
                .Item("Fhyo5_2Kingaku19A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19BKbn")) = False Then
                .Item("Fhyo5_2Kingaku19B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19CKbn")) = False Then
                .Item("Fhyo5_2Kingaku19C") = 0D
            End If
            ' 20A to 20C are recomputed only in category mode and only when their own flag is off.
            ' Each is set to 0 when the matching 13 total is 0.
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20AKbn")) = False Then
                .Item("Fhyo5_2Kingaku20A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20BKbn")) = False Then
                .Item("Fhyo5_2Kingaku20B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20CKbn")) = False Then
                .Item("Fhyo5_2Kingaku20C") = 0D
            End If
            ' 21A to 21C are recomputed only when more than one category has sales. With a single
            ' category they keep this 0 or the user's figure.
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21AKbn")) = False Then
                .Item("Fhyo5_2Kingaku21A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21BKbn")) = False Then
                .Item("Fhyo5_2Kingaku21B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21CKbn")) = False Then
                .Item("Fhyo5_2Kingaku21C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22AKbn")) = False Then
                .Item("Fhyo5_2Kingaku22A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22BKbn")) = False Then
                .Item("Fhyo5_2Kingaku22B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22CKbn")) = False Then
                .Item("Fhyo5_2Kingaku22C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23AKbn")) = False Then
                .Item("Fhyo5_2Kingaku23A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23BKbn")) = False Then
                .Item("Fhyo5_2Kingaku23B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23CKbn")) = False Then
                .Item("Fhyo5_2Kingaku23C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24AKbn")) = False Then
                .Item("Fhyo5_2Kingaku24A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24BKbn")) = False Then
                .Item("Fhyo5_2Kingaku24B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24CKbn")) = False Then
                .Item("Fhyo5_2Kingaku24C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25AKbn")) = False Then
                .Item("Fhyo5_2Kingaku25A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25BKbn")) = False Then
                .Item("Fhyo5_2Kingaku25B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25CKbn")) = False Then
                .Item("Fhyo5_2Kingaku25C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26AKbn")) = False Then
                .Item("Fhyo5_2Kingaku26A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26BKbn")) = False Then
                .Item("Fhyo5_2Kingaku26B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26CKbn")) = False Then
                .Item("Fhyo5_2Kingaku26C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27AKbn")) = False Then
                .Item("Fhyo5_2Kingaku27A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27BKbn")) = False Then
                .Item("Fhyo5_2Kingaku27B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27CKbn")) = False Then
                .Item("Fhyo5_2Kingaku27C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28AKbn")) = False Then
                .Item("Fhyo5_2Kingaku28A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28BKbn")) = False Then
                .Item("Fhyo5_2Kingaku28B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28CKbn")) = False Then
                .Item("Fhyo5_2Kingaku28C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29AKbn")) = False Then
                .Item("Fhyo5_2Kingaku29A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29BKbn")) = False Then
                .Item("Fhyo5_2Kingaku29B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29CKbn")) = False Then
                .Item("Fhyo5_2Kingaku29C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30AKbn")) = False Then
                .Item("Fhyo5_2Kingaku30A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30BKbn")) = False Then
                .Item("Fhyo5_2Kingaku30B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30CKbn")) = False Then
                .Item("Fhyo5_2Kingaku30C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku31AKbn")) = False Then
                .Item("Fhyo5_2Kingaku31A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku31BKbn")) = False Then
                .Item("Fhyo5_2Kingaku31B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku31CKbn")) = False Then
                .Item("Fhyo5_2Kingaku31C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku32AKbn")) = False Then
                .Item("Fhyo5_2Kingaku32A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku32BKbn")) = False Then
                .Item("Fhyo5_2Kingaku32B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku32CKbn")) = False Then
                .Item("Fhyo5_2Kingaku32C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku33AKbn")) = False Then
                .Item("Fhyo5_2Kingaku33A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku33BKbn")) = False Then
                .Item("Fhyo5_2Kingaku33B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku33CKbn")) = False Then
                .Item("Fhyo5_2Kingaku33C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku34AKbn")) = False Then
                .Item("Fhyo5_2Kingaku34A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku34BKbn")) = False Then
                .Item("Fhyo5_2Kingaku34B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku34CKbn")) = False Then
                .Item("Fhyo5_2Kingaku34C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku35AKbn")) = False Then
                .Item("Fhyo5_2Kingaku35A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku35BKbn")) = False Then
                .Item("Fhyo5_2Kingaku35B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku35CKbn")) = False Then
                .Item("Fhyo5_2Kingaku35C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku36AKbn")) = False Then
                .Item("Fhyo5_2Kingaku36A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku36BKbn")) = False Then
                .Item("Fhyo5_2Kingaku36B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku36CKbn")) = False Then
                .Item("Fhyo5_2Kingaku36C") = 0D
            End If
            ' Clearing the formula numbers to null, not to a number, lets the comparison below
            ' tell "no formula chosen" apart from a real choice.
            If ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki37AKbn")) = False Then
                ' Later in this method only Keisanshiki37D is assigned again. 37A to 37C end null
                ' unless their flag is on, and the transfer reads the D number for every column.
                .Item("Fhyo5_2Keisanshiki37A") = DBNull.Value
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki37BKbn")) = False Then
                .Item("Fhyo5_2Keisanshiki37B") = DBNull.Value
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki37CKbn")) = False Then
                .Item("Fhyo5_2Keisanshiki37C") = DBNull.Value
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki37DKbn")) = False Then
                .Item("Fhyo5_2Keisanshiki37D") = DBNull.Value
            End If
            ' 37A to 37D restart at 0 here. In single-business mode the transfer does not run, so
            ' they end at 0 unless flagged.
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37AKbn")) = False Then
                .Item("Fhyo5_2Kingaku37A") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37BKbn")) = False Then
                .Item("Fhyo5_2Kingaku37B") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37CKbn")) = False Then
                .Item("Fhyo5_2Kingaku37C") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37DKbn")) = False Then
                .Item("Fhyo5_2Kingaku37D") = 0D
            End If

            ' The first row of T_Shz8perFhyo4Kani must exist. DataRowCollection throws when
            ' the table has no rows.
            Dim dr84 As DataRow = ds.Tables("T_Shz8perFhyo4Kani").Rows(0)
            ' 1B and 1C are refreshed from the sales figures only when HojinKojinKbn is set
            ' and the sales table is present. 1A is never taken from it. A manual override on
            ' either column takes priority.
            If ShzNullReplace.NBool(drM("HojinKojinKbn")) = True AndAlso ds.Tables.Contains("T_Shz8perKazeiUriage") = True Then
                ' Only the first row of the sales table is read. If the table exists but has no
                ' rows, Rows(0) throws.
                Dim drU As DataRow = ds.Tables("T_Shz8perKazeiUriage").Rows(0)
                If ShzNullReplace.NBool(dr84("Fhyo4Kingaku1BKbn")) = False Then
                    ' KazeiUriageKingaku14 feeds 1B and KazeiUriageKingaku15 feeds 1C. The value
                    ' is copied before the thousands rounding below, so the stored base is the
                    ' rounded one, not the raw sales figure.
                    dr84("Fhyo4Kingaku1B") = ShzNullReplace.NDec(drU("KazeiUriageKingaku14"))
                End If
                If ShzNullReplace.NBool(dr84("Fhyo4Kingaku1CKbn")) = False Then
                    dr84("Fhyo4Kingaku1C") = ShzNullReplace.NDec(drU("KazeiUriageKingaku15"))
                End If
            End If
            ' The three bases are rounded down at the thousands digit before 1D is formed, so
            ' 1D is the sum of the rounded values, not the rounded sum.
            dr84("Fhyo4Kingaku1A") = Math.RoundDown(ShzNullReplace.NDec(dr84("Fhyo4Kingaku1A")), -3)
            ' 1B may have just been copied from the sales table. Rounding after that copy means
            ' the stored base is rounded as well.
            dr84("Fhyo4Kingaku1B") = Math.RoundDown(ShzNullReplace.NDec(dr84("Fhyo4Kingaku1B")), -3)
            dr84("Fhyo4Kingaku1C") = Math.RoundDown(ShzNullReplace.NDec(dr84("Fhyo4Kingaku1C")), -3)
            ' Example: 1A 12,345,000, 1B 1,000,000 and 1C 2,000,000 give 1D 15,345,000. dr84 is
            ' written in place, so these rounded bases remain in T_Shz8perFhyo4Kani after the
            ' call.
            dr84("Fhyo4Kingaku1D") = ShzNullReplace.NDec(dr84("Fhyo4Kingaku1A")) + ShzNullReplace.NDec(dr84("Fhyo4Kingaku1B")) + ShzNullReplace.NDec(dr84("Fhyo4Kingaku1C"))

            ' 1A to 1C are read from dr84 after the rounding above, so the rates always apply to
            ' rounded bases. A flagged 1A keeps its entered tax amount even if the base changed.
            If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku1AKbn")) = False Then
                ' Column A uses 3 percent of its base. Example: 12,345,000 × 3 / 100 =
                ' 370,350.
                dr52("Fhyo5_2Kingaku1A") = Math.RoundDown(ShzNullReplace.NDec(dr84("Fhyo4Kingaku1A")) * 3 / 100, 0)
            End If
            If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku1BKbn")) = False Then
                ' Column B uses 4 percent. Example: 12,345,000 × 4 / 100 = 493,800.
                dr52("Fhyo5_2Kingaku1B") = Math.RoundDown(ShzNullReplace.NDec(dr84("Fhyo4Kingaku1B")) * 4 / 100, 0)
            End If
            If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku1CKbn")) = False Then
                ' Column C uses 6.3 percent. The D suffix keeps the calculation in Decimal; a
                ' plain 6.3 would be a Double and turn the product into a Double. Example:
                ' 12,345,000 × 6.3 / 100 = 777,735.
                dr52("Fhyo5_2Kingaku1C") = Math.RoundDown(ShzNullReplace.NDec(dr84("Fhyo4Kingaku1C")) * 6.3D / 100, 0)
            End If
            ' 1D to 3D are plain sums. Overridden column values are included as they stand.
            dr52("Fhyo5_2Kingaku1D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1C"))
            dr52("Fhyo5_2Kingaku2D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2C"))
            dr52("Fhyo5_2Kingaku3D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3C"))
            ' Example: 1A 370,350 plus 2A 0 minus 3A 333,330 gives 4A 37,020. A result below zero
            ' is stored as 0.
            dr52("Fhyo5_2Kingaku4A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2A")) - ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3A"))
            If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4A")) < 0 Then
                dr52("Fhyo5_2Kingaku4A") = 0D
            End If
            ' 4B and 4C follow the same rule with their own columns. Each is clamped separately,
            ' so a shortfall in one column does not reduce another.
            dr52("Fhyo5_2Kingaku4B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2B")) - ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3B"))
            If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4B")) < 0 Then
                dr52("Fhyo5_2Kingaku4B") = 0D
            End If
            dr52("Fhyo5_2Kingaku4C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1C")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2C")) - ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3C"))
            If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4C")) < 0 Then
                dr52("Fhyo5_2Kingaku4C") = 0D
            End If
            ' 4D is computed from the D totals, not from 4A+4B+4C, so it can be smaller than
            ' the sum of the clamped columns.
            dr52("Fhyo5_2Kingaku4D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1D")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2D")) - ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3D"))
            ' Example: 1A 100, 1B 200 and 3A 150 give a raw 4A of −50, stored as 0, and 4B is 200.
            ' Yet 4D is (100 + 200) − 150 = 150, because the D totals still carry the −50.
            If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4D")) < 0 Then
                dr52("Fhyo5_2Kingaku4D") = 0D
            End If

            ' flgCheck selects the D-column route. When True, 5D, 20D, 21D and 37D are derived
            ' from D totals. When False, those D values are the sums of their A, B and C columns.
            Dim flgCheck As Boolean = False

            If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2A")) <> 0 OrElse _
                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2B")) <> 0 OrElse _
                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2C")) <> 0 OrElse _
                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2A")) - ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3A")) < 0 OrElse _
                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2B")) - ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3B")) < 0 OrElse _
                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku1C")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku2C")) - ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku3C")) < 0 Then

                flgCheck = True

            ElseIf ShzNullReplace.NBool(drM("JigyobunruiKbn")) = True AndAlso _
                (ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7A")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7B")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7C")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8A")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8B")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8C")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9A")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9B")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9C")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10A")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10B")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10C")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11A")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11B")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11C")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12A")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12B")) < 0 OrElse _
                 ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12C")) < 0) Then

                ' In category mode, a negative sales figure in any category column also forces
                ' the D-column route. This is because 7D to 12D are clamped at zero on their
                ' own, apart from their A, B and C parts.
                flgCheck = True
            End If

            ' kreala is the single deemed rate used only in single-business mode. The category
            ' branch uses fixed rates per line instead.
            Dim kreala As Decimal
            ' Without the category breakdown, one deemed rate applies to all columns.
            If ShzNullReplace.NBool(drM("JigyobunruiKbn")) = False Then

                ' Every path of the Select Case below assigns kreala, including Case Else, so this
                ' 0 never reaches a multiplication.
                kreala = 0
                ' Select Case True takes the first flag that is set, so if several JigyoKbn
                ' flags are on, the lowest number wins.
                Select Case True
                    ' The six flags map to rates that fall by 0.1, from 0.9 for type 1 to 0.4 for
                    ' type 6.
                    Case ShzNullReplace.NBool(drM("JigyoKbn1"))
                        kreala = 0.9D
                    ' Example: JigyoKbn2 alone gives 0.8. JigyoKbn2 and JigyoKbn4 together still
                    ' give 0.8, because type 2 is tested first.
                    Case ShzNullReplace.NBool(drM("JigyoKbn2"))
                        kreala = 0.8D
                    Case ShzNullReplace.NBool(drM("JigyoKbn3"))
                        kreala = 0.7D
                    Case ShzNullReplace.NBool(drM("JigyoKbn4"))
                        kreala = 0.6D
                    Case ShzNullReplace.NBool(drM("JigyoKbn5"))
                        kreala = 0.5D
                    Case ShzNullReplace.NBool(drM("JigyoKbn6"))
                        kreala = 0.4D
                    ' When no business type flag is set, the rate falls back to 0.8, the same
                    ' as type 2.
                    Case Else
                        kreala = 0.8D
                End Select

                ' Example: 4A = 37,020 at 0.9 gives 33,318.
                dr52("Fhyo5_2Kingaku5A") = _
                    Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4A")) * kreala, 0)
                ' Example: 4B 493,800 at 0.8 gives 395,040.
                dr52("Fhyo5_2Kingaku5B") = _
                    Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4B")) * kreala, 0)
                ' Each column is rounded down to whole yen separately. 5C is 0 whenever 4C was
                ' clamped to 0.
                dr52("Fhyo5_2Kingaku5C") = _
                   Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4C")) * kreala, 0)
                ' On the D-column route, 5D applies the rate to 4D directly instead of adding
                ' the rounded column results.
                If flgCheck = True Then
                    ' Example: 4D = 37,020 at 0.8 gives 29,616.
                    dr52("Fhyo5_2Kingaku5D") = _
                        Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4D")) * kreala, 0)
                Else
                    ' Without flgCheck, 5D stays equal to the sum of the rounded column
                    ' results.
                    dr52("Fhyo5_2Kingaku5D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku5A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku5B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku5C"))
                End If
            Else
                ' 6A to 6C are the column totals of the six categories unless overridden. They
                ' may be negative at this point.
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku6AKbn")) = False Then
                    ' Category amounts are added as entered, negatives included. Example: 7A 1,000
                    ' and 8A −200 with the rest 0 give 6A 800.
                    dr52("Fhyo5_2Kingaku6A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7A")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8A")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9A")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10A")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11A")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12A"))
                End If
                ' 6B and 6C follow the same rule with columns B and C. A flagged total is kept
                ' even if the category amounts changed.
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku6BKbn")) = False Then
                    dr52("Fhyo5_2Kingaku6B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7B")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8B")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9B")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10B")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11B")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12B"))
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku6CKbn")) = False Then
                    dr52("Fhyo5_2Kingaku6C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7C")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8C")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9C")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10C")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11C")) + _
                                               ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12C"))
                End If
                ' 6D is the base for every share below, so it must be formed before the
                ' ratios.
                dr52("Fhyo5_2Kingaku6D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6A")) + _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6B")) + _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6C"))
                ' The total is clamped at zero after summing. A single negative column
                ' therefore lowers 6D but cannot push it below zero.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) < 0 Then
                    dr52("Fhyo5_2Kingaku6D") = 0D
                End If

                ' Each category's D total is clamped by itself. That is why a share computed
                ' against 6D can exceed 100 and is capped below.
                dr52("Fhyo5_2Kingaku7D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7A")) + _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7B")) + _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7C"))
                ' Example: 7A 500, 7B −800 and 7C 100 sum to −200. 7D is stored as 0, so the
                ' category contributes no share.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7D")) < 0 Then
                    dr52("Fhyo5_2Kingaku7D") = 0D
                End If
                dr52("Fhyo5_2Kingaku8D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8A")) + _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8B")) + _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8D")) < 0 Then
                    dr52("Fhyo5_2Kingaku8D") = 0D
                End If
                dr52("Fhyo5_2Kingaku9D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9A")) + _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9B")) + _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9C"))
                ' 9D to 12D get the same per-category clamp as 7D, so no ratio numerator is ever
                ' negative.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9D")) < 0 Then
                    dr52("Fhyo5_2Kingaku9D") = 0D
                End If
                dr52("Fhyo5_2Kingaku10D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10A")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10B")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10D")) < 0 Then
                    dr52("Fhyo5_2Kingaku10D") = 0D
                End If
                dr52("Fhyo5_2Kingaku11D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11A")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11B")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11D")) < 0 Then
                    dr52("Fhyo5_2Kingaku11D") = 0D
                End If
                dr52("Fhyo5_2Kingaku12D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12A")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12B")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12D")) < 0 Then
                    dr52("Fhyo5_2Kingaku12D") = 0D
                End If

                ' When 6D is zero, the division is skipped. The ratios then keep the value
                ' left by the reset above: 0, or the user's figure if overridden.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) <> 0 Then
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku7DWariaiKbn")) = False Then
                        ' Each ratio is the category's share of total sales in percent,
                        ' rounded down to one decimal. Example: 7D = 760 and 6D = 1,000 give
                        ' 76.0.
                        dr52("Fhyo5_2Kingaku7DWariai") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7D")) / _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) * 100, 1)
                        ' A category share can exceed 100 when another category is negative.
                        ' Example: 7D = 1,200 while an 8 column of -200 brings 6D to 1,000,
                        ' which gives 120, so it is capped at 100.
                        If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7DWariai")) > 100 Then
                            dr52("Fhyo5_2Kingaku7DWariai") = 100D
                        End If
                    End If
                    ' Example: 8D 1,000 and 6D 3,000 give 33.333..., which is rounded down to
                    ' 33.3.
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku8DWariaiKbn")) = False Then
                        dr52("Fhyo5_2Kingaku8DWariai") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8D")) / _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) * 100, 1)
                        ' The cap of 100 applies only to computed ratios. A flagged ratio keeps
                        ' its entered value here and meets only the 0 to 999.9 bound at the end.
                        If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8DWariai")) > 100 Then
                            dr52("Fhyo5_2Kingaku8DWariai") = 100D
                        End If
                    End If
                    ' The ratios for categories 9 to 12 use the same one-decimal rounding down and
                    ' the same cap.
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku9DWariaiKbn")) = False Then
                        dr52("Fhyo5_2Kingaku9DWariai") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9D")) / _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) * 100, 1)
                        If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9DWariai")) > 100 Then
                            dr52("Fhyo5_2Kingaku9DWariai") = 100D
                        End If
                    End If
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku10DWariaiKbn")) = False Then
                        dr52("Fhyo5_2Kingaku10DWariai") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10D")) / _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) * 100, 1)
                        If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10DWariai")) > 100 Then
                            dr52("Fhyo5_2Kingaku10DWariai") = 100D
                        End If
                    End If
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku11DWariaiKbn")) = False Then
                        dr52("Fhyo5_2Kingaku11DWariai") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11D")) / _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) * 100, 1)
                        If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11DWariai")) > 100 Then
                            dr52("Fhyo5_2Kingaku11DWariai") = 100D
                        End If
                    End If
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku12DWariaiKbn")) = False Then
                        dr52("Fhyo5_2Kingaku12DWariai") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12D")) / _
                                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) * 100, 1)
                        If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12DWariai")) > 100 Then
                            dr52("Fhyo5_2Kingaku12DWariai") = 100D
                        End If
                    End If
                End If

                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku14AKbn")) = False Then
                    dr52("Fhyo5_2Kingaku14A") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7A")) * 3 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku14BKbn")) = False Then
                    ' Example: 7B 1,000,000 at 4 percent gives 14B 40,000.
                    dr52("Fhyo5_2Kingaku14B") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7B")) * 4 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku14CKbn")) = False Then
                    dr52("Fhyo5_2Kingaku14C") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7C")) * 6.3D / 100, 0)
                End If
                ' Only the D total is clamped here. Negative A, B or C amounts stay in the row
                ' and are treated as zero later through the Kin values.
                dr52("Fhyo5_2Kingaku14D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14D")) < 0 Then
                    dr52("Fhyo5_2Kingaku14D") = 0D
                End If

                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku15AKbn")) = False Then
                    dr52("Fhyo5_2Kingaku15A") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8A")) * 3 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku15BKbn")) = False Then
                    dr52("Fhyo5_2Kingaku15B") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8B")) * 4 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku15CKbn")) = False Then
                    dr52("Fhyo5_2Kingaku15C") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8C")) * 6.3D / 100, 0)
                End If
                ' A negative 15A from negative sales can pull 15D down, but 15D itself is clamped
                ' at 0.
                dr52("Fhyo5_2Kingaku15D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15D")) < 0 Then
                    dr52("Fhyo5_2Kingaku15D") = 0D
                End If

                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku16AKbn")) = False Then
                    dr52("Fhyo5_2Kingaku16A") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9A")) * 3 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku16BKbn")) = False Then
                    dr52("Fhyo5_2Kingaku16B") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9B")) * 4 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku16CKbn")) = False Then
                    dr52("Fhyo5_2Kingaku16C") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9C")) * 6.3D / 100, 0)
                End If
                ' Example: 16A 700, 16B −1,200 and 16C 300 sum to −200. 16D is stored as 0 while
                ' 16B stays negative in the row.
                dr52("Fhyo5_2Kingaku16D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16D")) < 0 Then
                    dr52("Fhyo5_2Kingaku16D") = 0D
                End If

                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku17AKbn")) = False Then
                    dr52("Fhyo5_2Kingaku17A") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10A")) * 3 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku17BKbn")) = False Then
                    dr52("Fhyo5_2Kingaku17B") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10B")) * 4 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku17CKbn")) = False Then
                    dr52("Fhyo5_2Kingaku17C") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10C")) * 6.3D / 100, 0)
                End If
                dr52("Fhyo5_2Kingaku17D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17D")) < 0 Then
                    dr52("Fhyo5_2Kingaku17D") = 0D
                End If

                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku18AKbn")) = False Then
                    dr52("Fhyo5_2Kingaku18A") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11A")) * 3 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku18BKbn")) = False Then
                    dr52("Fhyo5_2Kingaku18B") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11B")) * 4 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku18CKbn")) = False Then
                    dr52("Fhyo5_2Kingaku18C") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11C")) * 6.3D / 100, 0)
                End If
                dr52("Fhyo5_2Kingaku18D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18D")) < 0 Then
                    dr52("Fhyo5_2Kingaku18D") = 0D
                End If

                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku19AKbn")) = False Then
                    dr52("Fhyo5_2Kingaku19A") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12A")) * 3 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku19BKbn")) = False Then
                    dr52("Fhyo5_2Kingaku19B") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12B")) * 4 / 100, 0)
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku19CKbn")) = False Then
                    dr52("Fhyo5_2Kingaku19C") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12C")) * 6.3D / 100, 0)
                End If
                dr52("Fhyo5_2Kingaku19D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19A")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19B")) + ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19C"))
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19D")) < 0 Then
                    dr52("Fhyo5_2Kingaku19D") = 0D
                End If

                Dim Kin14A As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14A")) < 0, 0D, dr52("Fhyo5_2Kingaku14A")))
                Dim Kin15A As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15A")) < 0, 0D, dr52("Fhyo5_2Kingaku15A")))
                Dim Kin16A As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16A")) < 0, 0D, dr52("Fhyo5_2Kingaku16A")))
                Dim Kin17A As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17A")) < 0, 0D, dr52("Fhyo5_2Kingaku17A")))
                Dim Kin18A As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18A")) < 0, 0D, dr52("Fhyo5_2Kingaku18A")))
                Dim Kin19A As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19A")) < 0, 0D, dr52("Fhyo5_2Kingaku19A")))
                ' The B and C Kin values follow the same floor. They feed only 13B and 13C and the
                ' weights of 20B and 20C.
                Dim Kin14B As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14B")) < 0, 0D, dr52("Fhyo5_2Kingaku14B")))
                Dim Kin15B As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15B")) < 0, 0D, dr52("Fhyo5_2Kingaku15B")))
                Dim Kin16B As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16B")) < 0, 0D, dr52("Fhyo5_2Kingaku16B")))
                Dim Kin17B As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17B")) < 0, 0D, dr52("Fhyo5_2Kingaku17B")))
                Dim Kin18B As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18B")) < 0, 0D, dr52("Fhyo5_2Kingaku18B")))
                Dim Kin19B As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19B")) < 0, 0D, dr52("Fhyo5_2Kingaku19B")))
                Dim Kin14C As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14C")) < 0, 0D, dr52("Fhyo5_2Kingaku14C")))
                Dim Kin15C As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15C")) < 0, 0D, dr52("Fhyo5_2Kingaku15C")))
                Dim Kin16C As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16C")) < 0, 0D, dr52("Fhyo5_2Kingaku16C")))
                Dim Kin17C As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17C")) < 0, 0D, dr52("Fhyo5_2Kingaku17C")))
                Dim Kin18C As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18C")) < 0, 0D, dr52("Fhyo5_2Kingaku18C")))
                Dim Kin19C As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19C")) < 0, 0D, dr52("Fhyo5_2Kingaku19C")))
                ' Every Kin value is zero or more, so 13A is never negative. A zero 13A is
                ' therefore the only case the 20A division has to avoid.
                dr52("Fhyo5_2Kingaku13A") = Kin14A + Kin15A + Kin16A + Kin17A + Kin18A + Kin19A
                dr52("Fhyo5_2Kingaku13B") = Kin14B + Kin15B + Kin16B + Kin17B + Kin18B + Kin19B
                ' Example: Kin14C 63,000 with the other C values 0 gives 13C 63,000.
                dr52("Fhyo5_2Kingaku13C") = Kin14C + Kin15C + Kin16C + Kin17C + Kin18C + Kin19C
                ' 13D sums the already clamped 14D to 19D. It is not the sum of 13A, 13B and
                ' 13C.
                dr52("Fhyo5_2Kingaku13D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14D")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15D")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16D")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17D")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18D")) + _
                                            ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19D"))


                'AnJ特別ルール
                Dim flgtokuA As Boolean '１Ａ
                ' A category counts as having sales when any of its three columns is non-zero.
                ' Because only equality with zero is tested, a negative amount also counts.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7A")) = 0 Then
                    ' flgtokuA to flgtokuF belong to categories 7 to 12, not to columns A to C.
                    ' Example: 7A 0, 7B 0 and 7C −50 still set flgtokuA.
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7B")) = 0 AndAlso _
                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7C")) = 0 Then
                        flgtokuA = False
                    Else
                        flgtokuA = True
                    End If
                Else
                    flgtokuA = True
                End If

                Dim flgtokuB As Boolean '１Ｂ
                ' The same non-zero test for category 8 sets flgtokuB.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8A")) = 0 Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8B")) = 0 AndAlso _
                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8C")) = 0 Then
                        flgtokuB = False
                    Else
                        flgtokuB = True
                    End If
                Else
                    flgtokuB = True
                End If

                Dim flgtokuC As Boolean '１C
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9A")) = 0 Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9B")) = 0 AndAlso _
                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9C")) = 0 Then
                        flgtokuC = False
                    Else
                        flgtokuC = True
                    End If
                Else
                    flgtokuC = True
                End If

                Dim flgtokuD As Boolean '１Ｄ
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10A")) = 0 Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10B")) = 0 AndAlso _
                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10C")) = 0 Then
                        flgtokuD = False
                    Else
                        flgtokuD = True
                    End If
                Else
                    flgtokuD = True
                End If

                Dim flgtokuE As Boolean '１Ｅ
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11A")) = 0 Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11B")) = 0 AndAlso _
                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11C")) = 0 Then
                        flgtokuE = False
                    Else
                        flgtokuE = True
                    End If
                Else
                    flgtokuE = True
                End If

                Dim flgtokuF As Boolean '１Ｆ
                ' flgtokuF covers category 12, the last of the six.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12A")) = 0 Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12B")) = 0 AndAlso _
                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12C")) = 0 Then
                        flgtokuF = False
                    Else
                        flgtokuF = True
                    End If
                Else
                    flgtokuF = True
                End If

                Dim cntTok As Integer = 0
                If flgtokuA = True Then cntTok = cntTok + 1
                If flgtokuB = True Then cntTok = cntTok + 1
                If flgtokuC = True Then cntTok = cntTok + 1
                If flgtokuD = True Then cntTok = cntTok + 1
                If flgtokuE = True Then cntTok = cntTok + 1
                If flgtokuF = True Then cntTok = cntTok + 1

                ' YusenWar stays 0 and YusenWarId stays null when no share reaches 75. The 21
                ' amounts computed below are then 0.
                Dim YusenWar As Decimal = 0
                Dim YusenWarId As Object = DBNull.Value
                ' The ratios compared here are percentages with one decimal place, so 75.0
                ' qualifies and 74.9 does not.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku12DWariai")) >= 75 Then
                    YusenWar = 0.4D
                    ' YusenWarId is the category number as text, from "1" to "6". It is copied
                    ' into 21DMinashi further down.
                    YusenWarId = "6"
                End If
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku11DWariai")) >= 75 Then
                    YusenWar = 0.5D
                    YusenWarId = "5"
                End If
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku10DWariai")) >= 75 Then
                    YusenWar = 0.6D
                    YusenWarId = "4"
                End If
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku9DWariai")) >= 75 Then
                    YusenWar = 0.7D
                    YusenWarId = "3"
                End If
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku8DWariai")) >= 75 Then
                    YusenWar = 0.8D
                    YusenWarId = "2"
                End If
                ' Example: 7DWariai 80.0 gives YusenWar 0.9 and YusenWarId "1", whatever the other
                ' shares are.
                If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku7DWariai")) >= 75 Then
                    YusenWar = 0.9D
                    YusenWarId = "1"
                End If
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku20AKbn")) = False Then
                    ' A zero 13A would be a division by zero, so the result is set to 0
                    ' instead.
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13A")) = 0 Then
                        ' The result is stored as 0 rather than left unchanged, so an unflagged
                        ' 20A never keeps an earlier run's value.
                        dr52("Fhyo5_2Kingaku20A") = 0D
                    Else
                        ' Each category's product is rounded down by itself before the sum, so
                        ' the total can come out a few yen below rounding the sum once.
                        dr52("Fhyo5_2Kingaku20A") = _
                            Math.RoundDown((ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4A")) * _
                                            (Math.RoundDown(Kin14A * 0.9D, 0) + _
                                            Math.RoundDown(Kin15A * 0.8D, 0) + _
                                            Math.RoundDown(Kin16A * 0.7D, 0) + _
                                            Math.RoundDown(Kin17A * 0.6D, 0) + _
                                            Math.RoundDown(Kin18A * 0.5D, 0) + _
                                            Math.RoundDown(Kin19A * 0.4D, 0))) / _
                                       ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13A")), 0)
                    End If
                End If
                ' Example: 4A 37,020 with YusenWar 0.9 gives 21A 33,318. With YusenWar 0 it gives
                ' 0.
                If cntTok > 1 Then
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku21AKbn")) = False Then
                        dr52("Fhyo5_2Kingaku21A") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4A")) * YusenWar, 0)
                    End If
                End If

                ' The further combination calculation runs only with three or more categories
                ' with sales. It is skipped when 6D or the column's 13 total is zero. ds is
                ' taken from the call's return value.
                If cntTok > 2 Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) <> 0 AndAlso _
                       ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13A")) <> 0 Then
                        ' The A call runs after 20A and 21A are set and before any B value is
                        ' computed. It receives the column letter and the six category flags.
                        ds = ShiireZeiCalcSub_F52_6S(ds, "A", flgtokuA, flgtokuB, flgtokuC, flgtokuD, flgtokuE, flgtokuF)
                    End If

                End If

                ' 20B mirrors 20A, using 4B, the B Kin values and 13B. It is set to 0 when 13B is
                ' 0.
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku20BKbn")) = False Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13B")) = 0 Then
                        dr52("Fhyo5_2Kingaku20B") = 0D
                    Else
                        ' Example: 4B 40,000 with Kin14B 40,000 as the only B tax gives 36,000
                        ' over 40,000, so 20B is 36,000.
                        dr52("Fhyo5_2Kingaku20B") = _
                            Math.RoundDown((ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4B")) * _
                                            (Math.RoundDown(Kin14B * 0.9D, 0) + _
                                            Math.RoundDown(Kin15B * 0.8D, 0) + _
                                            Math.RoundDown(Kin16B * 0.7D, 0) + _
                                            Math.RoundDown(Kin17B * 0.6D, 0) + _
                                            Math.RoundDown(Kin18B * 0.5D, 0) + _
                                            Math.RoundDown(Kin19B * 0.4D, 0))) / _
                                       ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13B")), 0)
                    End If
                End If

                ' 21B uses the same YusenWar as 21A. The preferred category comes from the D
                ' shares, not from column B alone.
                If cntTok > 1 Then
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku21BKbn")) = False Then
                        dr52("Fhyo5_2Kingaku21B") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4B")) * YusenWar, 0)
                    End If
                End If

                If cntTok > 2 Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) <> 0 AndAlso _
                       ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13B")) <> 0 Then
                        ' The B call follows 20B and 21B, keeping the A, B, C order of the column
                        ' runs.
                        ds = ShiireZeiCalcSub_F52_6S(ds, "B", flgtokuA, flgtokuB, flgtokuC, flgtokuD, flgtokuE, flgtokuF)
                    End If
                End If

                ' 20C mirrors 20A for column C and is set to 0 when 13C is 0.
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku20CKbn")) = False Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13C")) = 0 Then
                        dr52("Fhyo5_2Kingaku20C") = 0D
                    Else
                        dr52("Fhyo5_2Kingaku20C") = _
                            Math.RoundDown((ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4C")) * _
                                            (Math.RoundDown(Kin14C * 0.9D, 0) + _
                                            Math.RoundDown(Kin15C * 0.8D, 0) + _
                                            Math.RoundDown(Kin16C * 0.7D, 0) + _
                                            Math.RoundDown(Kin17C * 0.6D, 0) + _
                                            Math.RoundDown(Kin18C * 0.5D, 0) + _
                                            Math.RoundDown(Kin19C * 0.4D, 0))) / _
                                       ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13C")), 0)
                    End If
                End If

                If cntTok > 1 Then
                    If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku21CKbn")) = False Then
                        dr52("Fhyo5_2Kingaku21C") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4C")) * YusenWar, 0)
                    End If
                End If

                If cntTok > 2 Then
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) <> 0 AndAlso _
                       ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13C")) <> 0 Then
                        ' The C call is the last column call. The D call below runs only on the
                        ' D-column route.
                        ds = ShiireZeiCalcSub_F52_6S(ds, "C", flgtokuA, flgtokuB, flgtokuC, flgtokuD, flgtokuE, flgtokuF)
                    End If
                End If
                ' On the D-column route, 20D and 21D come from the D totals and not from
                ' A+B+C. In this branch 22D to 36D keep the zero set at the start of the
                ' method unless the call below writes them.
                If flgCheck = True Then
                    ' 13D is a sum of clamped totals and is never negative, so zero is the only
                    ' case to guard.
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13D")) = 0 Then
                        dr52("Fhyo5_2Kingaku20D") = 0D
                    Else
                        ' Same weighting as 20A, but it uses the clamped 14D to 19D totals and
                        ' 13D. Those can differ from the Kin values used for the single
                        ' columns.
                        dr52("Fhyo5_2Kingaku20D") = _
                            Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4D")) * _
                                        (Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku14D")) * 0.9D, 0) + _
                                        Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku15D")) * 0.8D, 0) + _
                                        Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku16D")) * 0.7D, 0) + _
                                        Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku17D")) * 0.6D, 0) + _
                                        Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku18D")) * 0.5D, 0) + _
                                        Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku19D")) * 0.4D, 0)) / _
                                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13D")), 0)
                    End If

                    ' 21D has no override flag in this branch, so it is always recomputed when
                    ' more than one category has sales.
                    If cntTok > 1 Then
                        ' Example: 4D 37,020 at 0.9 gives 33,318. With YusenWar 0 the result is 0.
                        dr52("Fhyo5_2Kingaku21D") = Math.RoundDown(ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku4D")) * YusenWar, 0)
                    End If

                    If cntTok > 2 Then
                        ' This call uses 13D instead of a column total. It is the only combination
                        ' call that depends on flgCheck.
                        If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku6D")) <> 0 AndAlso _
                           ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku13D")) <> 0 Then
                            ds = ShiireZeiCalcSub_F52_6S(ds, "D", flgtokuA, flgtokuB, flgtokuC, flgtokuD, flgtokuE, flgtokuF)
                        End If
                    End If
                Else
                    ' Without flgCheck, every D amount from 20 to 36 is simply the sum of its
                    ' three columns. This keeps the D column consistent with whatever the A, B
                    ' and C lines hold, including values the user overrode.
                    dr52("Fhyo5_2Kingaku20D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20C"))
                    ' 21D is summed from the columns even when cntTok is 1; in that case the
                    ' columns were not written this run and hold 0 or the user's figures.
                    dr52("Fhyo5_2Kingaku21D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21C"))
                    dr52("Fhyo5_2Kingaku22D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22C"))
                    dr52("Fhyo5_2Kingaku23D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23C"))
                    dr52("Fhyo5_2Kingaku24D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24C"))
                    dr52("Fhyo5_2Kingaku25D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25C"))
                    dr52("Fhyo5_2Kingaku26D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26C"))
                    dr52("Fhyo5_2Kingaku27D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27C"))
                    dr52("Fhyo5_2Kingaku28D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28C"))
                    dr52("Fhyo5_2Kingaku29D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29C"))
                    dr52("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30C"))
                    dr52("Fhyo5_2Kingaku31D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31C"))
                    dr52("Fhyo5_2Kingaku32D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32C"))
                    dr52("Fhyo5_2Kingaku33D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33C"))
                    dr52("Fhyo5_2Kingaku34D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34C"))
                    dr52("Fhyo5_2Kingaku35D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35C"))
                    ' 36D is the last amount the line-37 comparison looks at.
                    dr52("Fhyo5_2Kingaku36D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36C"))
                End If


                ' With one category or none, 21DMinashi keeps the null set near the start, even if
                ' 21 amounts were entered by hand.
                If cntTok > 1 Then
                    ' The mark is written only if some 21 column is positive. Overridden columns
                    ' count as well, and when no share reached 75 the value written is null.
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21A")) <= 0 AndAlso _
                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21B")) <= 0 AndAlso _
                        ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21C")) <= 0 Then
                        'Do Nothing
                    Else
                        ' The stored value is YusenWarId, the category number as text, or null
                        ' when no share reached 75.
                        dr52("Fhyo5_2Kingaku21DMinashi") = YusenWarId
                    End If
                End If

                '最も有利な方法の比較順をマクロによる記載順（　番号の若い方）としたときの計算式№を記載します。
                Dim Hikakujun As Decimal = 0
                ' A user-chosen formula number, flagged by 37DKbn, is kept and skips the
                ' comparison. Otherwise the number was cleared to null near the start of the
                ' method. The tests use a strict greater-than and run from 20 up to 36, so on
                ' a tie the lower formula number keeps the win. Because Hikakujun starts at 0,
                ' only positive amounts can be chosen. If every D amount is zero or negative,
                ' the formula number stays null and none of the 37 columns are written by the
                ' transfer below.
                If ShzNullReplace.NBool(dr52("Fhyo5_2Keisanshiki37DKbn")) = False Then
                    ' Only D totals are compared, so A, B and C all take the formula that is
                    ' best for the combined figure, even where another formula would be larger
                    ' for a single column.
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20D")) > Hikakujun Then
                        ' Keisanshiki37D is stored as text. Example: 20D 30,000, 21D 33,318 and
                        ' 22D 33,318 select "21", because 22D is not strictly greater.
                        dr52("Fhyo5_2Keisanshiki37D") = "20"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "21"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "22"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "23"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "24"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "25"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "26"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "27"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "28"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "29"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "30"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "31"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "32"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "33"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "34"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "35"
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35D"))
                    End If
                    If ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36D")) > Hikakujun Then
                        dr52("Fhyo5_2Keisanshiki37D") = "36"
                        ' Hikakujun ends as the largest positive D amount. It is used only for the
                        ' comparison and is not stored.
                        Hikakujun = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36D"))
                    End If
                End If


                '申告集計表への転記
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku37AKbn")) = False Then
                    ' The formula number is stored as text such as "20" and turned into a
                    ' number for the Select Case. If it is null or outside 20 to 36, no case
                    ' matches and 37A keeps its earlier value: 0 when not overridden, or the
                    ' user's figure.
                    Dim dr52_37A As Decimal = ShzNullReplace.NDec(dr52("Fhyo5_2Keisanshiki37D"))
                    ' The text number is converted to Decimal, and Case 20 to Case 36 compare
                    ' against it. The amount copied is the A value of the chosen line, even if
                    ' another line is larger for column A.
                    Select Case dr52_37A
                        Case 20
                            ' Example: Keisanshiki37D "20" copies 20A into 37A.
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20A"))
                        Case 21
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21A"))
                        Case 22
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22A"))
                        Case 23
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23A"))
                        Case 24
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24A"))
                        Case 25
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25A"))
                        Case 26
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26A"))
                        Case 27
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27A"))
                        Case 28
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28A"))
                        Case 29
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29A"))
                        Case 30
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30A"))
                        Case 31
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31A"))
                        Case 32
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32A"))
                        Case 33
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33A"))
                        Case 34
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34A"))
                        Case 35
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35A"))
                        Case 36
                            dr52("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36A"))
                    End Select
                End If

                ' 37B is transferred only when its own flag is off. A flagged 37B stays as entered
                ' even if the chosen line changes.
                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku37BKbn")) = False Then
                    ' Uses the same D-row formula number as column A, so every column is
                    ' transferred from the same line.
                    Dim dr52_37B As Decimal = ShzNullReplace.NDec(dr52("Fhyo5_2Keisanshiki37D"))
                    ' Example: Keisanshiki37D "21" copies 21B into 37B.
                    Select Case dr52_37B
                        Case 20
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20B"))
                        Case 21
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21B"))
                        Case 22
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22B"))
                        Case 23
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23B"))
                        Case 24
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24B"))
                        Case 25
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25B"))
                        Case 26
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26B"))
                        Case 27
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27B"))
                        Case 28
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28B"))
                        Case 29
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29B"))
                        Case 30
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30B"))
                        Case 31
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31B"))
                        Case 32
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32B"))
                        Case 33
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33B"))
                        Case 34
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34B"))
                        Case 35
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35B"))
                        Case 36
                            dr52("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36B"))
                    End Select
                End If

                If ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku37CKbn")) = False Then
                    ' Same rule as 37A and 37B: the D-row choice decides the line, and an
                    ' unmatched number leaves 37C as it was.
                    Dim dr52_37C As Decimal = ShzNullReplace.NDec(dr52("Fhyo5_2Keisanshiki37D"))
                    Select Case dr52_37C
                        Case 20
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20C"))
                        Case 21
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21C"))
                        Case 22
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22C"))
                        Case 23
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23C"))
                        Case 24
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24C"))
                        Case 25
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25C"))
                        Case 26
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26C"))
                        Case 27
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27C"))
                        Case 28
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28C"))
                        Case 29
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29C"))
                        Case 30
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30C"))
                        Case 31
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31C"))
                        Case 32
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32C"))
                        Case 33
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33C"))
                        Case 34
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34C"))
                        Case 35
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35C"))
                        Case 36
                            dr52("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36C"))
                    End Select
                End If

                ' On the D-column route, 37D is taken from the chosen D line rather than from
                ' the column totals. That keeps it in step with 20D and 21D, which were
                ' computed the same way. A 37D flagged by 37DKbn keeps its entered value.
                If flgCheck = True AndAlso ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku37DKbn")) = False Then
                    ' This branch runs only when flgCheck is set. 37D then copies the chosen D
                    ' amount itself, which may differ from 37A + 37B + 37C.
                    Dim dr52_37D As Decimal = ShzNullReplace.NDec(dr52("Fhyo5_2Keisanshiki37D"))
                    Select Case dr52_37D
                        Case 20
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku20D"))
                        Case 21
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku21D"))
                        Case 22
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku22D"))
                        Case 23
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku23D"))
                        Case 24
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku24D"))
                        Case 25
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku25D"))
                        Case 26
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku26D"))
                        Case 27
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku27D"))
                        Case 28
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku28D"))
                        Case 29
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku29D"))
                        Case 30
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku30D"))
                        Case 31
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku31D"))
                        Case 32
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku32D"))
                        Case 33
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku33D"))
                        Case 34
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku34D"))
                        Case 35
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku35D"))
                        Case 36
                            dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku36D"))
                    End Select
                ElseIf flgCheck = False AndAlso ShzNullReplace.NBool(dr52("Fhyo5_2Kingaku37DKbn")) = False Then
                    ' Without flgCheck, 37D is the sum of the transferred columns, so it
                    ' agrees with the A, B and C figures shown.
                    dr52("Fhyo5_2Kingaku37D") = ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku37A")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku37B")) + _
                                                ShzNullReplace.NDec(dr52("Fhyo5_2Kingaku37C"))
                End If
            End If

        End With

        '入力値チェック
        ds = DatasetLimitCheck(ds, "T_Shz6ShuFhyo5_2Kani", 99999999999999D, -99999999999999D)

        ' The row is read through ds again because ds is reassigned by the limit check. After
        ' the table-wide bounds, the six ratio columns get the narrower bounds of 0 to 999.9.
        With ds.Tables("T_Shz6ShuFhyo5_2Kani").Rows(0)
            ' Computed ratios are already within 0 to 100 here. The bounds matter for a ratio
            ' entered by hand through its WariaiKbn flag.
            .Item("Fhyo5_2Kingaku7DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku7DWariai"), 999.9D, 0D)
            .Item("Fhyo5_2Kingaku8DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku8DWariai"), 999.9D, 0D)
            .Item("Fhyo5_2Kingaku9DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku9DWariai"), 999.9D, 0D)
            .Item("Fhyo5_2Kingaku10DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku10DWariai"), 999.9D, 0D)
            .Item("Fhyo5_2Kingaku11DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku11DWariai"), 999.9D, 0D)
            .Item("Fhyo5_2Kingaku12DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku12DWariai"), 999.9D, 0D)
        End With


        ' Callers should use the returned DataSet, since ds may have been replaced by the
        ' combination calls and by the limit check.
        Return ds
    End Function

#End Region


End Class
