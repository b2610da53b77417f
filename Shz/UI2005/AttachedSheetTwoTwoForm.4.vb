' Decides which of the amount rows 16 to 20 on this form's sheet (each with A, B, C and X text
' boxes) the user may fill in. SetEnabledControl combines three inputs: the result of
' ShzCommonLogicGW.Check5OkuOver, the KazeiUriageRate percentage, and the client's
' ShirekojoAnbunKbn flag. It lands in one of three states: only row 16 open, only row 20 open, or
' rows 17 to 19 open. Boxes it disables are cleared first, so they hold no values. Boxes it
' enables keep whatever text they already had.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz10PerFuhyo22
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Reads row 0 of Shz10PerShinkokushoIppan, Shz10PerFhyo21Ippan and ShzKomonsakiInfo, so each
    ''' of those tables must already hold at least one row when this runs. It can be called again
    ''' after those values change, since every branch sets the state of every box in rows 16 to 20.
    ''' </summary>
    Private Sub SetEnabledControl()
        Dim objShzCommonLogicGW As New ShzCommonLogicGW
        ' Passes the declaration kind, the interim and taxable period bounds, and two sheet 2-1
        ' amounts from the first rows to the gateway check. When the check returns True, the first
        ' branch is skipped whatever the rate is.
        Dim bln5OokuOver As Boolean = objShzCommonLogicGW.Check5OkuOver(Me.UserContext, Me.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ShinkokushoKbn, Me.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromChukanShinkokuKikan, Me.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToChukanShinkokuKikan, Me.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromKazeiKikan, Me.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToKazeiKikan, Me.Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku1F, Me.Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku2F)
        ' The rate is compared as a percentage in units of one. For example, 95 or 100 can take
        ' the first branch, while 94.99 falls through to the Else.
        Dim decKazeiUriageRate As Decimal = Me.Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0).KazeiUriageRate

        ''課税売上割合が95％以上の金額の計算方法を選択した場合
        If Not (bln5OokuOver) AndAlso decKazeiUriageRate >= 95 Then
            ' Row 16 is the only group opened in this branch, with TextState.Eisu on every column.
            ' Its boxes are not cleared, so a value entered earlier stays.
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16A, True, UIUtil.TextState.Eisu)
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16B, True, UIUtil.TextState.Eisu)
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16C, True, UIUtil.TextState.Eisu)
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16X, True, UIUtil.TextState.Eisu)
            ' Each disabled box is cleared before SetEnable so that no amount from another method
            ' stays behind in a locked field.
            Me.txtFhyo2_2Kingaku17A.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17A, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku17B.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17B, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku17C.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17C, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku17X.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17X, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku18A.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18A, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku18B.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18B, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku18C.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18C, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku18X.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18X, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku19A.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19A, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku19B.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19B, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku19C.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19C, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku19X.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19X, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku20A.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20A, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku20B.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20B, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku20C.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20C, False, UIUtil.TextState.None)
            Me.txtFhyo2_2Kingaku20X.Clear()
            UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20X, False, UIUtil.TextState.None)

        Else
            ''課税売上割合に関わる経理処理に関する届出書【一括比例配分方式】を提出している場合
            If Me.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
                ' This branch is reached either when Check5OkuOver is True or when the rate is
                ' below 95. The False value of ShirekojoAnbunKbn selects the path that opens only
                ' row 20.
                Me.txtFhyo2_2Kingaku16A.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16A, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku16B.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16B, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku16C.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16C, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku16X.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16X, False, UIUtil.TextState.None)

                ' Rows 17 to 19 belong to the other method, so they are emptied and locked along
                ' with row 16.
                Me.txtFhyo2_2Kingaku17A.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17A, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku17B.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17B, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku17C.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17C, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku17X.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17X, False, UIUtil.TextState.None)

                Me.txtFhyo2_2Kingaku18A.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18A, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku18B.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18B, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku18C.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18C, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku18X.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18X, False, UIUtil.TextState.None)

                Me.txtFhyo2_2Kingaku19A.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19A, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku19B.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19B, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku19C.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19C, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku19X.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19X, False, UIUtil.TextState.None)

                ' Row 20 is the single enabled group here, opened with Eisu and left uncleared.
                ' This mirrors the first branch, where only row 16 stays open.
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20A, True, UIUtil.TextState.Eisu)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20B, True, UIUtil.TextState.Eisu)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20C, True, UIUtil.TextState.Eisu)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20X, True, UIUtil.TextState.Eisu)

            Else
                ''課税売上割合に関わる経理処理に関する届出書【個別対応方式】を提出している場合
                Me.txtFhyo2_2Kingaku16A.Clear()
                ' When ShirekojoAnbunKbn is True, row 16 is locked and emptied, the same as in the
                ' other Else path.
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16A, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku16B.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16B, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku16C.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16C, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku16X.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku16X, False, UIUtil.TextState.None)

                ' Rows 17 and 18 open their A, B and C boxes with TextState.None, while their X
                ' boxes use TextState.Eisu. None of these boxes is cleared.
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17A, True, UIUtil.TextState.None)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17B, True, UIUtil.TextState.None)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17C, True, UIUtil.TextState.None)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku17X, True, UIUtil.TextState.Eisu)

                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18A, True, UIUtil.TextState.None)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18B, True, UIUtil.TextState.None)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18C, True, UIUtil.TextState.None)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku18X, True, UIUtil.TextState.Eisu)

                ' Row 19 is opened with Eisu on all four columns, unlike rows 17 and 18.
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19A, True, UIUtil.TextState.Eisu)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19B, True, UIUtil.TextState.Eisu)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19C, True, UIUtil.TextState.Eisu)
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku19X, True, UIUtil.TextState.Eisu)

                ' Row 20 is cleared and locked, so in this path the open rows are exactly 17, 18
                ' and 19.
                Me.txtFhyo2_2Kingaku20A.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20A, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku20B.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20B, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku20C.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20C, False, UIUtil.TextState.None)
                Me.txtFhyo2_2Kingaku20X.Clear()
                UIUtil.SetEnable(Me.txtFhyo2_2Kingaku20X, False, UIUtil.TextState.None)
            End If
        End If

    End Sub

End Class
