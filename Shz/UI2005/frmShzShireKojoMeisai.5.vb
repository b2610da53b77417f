' Copies what the user entered on the form into typed dataset rows for the purchase deduction
' detail record and for the asset status records, and stamps each row with the current user's ID.
' SetShireKojoMeisaiData fills one T_ShzShiireKojoRow from a fixed set of controls.
' SetShisanJokyoData fills one T_ShzShisanJokyoRow from one of four control groups, chosen by Row,
' and sets the office ID, internal ID and serial number. Both functions change the row they are
' given and return that same row. Neither adds the row to a table or saves it, so the caller must
' do that afterwards.
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzShireKojoMeisai
    Inherits frmShzTreePageBase

#Region "デザイナで使用される変数"
#End Region

#Region " ユーザーメソッド "

    ''' <summary>
    ''' 仕入控除データセット
    ''' </summary>
    ''' <param name="ShzShireKojoMeisaiRow">データセットの行</param>
    ''' <remarks></remarks>
    Private Function SetShireKojoMeisaiData(ByVal ShzShireKojoMeisaiRow As Jalnorex.Ixvorio.Shz.Data2005.ShzShiireKojoData.T_ShzShiireKojoRow) As Jalnorex.Ixvorio.Shz.Data2005.ShzShiireKojoData.T_ShzShiireKojoRow
        ' Columns are assigned one by one. If a conversion fails partway, such as CDec on a value
        ' it cannot convert, the columns already written stay changed on the caller's row when the
        ' exception propagates.
        Try
            With ShzShireKojoMeisaiRow

                If IsNothing(txtShiireKojo3I.Value) Then
                    .SetShiireKojo3IranNull()
                Else
                    .ShiireKojo3Iran = CDec(txtShiireKojo3I.Value)
                End If

                If IsNothing(txtShiireKojo3Ro.Value) Then
                    .SetShiireKojo3RoranNull()
                Else
                    .ShiireKojo3Roran = CDec(txtShiireKojo3Ro.Value)
                End If

                If IsNothing(txtShiireKojo6I.Value) Then
                    .SetShiireKojo6IranNull()
                Else
                    .ShiireKojo6Iran = CDec(txtShiireKojo6I.Value)
                End If

                If IsNothing(txtShiireKojo6Ro.Value) Then
                    .SetShiireKojo6RoranNull()
                Else
                    .ShiireKojo6Roran = CDec(txtShiireKojo6Ro.Value)
                End If

                If IsNothing(txtShiireKojo8I.Value) Then
                    .SetShiireKojo8IranNull()
                Else
                    .ShiireKojo8Iran = CDec(txtShiireKojo8I.Value)
                End If

                If IsNothing(txtShiireKojo8Ro.Value) Then
                    .SetShiireKojo8RoranNull()
                Else
                    .ShiireKojo8Roran = CDec(txtShiireKojo8Ro.Value)
                End If

                If IsNothing(txtShiireKojo9I.Value) Then
                    .SetShiireKojo9IranNull()
                Else
                    .ShiireKojo9Iran = CDec(txtShiireKojo9I.Value)
                End If

                If IsNothing(txtShiireKojo9Ro.Value) Then
                    .SetShiireKojo9RoranNull()
                Else
                    .ShiireKojo9Roran = CDec(txtShiireKojo9Ro.Value)
                End If

                If IsNothing(txtShiireKojo10I.Value) Then
                    .SetShiireKojo10IranNull()
                Else
                    .ShiireKojo10Iran = CDec(txtShiireKojo10I.Value)
                End If

                If IsNothing(txtShiireKojo10Ro.Value) Then
                    .SetShiireKojo10RoranNull()
                Else
                    .ShiireKojo10Roran = CDec(txtShiireKojo10Ro.Value)
                End If

                If IsNothing(txtShiireKojo13Kazeishiire.Value) Then
                    .SetShiireKojo13KazeishiireNull()
                Else
                    .ShiireKojo13Kazeishiire = CDec(txtShiireKojo13Kazeishiire.Value)
                End If

                ' The remaining amounts go through ShzNullReplace.NDec with False. None of these
                ' columns is explicitly set null here; each one gets whatever NDec returns for the
                ' control's value.
                .ShiireKojo1Iran = ShzNullReplace.NDec(txtShiireKojo1I.Value, False)
                .ShiireKojo1IranKbn = txtShiireKojo1I.IsOverWrite
                .ShiireKojo1Roran = ShzNullReplace.NDec(txtShiireKojo1Ro.Value, False)
                .ShiireKojo1RoranKbn = txtShiireKojo1Ro.IsOverWrite
                .ShiireKojo1Kazeishiire = ShzNullReplace.NDec(txtShiireKojo1Kazeishiire.Value, False)

                .ShiireKojo2Iran = ShzNullReplace.NDec(txtShiireKojo2I.Value, False)
                .ShiireKojo2IranKbn = txtShiireKojo2I.IsOverWrite
                .ShiireKojo2Roran = ShzNullReplace.NDec(txtShiireKojo2Ro.Value, False)
                .ShiireKojo2RoranKbn = txtShiireKojo2Ro.IsOverWrite
                .ShiireKojo2Kazeishiire = ShzNullReplace.NDec(txtShiireKojo2Kazeishiire.Value, False)

                .ShiireKojo3Kazeishiire = ShzNullReplace.NDec(txtShiireKojo3Kazeishiire.Value, False)

                .ShiireKojo4Iran = ShzNullReplace.NDec(txtShiireKojo4I.Value, False)
                .ShiireKojo4Roran = ShzNullReplace.NDec(txtShiireKojo4Ro.Value, False)
                .ShiireKojo4Kazeishiire = ShzNullReplace.NDec(txtShiireKojo4Kazeishiire.Value, False)

                .ShiireKojo5Iran = ShzNullReplace.NDec(txtShiireKojo5I.Value, False)
                .ShiireKojo5IranKbn = txtShiireKojo5I.IsOverWrite
                .ShiireKojo5Roran = ShzNullReplace.NDec(txtShiireKojo5Ro.Value, False)
                .ShiireKojo5RoranKbn = txtShiireKojo5Ro.IsOverWrite
                .ShiireKojo5Kazeishiire = ShzNullReplace.NDec(txtShiireKojo5Kazeishiire.Value, False)

                .ShiireKojo6Kazeishiire = ShzNullReplace.NDec(txtShiireKojo6Kazeishiire.Value, False)

                .ShiireKojo7Iran = ShzNullReplace.NDec(txtShiireKojo7I.Value, False)
                .ShiireKojo7Roran = ShzNullReplace.NDec(txtShiireKojo7Ro.Value, False)
                .ShiireKojo7Kazeishiire = ShzNullReplace.NDec(txtShiireKojo7Kazeishiire.Value, False)

                ' Free-text fields are copied exactly as typed, empty text included.
                .ShiireKojoShotokuName = txtShotoku.Text

                .ShiireKojo8Kazeishiire = ShzNullReplace.NDec(txtShiireKojo8Kazeishiire.Value, False)

                .ShiireKojo9Kazeishiire = ShzNullReplace.NDec(txtShiireKojo9Kazeishiire.Value, False)

                .ShiireKojo10Kazeishiire = ShzNullReplace.NDec(txtShiireKojo10Kazeishiire.Value, False)

                .ShiireKojo11Iran = ShzNullReplace.NDec(txtShiireKojo11I.Value, False)
                .ShiireKojo11Roran = ShzNullReplace.NDec(txtShiireKojo11Ro.Value, False)
                .ShiireKojo11Kazeishiire = ShzNullReplace.NDec(txtShiireKojo11Kazeishiire.Value, False)

                .ShiireKojo12Kazeishiire = ShzNullReplace.NDec(txtShiireKojo12Kazeishiire.Value, False)

                ' The three checkbox states are stored as boolean flag columns.
                .KoteiShisanKbn = chkKoteiSisan.Checked

                .ShiireKinKbn = chkSiireKingaku.Checked

                .OtherKbn = chkSonota.Checked

                ' This text is saved no matter whether chkSonota is checked; the two columns are
                ' written independently.
                .Other = txtSonota.Text

                .TokushuJijo = txtTokushuJijo.Text

                '　LastUpdateUserID
                .LastUpdateUserID = m_UserContext.User.UserID

            End With

            ' This is the same instance that was passed in, so the caller's own reference already
            ' carries every change made above.
            Return ShzShireKojoMeisaiRow

        Catch ex As Exception
            ' The exception goes back to the caller, which decides how to report it. The row may
            ' already be partly updated at this point.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 資産状況データセット
    ''' </summary>
    ''' <param name="ShzShisanJokyoDS">データセット</param>
    ''' <remarks></remarks>
    Private Function SetShisanJokyoData(ByVal ShzShisanJokyoDS As Jalnorex.Ixvorio.Shz.Data2005.ShzShisanJokyoData, _
                            ByVal ShzShisanJokyoRow As Jalnorex.Ixvorio.Shz.Data2005.ShzShisanJokyoData.T_ShzShisanJokyoRow, _
                            ByVal RenbanCount As Integer, ByVal Row As Integer) As Jalnorex.Ixvorio.Shz.Data2005.ShzShisanJokyoData.T_ShzShisanJokyoRow
        ' As in SetShireKojoMeisaiData, an exception thrown partway leaves the columns written
        ' before it in place on the caller's row.
        Try


            ' The office ID and internal ID come from the current user context, and the caller
            ' supplies RenbanCount as the row's serial number. These keys and LastUpdateUserID are
            ' set for every Row value.
            With ShzShisanJokyoRow

                '　JimushoID
                .JimushoID = m_UserContext.JimushoID

                '　NaibuID
                .NaibuID = m_UserContext.Komonsaki.NaibuID

                '　Renban
                .Renban = RenbanCount

                ' Row chooses which numbered group of screen controls supplies the data. For
                ' example, Row = 3 reads txtSisanShurui3, txtShutokuNengappi3, txtShutokuKakaku3
                ' and the third trading-partner name and address. Any value other than 1 to 4
                ' matches no branch, so the asset type, date, price and trading-partner columns
                ' keep whatever the row already held.
                If Row = 1 Then
                    .ShisanShurui = txtSisanShurui1.Text

                    ' A date equal to Date.MinValue counts as no date and is stored as DBNull. It
                    ' is written through the Item indexer by column name instead of through a
                    ' typed property.
                    If txtShutokuNengappi1.Value = Date.MinValue Then
                        .Item("ShutokuDate") = DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi1.Value
                    End If

                    ' An empty price control puts DB null in the column instead of zero; an
                    ' entered price is converted with CDec.
                    If IsNothing(txtShutokuKakaku1.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = CDec(txtShutokuKakaku1.Value)
                    End If
                    ' The trading-partner name and address are copied as typed, empty text
                    ' included.
                    .TorihikisakiName = txtTorihikisakiSimei1.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress1.Text
                ElseIf Row = 2 Then
                    .ShisanShurui = txtSisanShurui2.Text

                    ' Same date rule as the first group: Date.MinValue becomes DBNull.
                    If txtShutokuNengappi2.Value = Date.MinValue Then
                        .Item("ShutokuDate") = DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi2.Value
                    End If

                    If IsNothing(txtShutokuKakaku2.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = CDec(txtShutokuKakaku2.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiSimei2.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress2.Text
                ElseIf Row = 3 Then
                    .ShisanShurui = txtSisanShurui3.Text

                    ' Same date rule as the first group: Date.MinValue becomes DBNull.
                    If txtShutokuNengappi3.Value = Date.MinValue Then
                        .Item("ShutokuDate") = DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi3.Value
                    End If

                    If IsNothing(txtShutokuKakaku3.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = CDec(txtShutokuKakaku3.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiSimei3.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress3.Text
                ElseIf Row = 4 Then
                    .ShisanShurui = txtSisanShurui4.Text

                    ' Same date rule as the first group: Date.MinValue becomes DBNull.
                    If txtShutokuNengappi4.Value = Date.MinValue Then
                        .Item("ShutokuDate") = DBNull.Value
                    Else
                        .Item("ShutokuDate") = txtShutokuNengappi4.Value
                    End If

                    If IsNothing(txtShutokuKakaku4.Value) Then
                        .SetShutokuKakakuNull()
                    Else
                        .ShutokuKakaku = CDec(txtShutokuKakaku4.Value)
                    End If
                    .TorihikisakiName = txtTorihikisakiSimei4.Text
                    .TorihikisakiAddress = txtTorihikisakiAddress4.Text
                End If


                '　LastUpdateUserID
                .LastUpdateUserID = m_UserContext.User.UserID

            End With

            ' The returned row is the caller's own instance. The caller still has to add it to the
            ' dataset's table if it is a new row.
            Return ShzShisanJokyoRow

        Catch ex As Exception
            ' The exception goes back to the caller, and the row may already hold the keys and
            ' some of the data.
            Throw ex
        End Try

    End Function

#End Region

End Class
