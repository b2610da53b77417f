' Decides which input cells in rows 9 to 20 of this sheet accept entry, and clears the cells it
' disables. Rows 16 to 20 depend on the result of Check5OkuOver, the stored KazeiUriageRate and
' the client's ShirekojoAnbunKbn flag. Rows 9 to 14 depend only on the KeigenTokurei5_3Kbn flag in
' the shared base data. The two decisions are independent, and each one sets every cell in its
' group on every path. All inputs come from row 0 of the bound tables, so each table needs at
' least one row before SetEnabledControl runs.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShz10PerFuhyo21
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' The first decision picks exactly one of three layouts for rows 16 to 20: row 16 alone, row
    ''' 20 alone, or rows 17 to 19 together. The rows left out of the chosen layout are cleared and
    ''' disabled.
    ''' </summary>
    Private Sub SetEnabledControl()

        '課税資産の譲渡等の対価の額
        Dim nBefKazeiSisanUriage As Boolean
        ' Check5OkuOver receives the return kind, the interim and taxable period bounds, and the
        ' amounts in cells 1F and 2F. Its Boolean result, together with the rate read next,
        ' chooses the layout of rows 16 to 20.
        nBefKazeiSisanUriage = New ShzCommonLogicGW().Check5OkuOver(UserContext, Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ShinkokushoKbn, Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromChukanShinkokuKikan, Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToChukanShinkokuKikan, Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromKazeiKikan, Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToKazeiKikan _
                                                                         , Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku1F _
                                                                         , Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku2F _
                                                                         )
        ' The rate is taken as stored in row 0 of the sheet table and is not recalculated here. A
        ' change to the amounts behind it affects the layout only once that field is updated.
        Dim kazeiuriage As Decimal = Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).KazeiUriageRate
        ' Both conditions must hold to reach row 16. For example, a rate of exactly 95 with a
        ' False check result enables row 16. A rate of 94.9, or any rate with a True check result,
        ' falls through to the Else branch.
        If Not nBefKazeiSisanUriage AndAlso kazeiuriage >= 95D Then

            ' Row 16 cells get the Kbn state on this path only; every other path clears and
            ' disables them.
            UIUtil.SetEnable(txtFhyo2_1Kingaku16X, True, UIUtil.TextState.Kbn)
            UIUtil.SetEnable(txtFhyo2_1Kingaku16D, True, UIUtil.TextState.Kbn)
            UIUtil.SetEnable(txtFhyo2_1Kingaku16E, True, UIUtil.TextState.Kbn)
            UIUtil.SetEnable(txtFhyo2_1Kingaku16F, True, UIUtil.TextState.Kbn)

            ' Each disabled cell is cleared before SetEnable. When the layout switches to row 16,
            ' rows 17 to 20 therefore keep no earlier entry.
            txtFhyo2_1Kingaku17X.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku17X, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku17D.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku17D, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku17E.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku17E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku17F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku17F, False, UIUtil.TextState.Disable)

            txtFhyo2_1Kingaku18X.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku18X, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku18D.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku18D, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku18E.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku18E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku18F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku18F, False, UIUtil.TextState.Disable)

            txtFhyo2_1Kingaku19X.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku19X, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku19D.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku19D, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku19E.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku19E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku19F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku19F, False, UIUtil.TextState.Disable)

            txtFhyo2_1Kingaku20X.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku20X, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku20D.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku20D, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku20E.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku20E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku20F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku20F, False, UIUtil.TextState.Disable)
        Else
            ' Once the rate test has failed, ShirekojoAnbunKbn chooses between row 20 (flag False)
            ' and rows 17 to 19 (flag True).
            If Not ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
                ' Rows 16 to 19 are cleared and disabled together, so only row 20 can hold a value
                ' in this layout.
                txtFhyo2_1Kingaku16X.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku16X, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku16D.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku16D, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku16E.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku16E, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku16F.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku16F, False, UIUtil.TextState.Disable)

                txtFhyo2_1Kingaku17X.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku17X, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku17D.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku17D, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku17E.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku17E, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku17F.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku17F, False, UIUtil.TextState.Disable)

                txtFhyo2_1Kingaku18X.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku18X, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku18D.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku18D, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku18E.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku18E, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku18F.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku18F, False, UIUtil.TextState.Disable)

                txtFhyo2_1Kingaku19X.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku19X, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku19D.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku19D, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku19E.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku19E, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku19F.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku19F, False, UIUtil.TextState.Disable)

                ' Row 20 is enabled only on this path; both other layouts clear and disable it.
                UIUtil.SetEnable(txtFhyo2_1Kingaku20X, True, UIUtil.TextState.Kbn)
                UIUtil.SetEnable(txtFhyo2_1Kingaku20D, True, UIUtil.TextState.Kbn)
                UIUtil.SetEnable(txtFhyo2_1Kingaku20E, True, UIUtil.TextState.Kbn)
                UIUtil.SetEnable(txtFhyo2_1Kingaku20F, True, UIUtil.TextState.Kbn)
            Else
                ' Row 16 is cleared here too, which makes it reachable only through the rate test
                ' above.
                txtFhyo2_1Kingaku16X.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku16X, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku16D.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku16D, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku16E.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku16E, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku16F.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku16F, False, UIUtil.TextState.Disable)

                ' In rows 17 and 18, only the X and F columns get the Kbn state. Their D and E
                ' columns are passed True together with TextState.Disable, whereas row 19 gives
                ' all four columns Kbn.
                UIUtil.SetEnable(txtFhyo2_1Kingaku17X, True, UIUtil.TextState.Kbn)
                UIUtil.SetEnable(txtFhyo2_1Kingaku17D, True, UIUtil.TextState.Disable)
                UIUtil.SetEnable(txtFhyo2_1Kingaku17E, True, UIUtil.TextState.Disable)
                UIUtil.SetEnable(txtFhyo2_1Kingaku17F, True, UIUtil.TextState.Kbn)

                UIUtil.SetEnable(txtFhyo2_1Kingaku18X, True, UIUtil.TextState.Kbn)
                UIUtil.SetEnable(txtFhyo2_1Kingaku18D, True, UIUtil.TextState.Disable)
                UIUtil.SetEnable(txtFhyo2_1Kingaku18E, True, UIUtil.TextState.Disable)
                UIUtil.SetEnable(txtFhyo2_1Kingaku18F, True, UIUtil.TextState.Kbn)

                UIUtil.SetEnable(txtFhyo2_1Kingaku19X, True, UIUtil.TextState.Kbn)
                UIUtil.SetEnable(txtFhyo2_1Kingaku19D, True, UIUtil.TextState.Kbn)
                UIUtil.SetEnable(txtFhyo2_1Kingaku19E, True, UIUtil.TextState.Kbn)
                UIUtil.SetEnable(txtFhyo2_1Kingaku19F, True, UIUtil.TextState.Kbn)

                ' Clearing row 20 here means that switching from the row 20 layout to rows 17 to
                ' 19 discards row 20's values.
                txtFhyo2_1Kingaku20X.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku20X, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku20D.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku20D, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku20E.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku20E, False, UIUtil.TextState.Disable)
                txtFhyo2_1Kingaku20F.Clear()
                UIUtil.SetEnable(txtFhyo2_1Kingaku20F, False, UIUtil.TextState.Disable)
            End If
        End If

        ' This decision covers columns D, E and F of rows 9, 10, 13 and 14, and columns E and F of
        ' rows 11 and 12. When KeigenTokurei5_3Kbn is True, every one of those cells is cleared
        ' and disabled.
        If CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn Then
            txtFhyo2_1Kingaku9D.Clear()
            ' UseOverWrite is switched off on 9D, 9E, 10D, 10E and 12E before they are disabled.
            ' The Else branch turns it back on only for 10D, 10E and 12E.
            txtFhyo2_1Kingaku9D.UseOverWrite = False
            UIUtil.SetEnable(txtFhyo2_1Kingaku9D, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku9E.Clear()
            txtFhyo2_1Kingaku9E.UseOverWrite = False
            UIUtil.SetEnable(txtFhyo2_1Kingaku9E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku9F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku9F, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku10D.Clear()
            txtFhyo2_1Kingaku10D.UseOverWrite = False
            UIUtil.SetEnable(txtFhyo2_1Kingaku10D, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku10E.Clear()
            txtFhyo2_1Kingaku10E.UseOverWrite = False
            UIUtil.SetEnable(txtFhyo2_1Kingaku10E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku10F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku10F, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku11E.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku11E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku11F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku11F, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku12E.Clear()
            txtFhyo2_1Kingaku12E.UseOverWrite = False
            UIUtil.SetEnable(txtFhyo2_1Kingaku12E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku12F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku12F, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku13D.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku13D, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku13E.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku13E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku13F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku13F, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku14D.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku14D, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku14E.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku14E, False, UIUtil.TextState.Disable)
            txtFhyo2_1Kingaku14F.Clear()
            UIUtil.SetEnable(txtFhyo2_1Kingaku14F, False, UIUtil.TextState.Disable)
        Else
            ' 9D and 9E depend on two flags. If m_isUseOverWrite is False they get Disable
            ' whatever the row flag says. If it is True, Fhyo2_1Kingaku9DKbn (or 9EKbn) True gives
            ' Normal and False gives Read.
            UIUtil.SetEnable(txtFhyo2_1Kingaku9D, True, CType(If(m_isUseOverWrite, If(Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku9DKbn, UIUtil.TextState.Normal, UIUtil.TextState.Read), UIUtil.TextState.Disable), UIUtil.TextState))

            UIUtil.SetEnable(txtFhyo2_1Kingaku9E, True, CType(If(m_isUseOverWrite, If(Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku9EKbn, UIUtil.TextState.Normal, UIUtil.TextState.Read), UIUtil.TextState.Disable), UIUtil.TextState))

            ' In this branch, the F column of every row from 9 to 14 gets the Kbn state.
            UIUtil.SetEnable(txtFhyo2_1Kingaku9F, True, UIUtil.TextState.Kbn)

            ' Unlike 9D, the cells 10D, 10E and 12E ignore m_isUseOverWrite. Their own Kbn flag
            ' alone gives Normal when True and Read when False. UseOverWrite is set on before
            ' SetEnable applies that state.
            Dim state10D As UIUtil.TextState = IIf(Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku10DKbn, UIUtil.TextState.Normal, UIUtil.TextState.Read)
            txtFhyo2_1Kingaku10D.UseOverWrite = True
            UIUtil.SetEnable(txtFhyo2_1Kingaku10D, True, CType(state10D, UIUtil.TextState))

            Dim state10E As UIUtil.TextState = IIf(Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku10EKbn, UIUtil.TextState.Normal, UIUtil.TextState.Read)
            txtFhyo2_1Kingaku10E.UseOverWrite = True
            UIUtil.SetEnable(txtFhyo2_1Kingaku10E, True, CType(state10E, UIUtil.TextState))

            UIUtil.SetEnable(txtFhyo2_1Kingaku10F, True, UIUtil.TextState.Kbn)

            ' 11E, 13D, 13E, 14D and 14E are passed True with TextState.Disable in this branch.
            ' None of them is cleared here, so any value they hold stays.
            UIUtil.SetEnable(txtFhyo2_1Kingaku11E, True, UIUtil.TextState.Disable)

            UIUtil.SetEnable(txtFhyo2_1Kingaku11F, True, UIUtil.TextState.Kbn)

            Dim state12E As UIUtil.TextState = IIf(Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku12EKbn, UIUtil.TextState.Normal, UIUtil.TextState.Read)
            txtFhyo2_1Kingaku12E.UseOverWrite = True
            UIUtil.SetEnable(txtFhyo2_1Kingaku12E, True, CType(state12E, UIUtil.TextState))

            UIUtil.SetEnable(txtFhyo2_1Kingaku12F, True, UIUtil.TextState.Kbn)

            UIUtil.SetEnable(txtFhyo2_1Kingaku13D, True, UIUtil.TextState.Disable)

            UIUtil.SetEnable(txtFhyo2_1Kingaku13E, True, UIUtil.TextState.Disable)

            UIUtil.SetEnable(txtFhyo2_1Kingaku13F, True, UIUtil.TextState.Kbn)

            UIUtil.SetEnable(txtFhyo2_1Kingaku14D, True, UIUtil.TextState.Disable)

            UIUtil.SetEnable(txtFhyo2_1Kingaku14E, True, UIUtil.TextState.Disable)

            UIUtil.SetEnable(txtFhyo2_1Kingaku14F, True, UIUtil.TextState.Kbn)
        End If
    End Sub

End Class
