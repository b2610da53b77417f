' Moves one row of amounts and a rate between the first row of T_ShzV272Fhyo2Ippan and this page's
' text boxes, then sets which boxes may be edited. ShowData fills the boxes and ends by calling
' SetEnabledControl, and SetData later copies the boxes back into the same row, so ShowData must
' run first on each visit. Boxes with an override flag are registered with shzOverWriteControler,
' which gets the box, its value twice and the stored flag. SetData reads each flag back from the
' box's IsOverWrite. PageCheck runs before leaving the page, and the page may be left only when it
' returns True.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Common.Data
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinTree
Imports Shz = Jalnorex.Ixvorio.Shz.Data2005
Imports Common = Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShzV272Fuhyo2
    Inherits frmShz8PerTreePageBase

    '書式制御機能
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

    '******************************************************************************
    '　表示処理
    '******************************************************************************
#Region "表示処理"

    ''' <summary>
    ''' Reads row 0 of the table, so the table must hold at least one row or indexing throws. Boxes
    ''' 1 and 8 are registered with the override controller only when overWriteKbn is True.
    ''' Otherwise they get a plain value and their stored flags are not shown.
    ''' </summary>
    Friend Overrides Sub ShowData()

        Dim dr As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow = ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan.Item(0)

        If (overWriteKbn = True) Then
            shzOverWriteControler.Add(txtFhyo2Kingaku1, dr.NFhyo2Kingaku1, dr.NFhyo2Kingaku1, dr.NFhyo2Kingaku1Kbn)
            shzOverWriteControler.Add(txtFhyo2Kingaku8, dr.NFhyo2Kingaku8, dr.NFhyo2Kingaku8, dr.NFhyo2Kingaku8Kbn)
        Else
            txtFhyo2Kingaku1.DBValue = dr.NFhyo2Kingaku1
            txtFhyo2Kingaku8.DBValue = dr.NFhyo2Kingaku8
        End If
        txtFhyo2Kingaku2.DBValue = dr.NFhyo2Kingaku2
        txtFhyo2Kingaku3.DBValue = dr.NFhyo2Kingaku3
        txtFhyo2Kingaku4.DBValue = dr.NFhyo2Kingaku4
        txtFhyo2Kingaku5.DBValue = dr.NFhyo2Kingaku5
        txtFhyo2Kingaku6.DBValue = dr.NFhyo2Kingaku6
        txtFhyo2Kingaku7.DBValue = dr.NFhyo2Kingaku7
        ' The rate and boxes 9, 11, 22 and 23 always go through the controller, whatever
        ' overWriteKbn says, so their flags are always loaded.
        shzOverWriteControler.Add(txtKazeiUriageRate, dr.NKazeiUriageRate, dr.NKazeiUriageRate, dr.NKazeiUriageRateKbn)

        shzOverWriteControler.Add(txtFhyo2Kingaku9, dr.NFhyo2Kingaku9, dr.NFhyo2Kingaku9, dr.NFhyo2Kingaku9Kbn)
        txtFhyo2Kingaku10.DBValue = dr.NFhyo2Kingaku10
        shzOverWriteControler.Add(txtFhyo2Kingaku11, dr.NFhyo2Kingaku11, dr.NFhyo2Kingaku11, dr.NFhyo2Kingaku11Kbn)

        txtFhyo2Kingaku12.DBValue = dr.NFhyo2Kingaku12
        txtFhyo2Kingaku13.DBValue = dr.NFhyo2Kingaku13
        txtFhyo2Kingaku14.DBValue = dr.NFhyo2Kingaku14
        txtFhyo2Kingaku15.DBValue = dr.NFhyo2Kingaku15
        txtFhyo2Kingaku16.DBValue = dr.NFhyo2Kingaku16
        txtFhyo2Kingaku17.DBValue = dr.NFhyo2Kingaku17
        txtFhyo2Kingaku18.DBValue = dr.NFhyo2Kingaku18
        txtFhyo2Kingaku19.DBValue = dr.NFhyo2Kingaku19
        txtFhyo2Kingaku20.DBValue = dr.NFhyo2Kingaku20
        txtFhyo2Kingaku21.DBValue = dr.NFhyo2Kingaku21
        shzOverWriteControler.Add(txtFhyo2Kingaku22, dr.NFhyo2Kingaku22, dr.NFhyo2Kingaku22, dr.NFhyo2Kingaku22Kbn)

        shzOverWriteControler.Add(txtFhyo2Kingaku23, dr.NFhyo2Kingaku23, dr.NFhyo2Kingaku23, dr.NFhyo2Kingaku23Kbn)

        txtFhyo2Kingaku24.DBValue = dr.NFhyo2Kingaku24

        '文字色、背景色制御
        SetEnabledControl()

    End Sub

    ''' <summary>
    ''' Writes back to the same row 0 that ShowData read. Boxes 4, 5 and 7 are displayed by ShowData
    ''' but are not assigned here, so their row values stay as loaded.
    ''' </summary>
    Friend Overrides Sub SetData()
        Dim dr As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow = ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0)

        dr.NFhyo2Kingaku1 = txtFhyo2Kingaku1.DBValue
        dr.NFhyo2Kingaku2 = txtFhyo2Kingaku2.DBValue
        dr.NFhyo2Kingaku3 = txtFhyo2Kingaku3.DBValue
        dr.NFhyo2Kingaku6 = txtFhyo2Kingaku6.DBValue
        dr.NKazeiUriageRate = txtKazeiUriageRate.DBValue
        ' Each Kbn column stores the box's current IsOverWrite state beside its value, so a reload
        ' through the controller restores both.
        dr.NKazeiUriageRateKbn = txtKazeiUriageRate.IsOverWrite
        dr.NFhyo2Kingaku8 = txtFhyo2Kingaku8.DBValue

        dr.NFhyo2Kingaku9 = txtFhyo2Kingaku9.DBValue
        dr.NFhyo2Kingaku9Kbn = txtFhyo2Kingaku9.IsOverWrite
        dr.NFhyo2Kingaku10 = txtFhyo2Kingaku10.DBValue
        dr.NFhyo2Kingaku11 = txtFhyo2Kingaku11.DBValue
        dr.NFhyo2Kingaku11Kbn = txtFhyo2Kingaku11.IsOverWrite
        dr.NFhyo2Kingaku12 = txtFhyo2Kingaku12.DBValue
        dr.NFhyo2Kingaku13 = txtFhyo2Kingaku13.DBValue
        dr.NFhyo2Kingaku14 = txtFhyo2Kingaku14.DBValue
        dr.NFhyo2Kingaku15 = txtFhyo2Kingaku15.DBValue
        dr.NFhyo2Kingaku16 = txtFhyo2Kingaku16.DBValue
        dr.NFhyo2Kingaku17 = txtFhyo2Kingaku17.DBValue
        dr.NFhyo2Kingaku18 = txtFhyo2Kingaku18.DBValue
        dr.NFhyo2Kingaku19 = txtFhyo2Kingaku19.DBValue
        dr.NFhyo2Kingaku20 = txtFhyo2Kingaku20.DBValue
        dr.NFhyo2Kingaku21 = txtFhyo2Kingaku21.DBValue
        dr.NFhyo2Kingaku22 = txtFhyo2Kingaku22.DBValue
        dr.NFhyo2Kingaku22Kbn = txtFhyo2Kingaku22.IsOverWrite

        dr.NFhyo2Kingaku23 = txtFhyo2Kingaku23.DBValue
        dr.NFhyo2Kingaku23Kbn = txtFhyo2Kingaku23.IsOverWrite

        dr.NFhyo2Kingaku24 = txtFhyo2Kingaku24.DBValue


        ' Flags for boxes 1 and 8 are written only in override mode, matching ShowData. In the
        ' other mode the row keeps whatever flags it already had.
        If (overWriteKbn = True) Then
            dr.NFhyo2Kingaku1Kbn = txtFhyo2Kingaku1.IsOverWrite
            dr.NFhyo2Kingaku8Kbn = txtFhyo2Kingaku8.IsOverWrite
        End If

    End Sub

#End Region

    '******************************************************************************
    '　ページ遷移時処理
    '******************************************************************************
#Region "ページ遷移時処理"
    '******************************************************************************
    '　PageCheck
    '　　機能：表示項目の入力チェックを行います。
    '　　戻値：True：エラー無　False:エラー有り
    '******************************************************************************
    Protected Overloads Overrides Function PageCheck() As Boolean
        Try
            ' Validate commits a pending edit in the focused box before the page check reads the
            ' values.
            Me.Validate()

            ' On success the panel is scrolled back to the top and the first box gets focus, so
            ' the page starts at the top when it is shown again.
            If PageCheckV272Fuhyo2Fuhyo22() = True Then

                pnlMain.AutoScrollPosition = New Point(0, 0)
                txtFhyo2Kingaku1.Focus()

                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' After the message the function ends without a Return, so a Boolean Function yields
            ' False and the page change is refused.
            ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, _
                MessageBoxIcon.Error, False)
        End Try
    End Function
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Scrolls to the top after the base class has finished its own page-selection work.
        pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub frmShzv272Fuhyo2_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed

        ' Drops the controller reference when the form is disposed.
        shzOverWriteControler = Nothing

    End Sub

    '-----------------------------------------------------------------------------------------------
    '  名称  : SetEnableControl
    '  機能  : コントロールの設定
    '-----------------------------------------------------------------------------------------------
    Private Sub SetEnabledControl()
        ' Holds the result of the service-gateway check, which uses the declaration type, the
        ' interim and taxable period bounds from the declaration row, and amounts 1 and 2 from
        ' this page's row.
        Dim bln5Okuover As Boolean
        ' Read from the stored row, not from txtKazeiUriageRate. A rate typed but not yet written
        ' by SetData does not change the layout until ShowData runs again.
        Dim decKazeiRate As Decimal

        '5億円超
        bln5Okuover = New ShzCommonLogicGW().Check5OkuOver(UserContext, _
                                                            ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).ShinkokushoKbn, _
                                                            ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NFromChukanShinkokuKikan, _
                                                            ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NToChukanShinkokuKikan, _
                                                            ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NFromKazeiKikan, _
                                                            ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NToKazeiKikan, _
                                                            ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).Fhyo2Kingaku1, _
                                                            ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).Fhyo2Kingaku2)

        '課税売上割合
        decKazeiRate = ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).KazeiUriageRate

        '■課税売上割合が95%以上
        If bln5Okuover = False AndAlso decKazeiRate >= 95 Then
            ' The first branch is taken when the check is False and the rate is 95 or more, so
            ' exactly 95 counts. For example, a rate of 96 enables only box 15 and clears and
            ' disables 16 to 19.
            UIUtil.SetEnable(txtFhyo2Kingaku15, True, UIUtil.TextState.Unselect)
            txtFhyo2Kingaku16.Clear()
            UIUtil.SetEnable(txtFhyo2Kingaku16, False)
            txtFhyo2Kingaku17.Clear()
            UIUtil.SetEnable(txtFhyo2Kingaku17, False)
            txtFhyo2Kingaku18.Clear()
            UIUtil.SetEnable(txtFhyo2Kingaku18, False)

            txtFhyo2Kingaku19.Clear()
            UIUtil.SetEnable(txtFhyo2Kingaku19, False)
        Else
            ' Below 95, or when the check is True, the customer flag picks the layout. False
            ' leaves only box 19 editable. True leaves 16, 17 and 18 editable and clears 15 and
            ' 19.
            If ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
                '分割法7 更正法1
                txtFhyo2Kingaku15.Clear()
                ' In every branch a box is cleared before it is disabled, so no disabled box keeps
                ' a value shown from ShowData.
                UIUtil.SetEnable(txtFhyo2Kingaku15, False)
                txtFhyo2Kingaku16.Clear()
                UIUtil.SetEnable(txtFhyo2Kingaku16, False)
                txtFhyo2Kingaku17.Clear()
                UIUtil.SetEnable(txtFhyo2Kingaku17, False)
                txtFhyo2Kingaku18.Clear()
                UIUtil.SetEnable(txtFhyo2Kingaku18, False)
                UIUtil.SetEnable(txtFhyo2Kingaku19, True, UIUtil.TextState.Unselect)
            Else
                '　分割法1 更正法7
                txtFhyo2Kingaku15.Clear()
                UIUtil.SetEnable(txtFhyo2Kingaku15, False)
                ' Boxes 16 and 17 are enabled without a text-state argument, while box 18 gets
                ' Unselect, as 15 and 19 do in the other branches.
                UIUtil.SetEnable(txtFhyo2Kingaku16, True)
                UIUtil.SetEnable(txtFhyo2Kingaku17, True)
                UIUtil.SetEnable(txtFhyo2Kingaku18, True, UIUtil.TextState.Unselect)

                txtFhyo2Kingaku19.Clear()
                UIUtil.SetEnable(txtFhyo2Kingaku19, False)

            End If
        End If

        '特定課税仕入
        If CommonDS.ShzBaseData.T_ShzBase(0).TokuKazeiShiireKbn = True Then
            '課税特別割合(NFhyo2Kingaku11)
            UIUtil.SetEnable(txtFhyo2Kingaku10, True)
            ' Box 11 keeps the text state that GetResultTextState reports for it, rather than a
            ' fixed state.
            UIUtil.SetEnable(txtFhyo2Kingaku11, True, UIUtil.GetResultTextState(txtFhyo2Kingaku11))
        Else
            '課税特別割合(NFhyo2Kingaku11)
            txtFhyo2Kingaku10.Clear()
            ' When the flag in the common base row is False, boxes 10 and 11 are both cleared and
            ' disabled.
            UIUtil.SetEnable(txtFhyo2Kingaku10, False)
            txtFhyo2Kingaku11.Clear()
            ' Turning off UseOverWrite before disabling box 11 means its IsOverWrite, which
            ' SetData stores as NFhyo2Kingaku11Kbn, is read from a box that can no longer be
            ' overridden.
            txtFhyo2Kingaku11.UseOverWrite = False
            UIUtil.SetEnable(txtFhyo2Kingaku11, False)
        End If

    End Sub

#End Region

End Class
