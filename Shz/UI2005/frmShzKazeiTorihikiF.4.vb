' Copies the values on this input form into a ShzFudosanKazeiData.T_ShzFudosanKazeiRow that the
' caller has already copied, so the row can be saved. Totals and C columns go through
' ShzNullReplace.NDec. The A and B columns of the itemised lines are set to DBNull when their box
' is empty and converted to Decimal otherwise. The row is changed in place and handed back.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzKazeiTorihikiF
    Inherits frmShzTreePageBase

#Region " コピーされた行データに値を設定 "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' コピーされた行データに値を設定
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Function SetFudosanKazeiRowData(ByVal shzFudosanKazeiRow As ShzFudosanKazeiData.T_ShzFudosanKazeiRow) As ShzFudosanKazeiData.T_ShzFudosanKazeiRow
        ' Any failure is passed on to the caller, such as a CDec conversion error or an exception
        ' from NDec. By then the row may already hold some of the new values.
        Try
            ' The row passed in is changed in place, so the caller's own reference sees every
            ' assignment below, not just the returned value.
            With shzFudosanKazeiRow
                ' The C columns and the totals (4A–4C, 14A–14C, 15A) are always set through NDec
                ' with False, and never through a Set…Null call. How an empty box ends up in these
                ' columns therefore depends on NDec, not on this method.
                .FudosanKazei1C = ShzNullReplace.NDec(txtTintairyoC.Value, False)
                .FudosanKazei2C = ShzNullReplace.NDec(txtKosinryoC.Value, False)
                .FudosanKazeiName3 = txtKamokuName1.Text
                .FudosanKazei3C = ShzNullReplace.NDec(txtKamoku1C.Value, False)
                .FudosanKazei4A = ShzNullReplace.NDec(txtShunyuTotalA.Value, False)
                .FudosanKazei4B = ShzNullReplace.NDec(txtShunyuTotalB.Value, False)
                .FudosanKazei4C = ShzNullReplace.NDec(txtShunyuTotalC.Value, False)
                .FudosanKazei5C = ShzNullReplace.NDec(txtSozeikokaC.Value, False)
                .FudosanKazei6B = ShzNullReplace.NDec(txtSongaiHokenryoB.Value, False)
                .FudosanKazei7C = ShzNullReplace.NDec(txtShuzenhiC.Value, False)
                .FudosanKazei8B = ShzNullReplace.NDec(txtGenkasyokyakuhiB.Value, False)
                .FudosanKazei9B = ShzNullReplace.NDec(txtKariirekinRisiB.Value, False)
                .FudosanKazei10C = ShzNullReplace.NDec(txtTidaiYatinC.Value, False)
                .FudosanKazei11C = ShzNullReplace.NDec(txtKyuryoTinginC.Value, False)
                .FudosanKazeiName12 = txtKamokuName2.Text
                .FudosanKazei12C = ShzNullReplace.NDec(txtKamoku2C.Value, False)
                .FudosanKazei13C = ShzNullReplace.NDec(txtSonotakeihiC.Value, False)
                .FudosanKazei14A = ShzNullReplace.NDec(txtHitsuyoKeihiTotalA.Value, False)
                .FudosanKazei14B = ShzNullReplace.NDec(txtHitsuyoKeihiTotalB.Value, False)
                .FudosanKazei14C = ShzNullReplace.NDec(txtHitsuyoKeihiTotalC.Value, False)
                .FudosanKazei15A = ShzNullReplace.NDec(txtSasihikiKingaku2A.Value, False)
                ' Stamps the row with the signed-in user's ID from m_UserContext, so the copied
                ' row records who last changed it.
                .LastUpdateUserID = m_UserContext.User.UserID

                ' For the A and B columns of the itemised lines, a box whose Value is Nothing
                ' clears the column with the typed row's Set…Null method, so a blank entry stays
                ' distinct from zero. Otherwise CDec converts the value, so a box holding 120000
                ' gives FudosanKazei1A = 120000D. Columns 7B, 15B and 15C are not set anywhere in
                ' this method, so they keep whatever the copied row already held. Columns 6B, 8B
                ' and 9B were set through NDec above.
                If IsNothing(txtTintairyoA.Value) Then
                    .SetFudosanKazei1ANull()
                Else
                    ' CDec throws if the box holds something that cannot convert to Decimal. The
                    ' exception leaves the method through the Catch block.
                    .FudosanKazei1A = CDec(txtTintairyoA.Value)
                End If
                If IsNothing(txtTintairyoB.Value) Then
                    .SetFudosanKazei1BNull()
                Else
                    .FudosanKazei1B = CDec(txtTintairyoB.Value)
                End If
                If IsNothing(txtKosinryoA.Value) Then
                    .SetFudosanKazei2ANull()
                Else
                    .FudosanKazei2A = CDec(txtKosinryoA.Value)
                End If
                If IsNothing(txtKosinryoB.Value) Then
                    .SetFudosanKazei2BNull()
                Else
                    .FudosanKazei2B = CDec(txtKosinryoB.Value)
                End If
                If IsNothing(txtKamoku1A.Value) Then
                    .SetFudosanKazei3ANull()
                Else
                    .FudosanKazei3A = CDec(txtKamoku1A.Value)
                End If
                If IsNothing(txtKamoku1B.Value) Then
                    .SetFudosanKazei3BNull()
                Else
                    .FudosanKazei3B = CDec(txtKamoku1B.Value)
                End If
                If IsNothing(txtSozeikokaA.Value) Then
                    .SetFudosanKazei5ANull()
                Else
                    .FudosanKazei5A = CDec(txtSozeikokaA.Value)
                End If
                If IsNothing(txtSozeikokaB.Value) Then
                    .SetFudosanKazei5BNull()
                Else
                    .FudosanKazei5B = CDec(txtSozeikokaB.Value)
                End If
                If IsNothing(txtSongaiHokenryoA.Value) Then
                    .SetFudosanKazei6ANull()
                Else
                    .FudosanKazei6A = CDec(txtSongaiHokenryoA.Value)
                End If
                If IsNothing(txtShuzenhiA.Value) Then
                    .SetFudosanKazei7ANull()
                Else
                    .FudosanKazei7A = CDec(txtShuzenhiA.Value)
                End If
                If IsNothing(txtGenkasyokyakuhiA.Value) Then
                    .SetFudosanKazei8ANull()
                Else
                    .FudosanKazei8A = CDec(txtGenkasyokyakuhiA.Value)
                End If
                If IsNothing(txtKariirekinRisiA.Value) Then
                    .SetFudosanKazei9ANull()
                Else
                    .FudosanKazei9A = CDec(txtKariirekinRisiA.Value)
                End If
                If IsNothing(txtTidaiYatinA.Value) Then
                    .SetFudosanKazei10ANull()
                Else
                    .FudosanKazei10A = CDec(txtTidaiYatinA.Value)
                End If
                If IsNothing(txtTidaiYatinB.Value) Then
                    .SetFudosanKazei10BNull()
                Else
                    .FudosanKazei10B = CDec(txtTidaiYatinB.Value)
                End If
                If IsNothing(txtKyuryoTinginA.Value) Then
                    .SetFudosanKazei11ANull()
                Else
                    .FudosanKazei11A = CDec(txtKyuryoTinginA.Value)
                End If
                If IsNothing(txtKyuryoTinginB.Value) Then
                    .SetFudosanKazei11BNull()
                Else
                    .FudosanKazei11B = CDec(txtKyuryoTinginB.Value)
                End If
                If IsNothing(txtKamoku2A.Value) Then
                    .SetFudosanKazei12ANull()
                Else
                    .FudosanKazei12A = CDec(txtKamoku2A.Value)
                End If
                If IsNothing(txtKamoku2B.Value) Then
                    .SetFudosanKazei12BNull()
                Else
                    .FudosanKazei12B = CDec(txtKamoku2B.Value)
                End If
                If IsNothing(txtSonotakeihiA.Value) Then
                    .SetFudosanKazei13ANull()
                Else
                    .FudosanKazei13A = CDec(txtSonotakeihiA.Value)
                End If
                If IsNothing(txtSonotakeihiB.Value) Then
                    .SetFudosanKazei13BNull()
                Else
                    .FudosanKazei13B = CDec(txtSonotakeihiB.Value)
                End If
            End With

            ' Returns the same instance that was passed in, now filled from the form.
            Return shzFudosanKazeiRow
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "行追加ボタン押下時処理呼出"

    Private Sub JalnorexLine161_Click(ByVal sender As Object, ByVal e As EventArgs) Handles JalnorexLine161.Click

    End Sub

#End Region

End Class
