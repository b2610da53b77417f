' Fills the derived amount columns of the first row of T_ShzVR030Fhyo4_3Kani. Its sources are the
' first row of T_ShzVR030Fhyo5_3Kani and the first row of M_CmmKomonsakiInfo. Amounts are copied
' from the companion row, and Kbn flags decide which columns keep their stored values. Totals,
' clamped differences and a 22/78 split follow. Each step reads columns written by earlier steps,
' so the statement order must be kept.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    Public Function ShzVR030Fuhyo43(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '初期処理
        If Not ds.Tables.Contains("T_ShzVR030Fhyo4_3Kani") Then
            ' Without the form table, the dataset comes back untouched and no digit-range check
            ' runs.
            Return ds
        End If

        Dim drFhyo4_3 As DataRow
        Dim drFhyo5_3 As DataRow
        Dim drCmmKomonsakiInfo As DataRow

        ' Only row 0 of each table is used. If the form table exists, the companion table and
        ' M_CmmKomonsakiInfo must each hold at least one row, or Rows(0) throws.
        drFhyo4_3 = ds.Tables("T_ShzVR030Fhyo4_3Kani").Rows(0)
        drFhyo5_3 = ds.Tables("T_ShzVR030Fhyo5_3Kani").Rows(0)

        drFhyo4_3("Fhyo4_3Kingaku2A") = NDec(drFhyo5_3("Fhyo5_3Kingaku1A"), False)
        drFhyo4_3("Fhyo4_3Kingaku2B") = NDec(drFhyo5_3("Fhyo5_3Kingaku1B"), False)
        drFhyo4_3("Fhyo4_3Kingaku2C") = NDec(drFhyo5_3("Fhyo5_3Kingaku1C"), False)

        drFhyo4_3("Fhyo4_3Kingaku3A") = NDec(drFhyo5_3("Fhyo5_3Kingaku2A"), False)
        drFhyo4_3("Fhyo4_3Kingaku3B") = NDec(drFhyo5_3("Fhyo5_3Kingaku2B"), False)
        drFhyo4_3("Fhyo4_3Kingaku3C") = NDec(drFhyo5_3("Fhyo5_3Kingaku2C"), False)

        drCmmKomonsakiInfo = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        ' When the 4A flag is true, the 4A value already in the row is kept. Otherwise
        ' JigyobunruiKbn picks companion column 5 or column 37.
        If Not NBool(drFhyo4_3("Fhyo4_3Kingaku4AKbn")) Then
            If Not NBool(drCmmKomonsakiInfo("JigyobunruiKbn")) Then
                drFhyo4_3("Fhyo4_3Kingaku4A") = NDec(drFhyo5_3("Fhyo5_3Kingaku5A"), False)
            Else
                drFhyo4_3("Fhyo4_3Kingaku4A") = NDec(drFhyo5_3("Fhyo5_3Kingaku37A"), False)
            End If
        End If

        If Not NBool(drFhyo4_3("Fhyo4_3Kingaku4BKbn")) Then
            If Not NBool(drCmmKomonsakiInfo("JigyobunruiKbn")) Then
                drFhyo4_3("Fhyo4_3Kingaku4B") = NDec(drFhyo5_3("Fhyo5_3Kingaku5B"), False)
            Else
                drFhyo4_3("Fhyo4_3Kingaku4B") = NDec(drFhyo5_3("Fhyo5_3Kingaku37B"), False)
            End If
        End If

        ' 4C comes from the companion row only when neither 4A nor 4B is flagged. If either is
        ' flagged, 4C becomes 4A plus 4B so the total agrees with the kept value.
        If Not NBool(drFhyo4_3("Fhyo4_3Kingaku4AKbn")) AndAlso Not NBool(drFhyo4_3("Fhyo4_3Kingaku4BKbn")) Then
            If Not NBool(drCmmKomonsakiInfo("JigyobunruiKbn")) Then
                drFhyo4_3("Fhyo4_3Kingaku4C") = NDec(drFhyo5_3("Fhyo5_3Kingaku5C"), False)
            Else
                drFhyo4_3("Fhyo4_3Kingaku4C") = NDec(drFhyo5_3("Fhyo5_3Kingaku37C"), False)
            End If
        Else
            drFhyo4_3("Fhyo4_3Kingaku4C") = NDec(drFhyo4_3("Fhyo4_3Kingaku4A"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku4B"), False)
        End If

        If Not NBool(drFhyo4_3("Fhyo4_3Kingaku5AKbn")) Then
            drFhyo4_3("Fhyo4_3Kingaku5A") = NDec(drFhyo5_3("Fhyo5_3Kingaku3A"), False)
        End If
        If Not NBool(drFhyo4_3("Fhyo4_3Kingaku5BKbn")) Then
            drFhyo4_3("Fhyo4_3Kingaku5B") = NDec(drFhyo5_3("Fhyo5_3Kingaku3B"), False)
        End If
        ' Unlike 4C, 5C is always the sum of 5A and 5B.
        drFhyo4_3("Fhyo4_3Kingaku5C") = NDec(drFhyo4_3("Fhyo4_3Kingaku5A"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku5B"), False)

        drFhyo4_3("Fhyo4_3Kingaku6C") = NDec(drFhyo4_3("Fhyo4_3Kingaku6A"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku6B"), False)

        drFhyo4_3("Fhyo4_3Kingaku7A") = NDec(drFhyo4_3("Fhyo4_3Kingaku4A"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku5A"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku6A"), False)
        drFhyo4_3("Fhyo4_3Kingaku7B") = NDec(drFhyo4_3("Fhyo4_3Kingaku4B"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku5B"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku6B"), False)
        drFhyo4_3("Fhyo4_3Kingaku7C") = NDec(drFhyo4_3("Fhyo4_3Kingaku4C"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku5C"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku6C"), False)

        ' 8C is 7C minus 2C and 3C, floored at zero, and 9C rounds the reverse difference. Because
        ' of this, at most one of 8C and 9C is positive. Example: 7C=10,000, 2C+3C=12,345 gives
        ' 8C=-2,345, clamped to 0.
        drFhyo4_3("Fhyo4_3Kingaku8C") = NDec(drFhyo4_3("Fhyo4_3Kingaku7C"), False) - NDec(drFhyo4_3("Fhyo4_3Kingaku2C"), False) - NDec(drFhyo4_3("Fhyo4_3Kingaku3C"), False)
        If NDec(drFhyo4_3("Fhyo4_3Kingaku8C"), False) < 0 Then
            drFhyo4_3("Fhyo4_3Kingaku8C") = 0D
        End If

        drFhyo4_3("Fhyo4_3Kingaku9C") = Math.RoundDown(NDec(drFhyo4_3("Fhyo4_3Kingaku2C"), False) + NDec(drFhyo4_3("Fhyo4_3Kingaku3C"), False) - NDec(drFhyo4_3("Fhyo4_3Kingaku7C"), False), -2)
        If NDec(drFhyo4_3("Fhyo4_3Kingaku9C"), False) < 0 Then
            drFhyo4_3("Fhyo4_3Kingaku9C") = 0D
        End If

        ' Neither flag set: 10C takes 8C and 11C takes 9C. 11 flag only: 10C is 0 and the stored
        ' 11C is rounded. 10 flag only: the stored 10C is kept and 11C is 0. Both flags set: the
        ' stored 10C is kept and the stored 11C is rounded.
        If Not NBool(drFhyo4_3("Fhyo4_3Kingaku10CKbn")) Then
            If Not NBool(drFhyo4_3("Fhyo4_3Kingaku11CKbn")) Then
                drFhyo4_3("Fhyo4_3Kingaku10C") = NDec(drFhyo4_3("Fhyo4_3Kingaku8C"), False)
                drFhyo4_3("Fhyo4_3Kingaku11C") = Math.RoundDown(NDec(drFhyo4_3("Fhyo4_3Kingaku9C"), False), -2)
            Else
                drFhyo4_3("Fhyo4_3Kingaku10C") = 0D
                drFhyo4_3("Fhyo4_3Kingaku11C") = Math.RoundDown(NDec(drFhyo4_3("Fhyo4_3Kingaku11C"), False), -2)
            End If
        Else
            If Not NBool(drFhyo4_3("Fhyo4_3Kingaku11CKbn")) Then
                drFhyo4_3("Fhyo4_3Kingaku11C") = 0D
            Else
                drFhyo4_3("Fhyo4_3Kingaku11C") = Math.RoundDown(NDec(drFhyo4_3("Fhyo4_3Kingaku11C"), False), -2)
            End If
        End If

        ' When 11C is below 10C, only 12C gets the 22/78 share of the gap. Example: 10C=7,800 and
        ' 11C=0 give 12C=2,200. Equal values take the other branch.
        If NDec(drFhyo4_3("Fhyo4_3Kingaku11C"), False) - NDec(drFhyo4_3("Fhyo4_3Kingaku10C"), False) < 0 Then
            drFhyo4_3("Fhyo4_3Kingaku12C") = Math.RoundDown(((NDec(drFhyo4_3("Fhyo4_3Kingaku10C"), False) - NDec(drFhyo4_3("Fhyo4_3Kingaku11C"), False)) * 22) / 78, 0)
            drFhyo4_3("Fhyo4_3Kingaku13C") = 0D
        Else
            drFhyo4_3("Fhyo4_3Kingaku12C") = 0D
            drFhyo4_3("Fhyo4_3Kingaku13C") = Math.RoundDown(((NDec(drFhyo4_3("Fhyo4_3Kingaku11C"), False) * 22) / 78), -2)
        End If

        ' Only the local reference is cleared; the edited row stays in ds.
        drFhyo4_3 = Nothing

        '桁数オーバーチェック対応
        ds = DatasetLimitCheck(ds, "T_ShzVR030Fhyo4_3Kani", 99999999999999D, -99999999999999D)

        ' The dataset returned is the one from DatasetLimitCheck, applied to the form table with
        ' bounds of ±99,999,999,999,999.
        Return ds
    End Function

End Class
