' Runs the simplified-taxation input form for the corporate case as a tree of pages. On load it
' takes the edit lock, reads and recalculates the shared data set, and adds schedule nodes chosen
' by FuhyoYoshikiKbn. On close it lets the current page cancel the close, then may send the user
' back to a schedule whose first three amounts are zero while later rows are not. Otherwise it
' recalculates, saves and releases the lock. m_TargetZeiristu52 passes the block found by the
' check to the focus step.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.2.2")> _
Partial Public Class frmShz6ShuKaniInputHojin
    Inherits frmShzTreeInputBase

    '------------------------------------------------------
    'フォームエラーフラグ
    '------------------------------------------------------
    Private m_IsFormError As Boolean = False

    ''' <summary>
    ''' Holds the block letter A, B or C found on schedule 5-(2) by CheckShohizeigakuInput. Closing
    ''' appends it to txtFhyo5_2Kingaku1 to pick the box to focus, and clears it on every close
    ''' attempt.
    ''' </summary>
    Private m_TargetZeiristu52 As String

#Region "処理関連"

    ''' <summary>
    ''' The lock comes first and the nodes before CreateInstance. No Kbn flags are preset, so
    ''' CalcKaniAll works on the data exactly as loaded.
    ''' </summary>
    Private Sub frmShz6ShuKaniInputHojin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '排他制御
            RegistExclusion()
            ' When the lock fails, the form closes at once, and Closing neither saves nor releases
            ' the lock.
            If IsRegistExclusionError Then
                'フォームクローズ
                Me.CloseMe()
                Return
            End If

            'ロード処理
            Me.m_CommonDS = (New Shz6ShuKaniInputHojinBusinessLogicGW).GetData(Me.UserContext)
            ' The results of CalcKaniAll replace the loaded values before any page is created.
            Me.m_CommonDS.SetDataFromDS((New ShzKaniInputBusinessLogicGW).CalcKaniAll(Me.UserContext, Me.m_CommonDS.GetAllDataSet()))

            ' FuhyoYoshikiKbn "0" adds schedule 5, and "1" adds schedule 5-(2) plus schedule 4.
            ' The return node is added whatever the value.
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                'ノードの追加
                NodeAdd("frmShz6ShuFuhyo5", "付表５", "frmShz6ShuFuhyo5", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            ElseIf Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                NodeAdd("frmShz6ShuFuhyo52", "付表５－(２)", "frmShz6ShuFuhyo52", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                NodeAdd("frmShz8PerFuhyo4", "付表４", "frmShz8PerFuhyo4", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            End If
            NodeAdd("frmShz6ShuShinkokushoKani", "消費税申告書（簡易課税用）", "frmShz6ShuShinkokushoKani", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)

            CreateInstance()

            Me.treBase.ExpandAll()

            ' KaniKingaku16 is filled from GetKazeiUriage only while it is null, so an existing
            ' value survives reloads.
            With Me.m_CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)
                If .IsKaniKingaku16Null Then
                    .NKaniKingaku16 = GetKazeiUriage()
                End If
            End With

        Catch ex As Exception
            ' The flag set here makes Closing skip the save, and the Finally block still releases
            ' the lock because the close is not cancelled.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            m_IsFormError = True
            'フォームクローズ
            Me.CloseMe()
        End Try
    End Sub

    Private Sub frmShz6ShuKaniInputHojin_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If (Me.IsRegistExclusionError) Then
                Return
            End If

            If (Me.m_IsFormError) Then
                Return
            End If

            If (TypeOf (Me.CurrentPage) Is frmShzTreePageBase) Then
                Dim page As frmShzTreePageBase = CType(Me.CurrentPage, frmShzTreePageBase)
                ' If the page's PageClose returns True, the form stays open without a save.
                If (page.PageClose()) Then
                    e.Cancel = True
                    Return
                End If
            End If

            ' The dialog inside CheckShohizeigakuInput is reached only when JigyobunruiKbn is True
            ' and the user is off the schedule pages. A Yes answer moves to the schedule and
            ' cancels the close.
            If Not (TypeOf (Me.CurrentPage) Is frmShz6ShuFuhyo5 OrElse TypeOf (Me.CurrentPage) Is frmShz6ShuFuhyo52) Then
                If (Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn AndAlso Me.CheckShohizeigakuInput) Then
                    If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                        Me.treeActiveControl("frmShz6ShuFuhyo5")
                    ElseIf Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                        Me.treeActiveControl("frmShz6ShuFuhyo52")
                    End If

                    Call ShzUICommon.SetPanelScrollPosition(Me.CurrentPage)

                    ' Focus goes to the first amount box of the found block on 5-(2), and to the
                    ' first enabled tab stop elsewhere.
                    If TypeOf (Me.CurrentPage) Is frmShz6ShuFuhyo52 Then
                        UIUtil.FindControl(Me.CurrentPage, String.Format("txtFhyo5_2Kingaku1{0}", Me.m_TargetZeiristu52)).Focus()
                    Else
                        Me.GetFirstControl(Me.CurrentPage).Focus()
                    End If
                    e.Cancel = True
                    Return
                End If
            End If

            ' Results are recalculated before the save. Any exception here cancels the close, so
            ' the lock is kept.
            Me.ExecAutoCalcAll()

            Call (New Shz6ShuKaniInputHojinBusinessLogicGW).SetData(Me.UserContext, Me.m_CommonDS)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' The lock is released only when the close goes ahead and the lock is held; a failed
            ' save cancels the close.
            If (Not e.Cancel AndAlso Not Me.IsRegistExclusionError) Then
                '排他制御解除
                ReleaseExclusion()
            End If

            ' Clearing the block stops a stale letter from steering focus on a later close
            ' attempt.
            Me.m_TargetZeiristu52 = String.Empty

        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the zero pattern is found and the user answers Yes. On schedule 5 it
    ''' checks once; on 5-(2) it checks blocks A to C in turn.
    ''' </summary>
    Private Function CheckShohizeigakuInput() As Boolean
        Dim ret As Boolean = False

        Dim value As Decimal = Decimal.Zero
        Dim checkPage As String = String.Empty
        Dim blockName As String = String.Empty

        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            With Me.m_CommonDS.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0)
                If (.Fhyo5Kingaku1 = Decimal.Zero AndAlso .Fhyo5Kingaku2 = Decimal.Zero AndAlso .Fhyo5Kingaku3 = Decimal.Zero) Then
                    ' Rows 6 to 12 use the Fhyo5KazeiUriage columns and rows 13 to 19 use the
                    ' Fhyo5Shouhizei columns. For example, only Fhyo5Shouhizei15 = 300 stops the
                    ' scan at row 15.
                    For index As Integer = 6 To 19
                        If (index <= 12) Then
                            value = NullReplace.NDec(.Item(String.Format("Fhyo5KazeiUriage{0}", index)))
                        Else
                            value = NullReplace.NDec(.Item(String.Format("Fhyo5Shouhizei{0}", index)))
                        End If
                        If (value <> Decimal.Zero) Then
                            ret = True
                            checkPage = "付表5"
                            Exit For
                        End If
                    Next
                End If

            End With
        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
            With Me.m_CommonDS.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)
                ' The first qualifying block ends the loop. For example, block A passes if
                ' Fhyo5_2Kingaku1A is non-zero, and block C is flagged when its amounts 1 to 3 are
                ' zero and Fhyo5_2Kingaku6C is not.
                Dim strArray As String() = {"A", "B", "C"}
                For index As Integer = 0 To strArray.Length - 1
                    Dim block As String = strArray(index)
                    If (NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku1{0}", block))) = Decimal.Zero AndAlso
                         NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku2{0}", block))) = Decimal.Zero AndAlso
                         NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku3{0}", block))) = Decimal.Zero) Then
                        For targetIndex As Integer = 6 To 19
                            If (NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku{0}{1}", targetIndex, block))) <> Decimal.Zero) Then
                                ret = True
                                checkPage = "付表5-(2)"
                                blockName = StrConv(block, VbStrConv.Wide)
                                m_TargetZeiristu52 = block
                                Exit For
                            End If
                        Next
                    End If
                    If ret Then
                        Exit For
                    End If
                Next
            End With
        End If

        If Not ret Then
            Return False
        End If

        ' checkPage and blockName fill the Fuhyo and Kbn values of the message. Any answer other
        ' than Yes allows the close.
        If UIUtil.ShowMessage(Me.UserContext, "Shz_Con_Fuhyo5_4RanZeroErr", "Fuhyo", checkPage, "Kbn", blockName, "", "") = Windows.Forms.DialogResult.Yes Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Recurses along the tab order via GetNextControl and skips disabled controls and controls
    ''' that are not tab stops.
    ''' </summary>
    Private Function GetFirstControl(ByVal targetControl As Control) As Control
        Dim retControl As Control = Me.CurrentPage.GetNextControl(targetControl, True)

        If Not retControl.Enabled OrElse Not retControl.TabStop Then
            retControl = Me.GetFirstControl(retControl)
        End If

        Return retControl
    End Function

#End Region

End Class
