' Runs the simplified-taxation input form as a tree of pages. On load it takes the edit lock,
' fetches the shared data set through a gateway, recalculates all simplified-taxation figures and
' adds page nodes chosen by FormKbn and FuhyoYoshikiKbn. On close it first lets the current page
' cancel the close. When the client's JigyobunruiKbn is set, it checks whether a schedule's first
' three amounts are zero while later rows hold values; if the user confirms, it moves to that
' schedule page and keeps the form open. Otherwise it recalculates, saves the data set and
' releases the lock. m_TargetZeiristu52 carries the block found by the check to the focus step and
' is cleared on every close attempt.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.1.0")> _
Partial Public Class frmShz6ShuKaniInput
    Inherits frmShzTreeInputBase

    '------------------------------------------------------
    'フォームエラーフラグ
    '------------------------------------------------------
    Private m_IsFormError As Boolean = False

    ''' <summary>
    ''' Block letter A, B or C found by CheckShohizeigakuInput on schedule 5-(2). Closing uses it to
    ''' build the name of the text box to focus; for example, B gives txtFhyo5_2Kingaku1B. It is set
    ''' only on the FuhyoYoshikiKbn "1" path.
    ''' </summary>
    Private m_TargetZeiristu52 As String

#Region "処理関連"

    ''' <summary>
    ''' Order matters here. The lock is taken before any data is read, the flags are set before the
    ''' recalculation so it sees them, and all nodes are added before CreateInstance is called.
    ''' </summary>
    Private Sub frmShz6ShuKaniInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '排他制御
            RegistExclusion()
            ' When the lock cannot be taken, the form closes without loading. Closing then skips
            ' the save and the lock release because IsRegistExclusionError is still set.
            If IsRegistExclusionError Then
                'フォームクローズ
                Me.CloseMe()
                Return
            End If

            'ロード処理
            Me.m_CommonDS = (New Shz6ShuKaniInputBusinessLogicGW).GetData(Me.UserContext)
            ' For FormKbn "0", the first row's Kbn flags are set True before recalculation.
            ' KaniKingaku1Kbn is set only for FuhyoYoshikiKbn "0", while KaniKingaku15Kbn is set
            ' for either layout.
            If FormKbn.Equals("0") Then
                Me.m_CommonDS.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0).Fhyo5Kingaku1Kbn = True
                Me.m_CommonDS.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0).Fhyo4Kingaku1BKbn = True
                Me.m_CommonDS.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0).Fhyo4Kingaku1CKbn = True
                If (Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0")) Then
                    Me.m_CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).KaniKingaku1Kbn = True
                End If
                Me.m_CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).KaniKingaku15Kbn = True
            End If

            ' Every table of the shared data set goes to CalcKaniAll, and the returned results are
            ' loaded back, so the pages built below open with calculated values.
            Me.m_CommonDS.SetDataFromDS((New ShzKaniInputBusinessLogicGW).CalcKaniAll(Me.UserContext, Me.m_CommonDS.GetAllDataSet()))

            ' The five calculation-table nodes are added only for FormKbn "1". FuhyoYoshikiKbn "0"
            ' picks the V272 pages and "1" picks the 8Per pages; any other value adds none of
            ' them.
            If (FormKbn.Equals("1")) Then
                If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                    NodeAdd("frmShzV272KazeiKeisanJigyo", "[事業]課税取引金額計算表", "frmShzV272KazeiKeisanJigyo", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                    NodeAdd("frmShzV272KazeiKeisanNogyo", "[農業]課税取引金額計算表", "frmShzV272KazeiKeisanNogyo", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                    NodeAdd("frmShzV272KazeiKeisanFudosan", "[不動産]課税取引金額計算表", "frmShzV272KazeiKeisanFudosan", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                    NodeAdd("frmShzV272KazeiUriage", "課税売上高計算表", "frmShzV272KazeiUriage", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                    NodeAdd("frmShzV272KazeiShiire", "課税仕入高計算表", "frmShzV272KazeiShiire", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                ElseIf Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                    NodeAdd("frmShz8PerKazeiKeisanJigyo", "[事業]課税取引金額計算表", "frmShz8PerKazeiKeisanJigyo", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                    NodeAdd("frmShz8PerKazeiKeisanNogyo", "[農業]課税取引金額計算表", "frmShz8PerKazeiKeisanNogyo", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                    NodeAdd("frmShz8PerKazeiKeisanFudosan", "[不動産]課税取引金額計算表", "frmShz8PerKazeiKeisanFudosan", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                    NodeAdd("frmShz8PerKazeiUriage", "課税売上高計算表", "frmShz8PerKazeiUriage", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                    NodeAdd("frmShz8PerKazeiShiire", "課税仕入高計算表", "frmShz8PerKazeiShiire", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                End If
            End If

            ' FuhyoYoshikiKbn "0" shows schedule 5 alone, and "1" shows schedule 5-(2) together
            ' with schedule 4. The return node below is added in every case.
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

            ' KaniKingaku16 is filled from GetKazeiUriage only while it is null, so a value
            ' already present in the loaded data is kept.
            With Me.m_CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)
                If .IsKaniKingaku16Null Then
                    .NKaniKingaku16 = GetKazeiUriage()
                End If
            End With

        Catch ex As Exception
            ' Any load failure sets m_IsFormError, so Closing skips the save. The close then goes
            ' ahead, and unless IsRegistExclusionError is set, the Finally block releases the
            ' lock.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            m_IsFormError = True
            'フォームクローズ
            Me.CloseMe()
        End Try
    End Sub

    Private Sub frmShz6ShuKaniInput_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If (Me.IsRegistExclusionError) Then
                Return
            End If

            If (Me.m_IsFormError) Then
                Return
            End If

            ' If the current page's PageClose returns True, the form stays open and nothing is
            ' recalculated or saved.
            If (TypeOf (Me.CurrentPage) Is frmShzTreePageBase) Then
                Dim page As frmShzTreePageBase = CType(Me.CurrentPage, frmShzTreePageBase)
                If (page.PageClose()) Then
                    e.Cancel = True
                    Return
                End If
            End If

            ' The zero check runs only when the user is not already on schedule 5 or 5-(2).
            ' Because of AndAlso, CheckShohizeigakuInput, which can show a dialog, is called only
            ' when JigyobunruiKbn is True. A Yes answer leads into this block, which moves to the
            ' schedule page, focuses the field to fix and cancels the close.
            If Not (TypeOf (Me.CurrentPage) Is frmShz6ShuFuhyo5 OrElse TypeOf (Me.CurrentPage) Is frmShz6ShuFuhyo52) Then
                If (Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn AndAlso Me.CheckShohizeigakuInput) Then
                    If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                        Me.treeActiveControl("frmShz6ShuFuhyo5")
                    ElseIf Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                        Me.treeActiveControl("frmShz6ShuFuhyo52")
                    End If

                    Call ShzUICommon.SetPanelScrollPosition(Me.CurrentPage)

                    ' On 5-(2), focus goes to the first amount box of the block found by the
                    ' check, for example txtFhyo5_2Kingaku1A. On schedule 5 it goes to the first
                    ' enabled tab stop on the page.
                    If TypeOf (Me.CurrentPage) Is frmShz6ShuFuhyo52 Then
                        UIUtil.FindControl(Me.CurrentPage, String.Format("txtFhyo5_2Kingaku1{0}", Me.m_TargetZeiristu52)).Focus()
                    Else
                        Me.GetFirstControl(Me.CurrentPage).Focus()
                    End If
                    e.Cancel = True
                    Return
                End If
            End If

            ' Recalculation runs before the save so that the stored data set holds current
            ' results. An exception in either step cancels the close through the Catch block.
            Me.ExecAutoCalcAll()

            Call (New Shz6ShuKaniInputBusinessLogicGW).SetData(Me.UserContext, Me.m_CommonDS)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' The lock is released only when the close goes ahead and the lock is held. An
            ' exception during the save cancels the close, so the lock is kept.
            If (Not e.Cancel AndAlso Not Me.IsRegistExclusionError) Then
                '排他制御解除
                ReleaseExclusion()
            End If

            ' The block is cleared on every pass, including cancelled ones, so a block found in
            ' one close attempt cannot steer focus in the next.
            Me.m_TargetZeiristu52 = String.Empty

        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when a suspect pattern is found and the user answers Yes to the message.
    ''' The pattern is amounts 1 to 3 all zero while a later row, from 6 to 19, is non-zero.
    ''' </summary>
    Private Function CheckShohizeigakuInput() As Boolean
        Dim ret As Boolean = False

        Dim value As Decimal = Decimal.Zero
        Dim checkPage As String = String.Empty
        Dim blockName As String = String.Empty

        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            With Me.m_CommonDS.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0)
                If (.Fhyo5Kingaku1 = Decimal.Zero AndAlso .Fhyo5Kingaku2 = Decimal.Zero AndAlso .Fhyo5Kingaku3 = Decimal.Zero) Then
                    ' Rows 6 to 12 are read from the Fhyo5KazeiUriage columns and rows 13 to 19
                    ' from the Fhyo5Shouhizei columns. The first non-zero row ends the scan; for
                    ' example, Fhyo5KazeiUriage6 = 0 and Fhyo5KazeiUriage7 = 1000 stops at row 7.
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
                ' Blocks are checked in the order A, B, C, and the first block that qualifies
                ' wins. For example, if Fhyo5_2Kingaku1B, 2B and 3B are zero and Fhyo5_2Kingaku8B
                ' is 500, blockName becomes the full-width B and m_TargetZeiristu52 becomes "B".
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

        ' checkPage and blockName are passed as the Fuhyo and Kbn values of the message, and
        ' blockName stays empty for schedule 5. Any answer other than Yes returns False, which
        ' lets the close continue.
        If UIUtil.ShowMessage(Me.UserContext, "Shz_Con_Fuhyo5_4RanZeroErr", "Fuhyo", checkPage, "Kbn", blockName, "", "") = Windows.Forms.DialogResult.Yes Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Walks the page's tab order forward from targetControl with GetNextControl. It recurses past
    ''' controls that are disabled or are not tab stops and returns the first control that is both
    ''' enabled and a tab stop. Closing passes the page itself, so the walk starts from the page's
    ''' first control in tab order.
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
