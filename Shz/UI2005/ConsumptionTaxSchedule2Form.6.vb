' A data-entry page for the 8% schedule 2 (general) works on the first row of T_Shz8perFhyo2Ippan
' in CommonDS. That row, and the related tables read here, must hold at least one row before any
' method runs. ShowData copies the row into the text boxes and registers some boxes with
' shzOverWriteControler, each with its value and its Kbn flag. It then calls SetEnabledControl,
' which clears and disables boxes 13 to 17 by rule. SetData copies the editable boxes and their
' overwrite flags back into the same row. PageCheck commits pending edits and then runs the shared
' schedule 2 and 2-2 check.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShz8PerFuhyo2
    Inherits frmShz8PerTreePageBase



    ''' <summary>
    ''' Only SetEnabledControl reads this, to get ShirekojoAnbunKbn from the first
    ''' M_CmmKomonsakiInfo row.
    ''' </summary>
    Private ReadOnly Property ShzKomonsakiInfo() As Data2005.ShzKomonsakiInfoData
        Get
            Return Me.CommonDS.ShzKomonsakiInfoData
        End Get
    End Property
    ''' <summary>
    ''' 消費税・地方消費税（確定申告書）
    ''' </summary>
    Private ReadOnly Property ShzBase() As Data2005.ShzBaseData
        Get
            Return Me.CommonDS.ShzBaseData
        End Get
    End Property
    ''' <summary>
    ''' 付表2（一般）用
    ''' </summary>
    Private Property Shz8perFhyo2Ippan() As Data2005.Shz8perFhyo2IppanData
        Get
            Return Me.CommonDS.Shz8perFhyo2Ippan
        End Get
        Set(ByVal value As Data2005.Shz8perFhyo2IppanData)
            Me.CommonDS.Shz8perFhyo2Ippan = value
        End Set
    End Property

    ''' <summary>
    ''' 別表（付表2-2）用
    ''' </summary>
    Private ReadOnly Property Shz8perFhyo22Ippan() As Data2005.Shz8perFhyo2_2IppanData
        Get
            Return Me.CommonDS.Shz8perFhyo22Ippan
        End Get
    End Property

    ''' <summary>
    ''' 8%消費税確定申告書
    ''' </summary>
    Private ReadOnly Property Shz8perShinkokushoIppan() As Data2005.Shz8perShinkokushoIppanData
        Get
            Return Me.CommonDS.Shz8perShinkokushoIppan
        End Get
    End Property


    ''' <summary>
    ''' Fills every box from row 0, then calls SetEnabledControl last. Because of that order, boxes
    ''' the rules disable end up empty even when the row holds a value for them.
    ''' </summary>
    Friend Overrides Sub ShowData()

        Dim rowFuhyo2 As Data2005.Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow = _
            Me.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0)

        ' When overWriteKbn is set, boxes 1 and 8 go through the overwrite controller with their
        ' Kbn flags. Otherwise they get a plain DBValue and no overwrite state, and SetData then
        ' leaves their Kbn columns unchanged.
        If Me.overWriteKbn Then
            '表２－１
            Me.shzOverWriteControler.Add(Me.txtFhyo2Kingaku1, rowFuhyo2.NFhyo2Kingaku1, rowFuhyo2.NFhyo2Kingaku1, rowFuhyo2.NFhyo2Kingaku1Kbn)
            '表9
            Me.shzOverWriteControler.Add(Me.txtFhyo2Kingaku8, rowFuhyo2.NFhyo2Kingaku8, rowFuhyo2.NFhyo2Kingaku8, rowFuhyo2.NFhyo2Kingaku8Kbn)
        Else
            '表２－１
            Me.txtFhyo2Kingaku1.DBValue = rowFuhyo2.NFhyo2Kingaku1
            '表9
            Me.txtFhyo2Kingaku8.DBValue = rowFuhyo2.NFhyo2Kingaku8
        End If
        '表２－２
        Me.txtFhyo2Kingaku2.DBValue = rowFuhyo2.NFhyo2Kingaku2
        '表３
        Me.txtFhyo2Kingaku3.DBValue = rowFuhyo2.NFhyo2Kingaku3
        '表４
        Me.txtFhyo2Kingaku4.DBValue = rowFuhyo2.NFhyo2Kingaku4
        '表５
        Me.txtFhyo2Kingaku5.DBValue = rowFuhyo2.NFhyo2Kingaku5
        '表６
        Me.txtFhyo2Kingaku6.DBValue = rowFuhyo2.NFhyo2Kingaku6
        '表７
        Me.txtFhyo2Kingaku7.DBValue = rowFuhyo2.NFhyo2Kingaku7
        '課税売上割合
        Me.shzOverWriteControler.Add(Me.txtKazeiUriageRate, rowFuhyo2.NKazeiUriageRate, rowFuhyo2.NKazeiUriageRate, rowFuhyo2.NKazeiUriageRateKbn)
        '表10
        Me.shzOverWriteControler.Add(Me.txtFhyo2Kingaku9, rowFuhyo2.NFhyo2Kingaku9, rowFuhyo2.NFhyo2Kingaku9, rowFuhyo2.NFhyo2Kingaku9Kbn)
        '表11
        Me.txtFhyo2Kingaku10.DBValue = rowFuhyo2.NFhyo2Kingaku10
        '表１２ 
        Me.txtFhyo2Kingaku11.DBValue = rowFuhyo2.NFhyo2Kingaku11
        '表１３
        Me.txtFhyo2Kingaku12.DBValue = rowFuhyo2.NFhyo2Kingaku12
        '表１４
        Me.txtFhyo2Kingaku13.DBValue = rowFuhyo2.NFhyo2Kingaku13
        '表１５
        Me.txtFhyo2Kingaku14.DBValue = rowFuhyo2.NFhyo2Kingaku14
        '表１６
        Me.txtFhyo2Kingaku15.DBValue = rowFuhyo2.NFhyo2Kingaku15
        '表１７
        Me.txtFhyo2Kingaku16.DBValue = rowFuhyo2.NFhyo2Kingaku16
        '表１８
        Me.txtFhyo2Kingaku17.DBValue = rowFuhyo2.NFhyo2Kingaku17
        '表１９
        Me.txtFhyo2Kingaku18.DBValue = rowFuhyo2.NFhyo2Kingaku18
        '表２０
        Me.txtFhyo2Kingaku19.DBValue = rowFuhyo2.NFhyo2Kingaku19
        '表２２
        Me.shzOverWriteControler.Add(Me.txtFhyo2Kingaku20, rowFuhyo2.NFhyo2Kingaku20, rowFuhyo2.NFhyo2Kingaku20, rowFuhyo2.NFhyo2Kingaku20Kbn)
        ' Both box 20 and box 21 fall under the 表２２ comment, and each keeps its own Kbn flag.
        Me.shzOverWriteControler.Add(Me.txtFhyo2Kingaku21, rowFuhyo2.NFhyo2Kingaku21, rowFuhyo2.NFhyo2Kingaku21, rowFuhyo2.NFhyo2Kingaku21Kbn)
        '表２３
        Me.txtFhyo2Kingaku22.DBValue = rowFuhyo2.NFhyo2Kingaku22

        'コントロールの入力制御
        Me.SetEnabledControl()

    End Sub

    ''' <summary>
    ''' Writes back into row 0 only the boxes listed here; the row's other columns keep whatever
    ''' value they already had. Each box registered for overwrite also stores IsOverWrite in its
    ''' matching Kbn column.
    ''' </summary>
    Friend Overrides Sub SetData()

        Dim rowFuhyo2 As Data2005.Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow = _
            Me.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0)

        '表２－１
        rowFuhyo2.NFhyo2Kingaku1 = Me.txtFhyo2Kingaku1.DBValue
        '表２－２
        rowFuhyo2.NFhyo2Kingaku2 = Me.txtFhyo2Kingaku2.DBValue
        '表３
        rowFuhyo2.NFhyo2Kingaku3 = Me.txtFhyo2Kingaku3.DBValue
        '表６
        rowFuhyo2.NFhyo2Kingaku6 = Me.txtFhyo2Kingaku6.DBValue
        '課税売上割合
        rowFuhyo2.NKazeiUriageRate = Me.txtKazeiUriageRate.DBValue
        ' The Kbn column records whether the user overwrote the value, so ShowData can restore the
        ' overwrite state through the controller.
        rowFuhyo2.NKazeiUriageRateKbn = Me.txtKazeiUriageRate.IsOverWrite
        '表９
        rowFuhyo2.NFhyo2Kingaku8 = Me.txtFhyo2Kingaku8.DBValue
        '表１０
        rowFuhyo2.NFhyo2Kingaku9 = Me.txtFhyo2Kingaku9.DBValue
        rowFuhyo2.NFhyo2Kingaku9Kbn = Me.txtFhyo2Kingaku9.IsOverWrite
        '表１１
        rowFuhyo2.NFhyo2Kingaku10 = Me.txtFhyo2Kingaku10.DBValue
        '表１２ 
        rowFuhyo2.NFhyo2Kingaku11 = Me.txtFhyo2Kingaku11.DBValue
        '表１４
        rowFuhyo2.NFhyo2Kingaku13 = Me.txtFhyo2Kingaku13.DBValue
        '表１５
        rowFuhyo2.NFhyo2Kingaku14 = Me.txtFhyo2Kingaku14.DBValue
        '表１６
        rowFuhyo2.NFhyo2Kingaku15 = Me.txtFhyo2Kingaku15.DBValue
        '表１７
        rowFuhyo2.NFhyo2Kingaku16 = Me.txtFhyo2Kingaku16.DBValue
        '表１８
        rowFuhyo2.NFhyo2Kingaku17 = Me.txtFhyo2Kingaku17.DBValue
        '表１９
        rowFuhyo2.NFhyo2Kingaku18 = Me.txtFhyo2Kingaku18.DBValue
        '表２０
        rowFuhyo2.NFhyo2Kingaku19 = Me.txtFhyo2Kingaku19.DBValue
        '表２２
        rowFuhyo2.NFhyo2Kingaku20 = Me.txtFhyo2Kingaku20.DBValue
        rowFuhyo2.NFhyo2Kingaku20Kbn = Me.txtFhyo2Kingaku20.IsOverWrite
        rowFuhyo2.NFhyo2Kingaku21 = Me.txtFhyo2Kingaku21.DBValue
        rowFuhyo2.NFhyo2Kingaku21Kbn = Me.txtFhyo2Kingaku21.IsOverWrite
        '表２３
        rowFuhyo2.NFhyo2Kingaku22 = Me.txtFhyo2Kingaku22.DBValue

        ' This mirrors ShowData: boxes 1 and 8 take part in overwriting only when overWriteKbn is
        ' set, so their flags are saved only then.
        If Me.overWriteKbn Then
            '上書き区分を設定
            '表２－１
            rowFuhyo2.NFhyo2Kingaku1Kbn = Me.txtFhyo2Kingaku1.IsOverWrite
            '表９
            rowFuhyo2.NFhyo2Kingaku8Kbn = Me.txtFhyo2Kingaku8.IsOverWrite
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when PageCheckFuhyo2Fuhyo22 passes. If an exception occurs, it shows the
    ''' error and the function ends without a Return, so VB gives the Boolean default, False.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        Dim errorMessage As String = String.Empty
        Try

            ' Validate commits the value of the box being edited before the check runs, so the
            ' check sees the latest input.
            Me.Validate()

            ' On success, the page scrolls back to the top and focus moves to box 1, the first
            ' input.
            If Me.PageCheckFuhyo2Fuhyo22() Then

                '画面をスクロール
                pnlMain.AutoScrollPosition = New Point(0, 0)

                txtFhyo2Kingaku1.Focus()
                Return True
            End If
            Return False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Protected Overrides Sub PageAfterSelect()
        ' The base selection logic runs first, and only then is the scroll position reset, so the
        ' page always opens at its top.
        MyBase.PageAfterSelect()
        pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub frmShz8PerFuhyo2_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Releases the form's reference to the overwrite controller once the form is disposed.
        Me.shzOverWriteControler = Nothing
    End Sub

    ''' <summary>
    ''' コントロールの入力制御を行います。
    ''' </summary>
    Private Sub SetEnabledControl()

        '５億円超チェック
        Dim chkFive As Boolean = New ShzCommonLogicGW().Is8Per5OkuOver(Me.UserContext,
                                                                        Me.ShzBase,
                                                                        Me.Shz8perShinkokushoIppan,
                                                                        Me.Shz8perFhyo2Ippan,
                                                                        Me.Shz8perFhyo22Ippan)
        '課税売上割合
        Dim kazeiUriageRate As Decimal = Me.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0).KazeiUriageRate

        '課税売上割合が 95％以上 かつ ５億円を超えないとき
        If chkFive = False AndAlso 95 <= kazeiUriageRate Then
            ' The first rule applies when Is8Per5OkuOver returns False and KazeiUriageRate is at
            ' least 95; for example, a rate of 95 takes this branch and 94.99 falls through. Here
            ' only box 13 stays enabled, and boxes 14 to 17 are cleared and disabled. In each of
            ' the three branches, the last enabled box is given TextState.Last.
            UIUtil.SetEnable(txtFhyo2Kingaku13, True, UIUtil.TextState.Last)
            txtFhyo2Kingaku14.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku14, False, UIUtil.TextState.None)
            txtFhyo2Kingaku15.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku15, False, UIUtil.TextState.None)
            txtFhyo2Kingaku16.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku16, False, UIUtil.TextState.None)
            txtFhyo2Kingaku17.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku17, False, UIUtil.TextState.None)

            '【申告書】「14 総額比按分を適用する」が「オン」のとき
        ElseIf ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
            ' This branch is reached only when the first rule fails and ShirekojoAnbunKbn is
            ' False. Boxes 13 to 16 are cleared and disabled, and only box 17 is enabled.
            txtFhyo2Kingaku13.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku13, False, UIUtil.TextState.None)
            txtFhyo2Kingaku14.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku14, False, UIUtil.TextState.None)
            txtFhyo2Kingaku15.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku15, False, UIUtil.TextState.None)
            txtFhyo2Kingaku16.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku16, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtFhyo2Kingaku17, True, UIUtil.TextState.Last)

        Else
            ' In the remaining case, boxes 13 and 17 are cleared and disabled. Boxes 14, 15 and 16
            ' are enabled, with 16 marked Last.
            txtFhyo2Kingaku13.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku13, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtFhyo2Kingaku14, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtFhyo2Kingaku15, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtFhyo2Kingaku16, True, UIUtil.TextState.Last)
            txtFhyo2Kingaku17.Clear() : UIUtil.SetEnable(txtFhyo2Kingaku17, False, UIUtil.TextState.None)

        End If

    End Sub

End Class
