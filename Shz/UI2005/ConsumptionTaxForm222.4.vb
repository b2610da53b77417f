' Decides which amount boxes on this screen are enabled, cleared or restyled, using the first row
' of several data tables held by the form. The first test, on TokuKazeiShiireKbn, opens or shuts
' rows 10 and 11 in columns C and D. The second test picks one of three layouts for rows 15 to 19
' across columns A to D. It combines a gateway call, Check5OkuOver, with KazeiUriageRate and the
' ShirekojoAnbunKbn flag. The method only reads those tables and changes controls, so it must run
' after the tables are filled.
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzV272Fuhyo22
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' コントロールの活性制御
    ''' </summary>
    Private Sub SetEnabledControl()

        ' Only row 0 of T_ShzBase is read, and the other tables below are also indexed at row 0,
        ' so each must already hold a first row when this runs. With the flag on, row 10 opens
        ' column C in the Default state, while column D is enabled but given the Disabled text
        ' state.
        If ShzBase.T_ShzBase(0).TokuKazeiShiireKbn Then
            UIUtil.SetEnable(Me.txtFhyo22Kingaku10C, True, UIUtil.TextState.Default)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku10D, True, UIUtil.TextState.Disabled)
            ' Overwrite mode on 11C is turned on here and off again in the Else branch, so it
            ' follows the flag on every call rather than keeping an earlier setting.
            Me.txtFhyo22Kingaku11C.UseOverWrite = True

            ' 申告書の税率割合情報.確定税額集合計算##.入力可#区分がTrue（黄色）ならば
            ' 《（Ｆ）課税標準額　又は　課税仕入れ等の税額の計算　転記　入力可》
            ' 申告書の税率割合情報.確定税額集合計算##.入力可#区分がFalse（灰色）ならば
            ' 《（Ｆ）課税標準額　又は　課税仕入れ等の税額の計算　転記　入力不可》
            If ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku11CKbn Then   '入力可#区分
                UIUtil.SetEnable(Me.txtFhyo22Kingaku11C, True, UIUtil.TextState.Holiday)   '休日色
            Else
                UIUtil.SetEnable(Me.txtFhyo22Kingaku11C, True, UIUtil.TextState.Gray) '入力不可
            End If
            ' Column D of row 11 is treated like column D of row 10: enabled, but in the Disabled
            ' text state, whichever colour 11C received above.
            UIUtil.SetEnable(Me.txtFhyo22Kingaku11D, True, UIUtil.TextState.Disabled)
        Else
            ' With the flag off, each box is cleared before it is disabled, so a value typed while
            ' it was open does not stay in a box the user can no longer edit.
            Me.txtFhyo22Kingaku10C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku10C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku10D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku10D, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku11C.UseOverWrite = False
            Me.txtFhyo22Kingaku11C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku11C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku11D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku11D, False, UIUtil.TextState.Default)
        End If

        '５億以下の控除対象仕入税額の計算の特例を適用する
        Dim Check5Oku As Boolean = New ShzCommonLogicGW().Check5OkuOver(Me.UserContext, _
                                                                         Me.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).ShinkokushoKbn, _
                                                                         Me.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NFromChukanShinkokuKikan, _
                                                                         Me.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NToChukanShinkokuKikan, _
                                                                         Me.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NFromKazeiKikan, _
                                                                         Me.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NToKazeiKikan, _
                                                                         Me.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku1D, _
                                                                         Me.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku2D)
        ' Check5Oku comes from the gateway, given the return kind, the interim and taxable period
        ' bounds, and the 1D and 2D amounts. Together with KazeiUriageRate it chooses among three
        ' layouts for rows 15 to 19.
        Dim Risetsugyo As Decimal = Me.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).KazeiUriageRate
        ' The 95 bound is inclusive: with Check5Oku False, a rate of 95 takes this branch, while
        ' 94.9 falls through to the ShirekojoAnbunKbn test. When Check5Oku is True, AndAlso skips
        ' the rate comparison, so even a rate of 100 falls through.
        If Not Check5Oku AndAlso Risetsugyo >= 95 Then
            ' In this layout row 15 is the only enabled row, all four columns in the Disabled text
            ' state; rows 16 to 19 are cleared and turned off below.
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15A, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15B, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15C, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15D, True, UIUtil.TextState.Disabled)
            Me.txtFhyo22Kingaku16A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku16B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku16C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku16D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16D, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku17A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku17B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku17C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku17D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17D, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku18A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku18B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku18C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku18D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18D, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku19A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku19B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku19C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku19D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19D, False, UIUtil.TextState.Default)

        ElseIf Not Me.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            ' Reached when the first test fails and ShirekojoAnbunKbn is False. Rows 15 to 18 are
            ' cleared and turned off, leaving row 19 as the only enabled row.
            Me.txtFhyo22Kingaku15A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku15B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku15C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku15D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15D, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku16A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku16B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku16C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku16D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16D, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku17A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku17B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku17C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku17D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17D, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku18A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku18B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku18C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku18D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18D, False, UIUtil.TextState.Default)

            ' Row 19 is enabled in all four columns with the Disabled text state, matching how row
            ' 15 is set in the first layout.
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19A, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19B, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19C, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19D, True, UIUtil.TextState.Disabled)

        Else
            ' Reached when the first test fails and ShirekojoAnbunKbn is True. Row 15 is cleared
            ' and turned off here, and row 19 at the end, so rows 16 to 18 are the enabled ones.
            Me.txtFhyo22Kingaku15A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku15B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku15C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku15D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku15D, False, UIUtil.TextState.Default)

            ' Rows 16 and 17 open columns A to C in the Default state. Column D of each of them,
            ' and every column of row 18, is enabled but in the Disabled text state.
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16A, True, UIUtil.TextState.Default)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16B, True, UIUtil.TextState.Default)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16C, True, UIUtil.TextState.Default)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku16D, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17A, True, UIUtil.TextState.Default)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17B, True, UIUtil.TextState.Default)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17C, True, UIUtil.TextState.Default)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku17D, True, UIUtil.TextState.Disabled)
            ' Row 18 stays enabled in all four columns, like row 15 in the first layout, but none
            ' of its columns gets the Default state.
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18A, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18B, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18C, True, UIUtil.TextState.Disabled)
            UIUtil.SetEnable(Me.txtFhyo22Kingaku18D, True, UIUtil.TextState.Disabled)

            ' Clearing row 19 keeps a value left from the layout that uses row 19 alone from
            ' surviving when this layout replaces it on a later call.
            Me.txtFhyo22Kingaku19A.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19A, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku19B.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19B, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku19C.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19C, False, UIUtil.TextState.Default)
            Me.txtFhyo22Kingaku19D.Clear()
            UIUtil.SetEnable(Me.txtFhyo22Kingaku19D, False, UIUtil.TextState.Default)
        End If

    End Sub

End Class
