' Copies what the user entered on this form into typed dataset rows so that they can be saved. One
' function fills a single deduction row from a fixed set of controls. The other fills one row of a
' numbered list, using the row number passed in to pick which of ten sets of controls to read.
' Both write into the row the caller passes, stamp LastUpdateUserID from m_UserContext, and return
' that same row. Blank numeric entries become database nulls through the row's SetXxxNull methods,
' and an empty date (Date.MinValue) becomes DBNull; each call touches only its own row, so the
' calls need no particular order.
Partial Public Class frmShzShireKojoMeisaiHojin
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase


#Region "Set一覧データRow"
    Private Function SetShiireKojoHojinRowData(ByVal shzShiireKojoHojinRow As Data2005.ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow) As Data2005.ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow
        Try
            With shzShiireKojoHojinRow
                ' Each paired amount follows one rule: if the control's Value is Nothing, the
                ' column is set to null through its SetXxxNull method; otherwise the value is
                ' passed through NDec and stored. For example, a blank txtShiireKojo1I leaves
                ' ShiireKojo1Iran null instead of holding a number.
                If IsNothing(txtShiireKojo1I.Value) Then
                    .SetShiireKojo1IranNull()
                Else
                    .ShiireKojo1Iran = Framework.Library.NullReplace.NDec(txtShiireKojo1I.Value)
                End If
                If IsNothing(txtShiireKojo1Ro.Value) Then
                    .SetShiireKojo1RoranNull()
                Else
                    .ShiireKojo1Roran = Framework.Library.NullReplace.NDec(txtShiireKojo1Ro.Value)
                End If
                If IsNothing(txtShiireKojo2I.Value) Then
                    .SetShiireKojo2IranNull()
                Else
                    .ShiireKojo2Iran = Framework.Library.NullReplace.NDec(txtShiireKojo2I.Value)
                End If
                If IsNothing(txtShiireKojo2Ro.Value) Then
                    .SetShiireKojo2RoranNull()
                Else
                    .ShiireKojo2Roran = Framework.Library.NullReplace.NDec(txtShiireKojo2Ro.Value)
                End If
                If IsNothing(txtShiireKojo3I.Value) Then
                    .SetShiireKojo3IranNull()
                Else
                    .ShiireKojo3Iran = Framework.Library.NullReplace.NDec(txtShiireKojo3I.Value)
                End If
                If IsNothing(txtShiireKojo3Ro.Value) Then
                    .SetShiireKojo3RoranNull()
                Else
                    .ShiireKojo3Roran = Framework.Library.NullReplace.NDec(txtShiireKojo3Ro.Value)
                End If
                If IsNothing(txtShiireKojo4I.Value) Then
                    .SetShiireKojo4IranNull()
                Else
                    .ShiireKojo4Iran = Framework.Library.NullReplace.NDec(txtShiireKojo4I.Value)
                End If
                If IsNothing(txtShiireKojo4Ro.Value) Then
                    .SetShiireKojo4RoranNull()
                Else
                    .ShiireKojo4Roran = Framework.Library.NullReplace.NDec(txtShiireKojo4Ro.Value)
                End If
                If IsNothing(txtShiireKojo6I.Value) Then
                    .SetShiireKojo6IranNull()
                Else
                    .ShiireKojo6Iran = Framework.Library.NullReplace.NDec(txtShiireKojo6I.Value)
                End If
                If IsNothing(txtShiireKojo6Ro.Value) Then
                    .SetShiireKojo6RoranNull()
                Else
                    .ShiireKojo6Roran = Framework.Library.NullReplace.NDec(txtShiireKojo6Ro.Value)
                End If
                If IsNothing(txtShiireKojo7I.Value) Then
                    .SetShiireKojo7IranNull()
                Else
                    .ShiireKojo7Iran = Framework.Library.NullReplace.NDec(txtShiireKojo7I.Value)
                End If
                If IsNothing(txtShiireKojo7Ro.Value) Then
                    .SetShiireKojo7RoranNull()
                Else
                    .ShiireKojo7Roran = Framework.Library.NullReplace.NDec(txtShiireKojo7Ro.Value)
                End If
                ' Item 9's deduction-target amount uses the same null rule as the pairs above,
                ' unlike items 1 to 8 below.
                If IsNothing(txtShiireKojo9TorihikiKingaku.Value) Then
                    .SetShiireKojo9KojotaishoNull()
                Else
                    .ShiireKojo9Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo9TorihikiKingaku.Value)
                End If
                ' Items 1 to 8 are written without any Nothing check, so whatever NDec returns for
                ' an empty control is stored instead of a null. These eight columns therefore
                ' always receive a value from this method.
                .ShiireKojo1Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo1TorihikiKingaku.Value)
                .ShiireKojo2Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo2TorihikiKingaku.Value)
                .ShiireKojo3Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo3TorihikiKingaku.Value)
                .ShiireKojo4Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo4TorihikiKingaku.Value)
                .ShiireKojo5Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo5TorihikiKingaku.Value)
                .ShiireKojo6Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo6TorihikiKingaku.Value)
                .ShiireKojo7Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo7TorihikiKingaku.Value)
                .ShiireKojo8Kojotaisho = Framework.Library.NullReplace.NDec(txtShiireKojo8TorihikiKingaku.Value)

                ' The three flags store the checkbox states directly as booleans, and
                ' txtSonota.Text is copied as typed, with no trimming or empty check.
                .SetsubiKbn = chkSetsubitoshi.Checked
                .YushutsuKbn = chkMenzeiTorihiki.Checked
                .OtherKbn = chkSonota.Checked
                .Other = txtSonota.Text
                ' Stamps the row with the current user, so each save records who last changed it.
                .LastUpdateUserID = m_UserContext.User.UserID
            End With
            Return shzShiireKojoHojinRow
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region


#Region "主な仕入先"
    ''' <summary>
    '''  T_ShzMainKazeiShiireテーブルデータセットします。
    ''' </summary>
    Private Function SetMainKazeiShiireRowData(ByVal shzMainKazeiShiireRow As Data2005.ShzMainKazeiShiireData.T_ShzMainKazeiShiireRow, ByVal renban As Integer) As Data2005.ShzMainKazeiShiireData.T_ShzMainKazeiShiireRow
        Try
            ' The row passed in is filled in place and returned; renban decides both the stored
            ' key value and which numbered set of controls supplies the data.
            With shzMainKazeiShiireRow

                ' Key columns come from the session context and the renban argument. They are set
                ' before the branch, so they are written even when renban matches no control set.
                .JimushoID = m_UserContext.JimushoID
                .NaibuID = m_UserContext.Komonsaki.NaibuID
                .Renban = renban

                ' renban picks one of ten branches that differ only in the control suffix. For
                ' example, renban = 3 reads txtShisanShurui3, txtShutokuNengappi3,
                ' txtTorihikiKingaku3, txtTorihikisakiShimei3 and txtTorihikisakiAddress3. A value
                ' outside 1 to 10 runs no branch, so only the key columns and LastUpdateUserID
                ' change.
                If renban = 1 Then
                    .ShisanShurui = txtShisanShurui1.Text
                    ' Date.MinValue marks an empty date entry, and it is written as DBNull through
                    ' the untyped Item indexer because the typed date property cannot hold a null.
                    ' The non-empty case also goes through Item, so both paths store into the same
                    ' column.
                    If txtShutokuNengappi1.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi1.Value
                    End If
                    ' A blank amount makes ShutokuKakaku null; any other value is passed through
                    ' NDec before storing.
                    If IsNothing(txtTorihikiKingaku1.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku1.Value)
                    End If
                    ' The name and address are copied from the text boxes as entered, with no
                    ' trimming or empty check.
                    .TorihikisakiName = txtTorihikisakiShimei1.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress1.Text

                ElseIf renban = 2 Then
                    .ShisanShurui = txtShisanShurui2.Text
                    If txtShutokuNengappi2.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi2.Value
                    End If
                    If IsNothing(txtTorihikiKingaku2.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku2.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei2.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress2.Text

                ElseIf renban = 3 Then
                    .ShisanShurui = txtShisanShurui3.Text
                    If txtShutokuNengappi3.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi3.Value
                    End If
                    If IsNothing(txtTorihikiKingaku3.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku3.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei3.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress3.Text

                ElseIf renban = 4 Then
                    .ShisanShurui = txtShisanShurui4.Text
                    If txtShutokuNengappi4.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi4.Value
                    End If
                    If IsNothing(txtTorihikiKingaku4.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku4.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei4.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress4.Text

                ElseIf renban = 5 Then
                    .ShisanShurui = txtShisanShurui5.Text
                    If txtShutokuNengappi5.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi5.Value
                    End If
                    If IsNothing(txtTorihikiKingaku5.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku5.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei5.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress5.Text

                ElseIf renban = 6 Then
                    .ShisanShurui = txtShisanShurui6.Text
                    If txtShutokuNengappi6.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi6.Value
                    End If
                    If IsNothing(txtTorihikiKingaku6.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku6.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei6.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress6.Text

                ElseIf renban = 7 Then
                    .ShisanShurui = txtShisanShurui7.Text
                    If txtShutokuNengappi7.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi7.Value
                    End If
                    If IsNothing(txtTorihikiKingaku7.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku7.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei7.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress7.Text

                ElseIf renban = 8 Then
                    .ShisanShurui = txtShisanShurui8.Text
                    If txtShutokuNengappi8.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi8.Value
                    End If
                    If IsNothing(txtTorihikiKingaku8.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku8.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei8.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress8.Text

                ElseIf renban = 9 Then
                    .ShisanShurui = txtShisanShurui9.Text
                    If txtShutokuNengappi9.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi9.Value
                    End If
                    If IsNothing(txtTorihikiKingaku9.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku9.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei9.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress9.Text

                ElseIf renban = 10 Then
                    .ShisanShurui = txtShisanShurui10.Text
                    If txtShutokuNengappi10.Value = Date.MinValue Then
                        .Item("ShutokuDate") = System.DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi10.Value
                    End If
                    If IsNothing(txtTorihikiKingaku10.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = Framework.Library.NullReplace.NDec(txtTorihikiKingaku10.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiShimei10.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress10.Text

                End If

                ' Set after the branch, so the user stamp is applied for any renban, including
                ' values with no matching controls.
                .LastUpdateUserID = m_UserContext.User.UserID
            End With
            ' Returns the same instance that was passed in, now updated.
            Return shzMainKazeiShiireRow
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

End Class
