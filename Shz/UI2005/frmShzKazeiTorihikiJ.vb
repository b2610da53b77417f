' Copies the values the user typed into the controls on the business-income taxable-transaction
' page into a T_ShzJigyoKazeiRow, and returns that same row to the caller. Most amount columns are
' filled in one of two ways, and each column keeps to one way. Some go through ShzNullReplace.NDec
' with False. The others are checked for Nothing: an empty box marks the column null, and any
' other value is stored after CDec. The six free-named expense lines also copy their label text.
' The row is then stamped with the current user's ID. Only this one method of the partial form
' class is present here.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzJigyoKazeiData
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase


#Region "データセット設定"

    ''' <summary>
    ''' ＵＩコントロールから事業所得用データセットへの格納
    ''' </summary>
    Private Function SetJigyoKazeiRowData(ByVal shzJigyoKazeiRow As T_ShzJigyoKazeiRow) As T_ShzJigyoKazeiRow
        ' Every assignment below writes straight into the caller's row as it runs. If a conversion
        ' fails halfway, the columns already set stay changed, because nothing is rolled back
        ' before the exception leaves the method.
        Try
            With shzJigyoKazeiRow
                ' These columns are filled through ShzNullReplace.NDec with False, so what a blank
                ' box turns into depends on that helper and not on this method. This group holds
                ' every C column apart from the total in 32C. It also holds 4A, 6A, 7A, 15B, 18B,
                ' 22B and 24B, and those same columns are never null-checked further down. If you
                ' add a column, give it the same pattern its neighbours on the same line of the
                ' form use.
                .JigyoKazei1C = ShzNullReplace.NDec(txtUriageKingakuC.Value, False)
                .JigyoKazei3C = ShzNullReplace.NDec(txtSiireKingakuC.Value, False)
                .JigyoKazei4A = ShzNullReplace.NDec(txtUriageGenkaShoKeiA.Value, False)
                .JigyoKazei6A = ShzNullReplace.NDec(txtSasihikiGenkaA.Value, False)
                .JigyoKazei7A = ShzNullReplace.NDec(txtSasihikiKingaku1A.Value, False)
                .JigyoKazei8C = ShzNullReplace.NDec(txtSozeikokaC.Value, False)
                .JigyoKazei9C = ShzNullReplace.NDec(txtNidukuriUntinC.Value, False)
                .JigyoKazei10C = ShzNullReplace.NDec(txtSuidoKonetsuhiC.Value, False)
                .JigyoKazei11C = ShzNullReplace.NDec(txtRyohiKotsuhiC.Value, False)
                .JigyoKazei12C = ShzNullReplace.NDec(txtTsusinhiC.Value, False)
                .JigyoKazei13C = ShzNullReplace.NDec(txtKokokuSendenhiC.Value, False)
                .JigyoKazei14C = ShzNullReplace.NDec(txtSettaiKosaihiC.Value, False)
                .JigyoKazei15B = ShzNullReplace.NDec(txtSongaiHokenryoB.Value, False)
                .JigyoKazei16C = ShzNullReplace.NDec(txtShuzenhiC.Value, False)
                .JigyoKazei17C = ShzNullReplace.NDec(txtSyomohinhiC.Value, False)
                .JigyoKazei18B = ShzNullReplace.NDec(txtGenkasyokyakuhiB.Value, False)
                .JigyoKazei19C = ShzNullReplace.NDec(txtFukuriKoseihiC.Value, False)
                .JigyoKazei20C = ShzNullReplace.NDec(txtKyuryoTinginC.Value, False)
                .JigyoKazei21C = ShzNullReplace.NDec(txtGaityuKotinC.Value, False)
                .JigyoKazei22B = ShzNullReplace.NDec(txtRisiWaribikiryoB.Value, False)
                .JigyoKazei23C = ShzNullReplace.NDec(txtTidaiYatinC.Value, False)
                .JigyoKazei24B = ShzNullReplace.NDec(txtKasidaorekinB.Value, False)
                ' Each of the six user-named expense lines is stored as a pair of columns: the
                ' name typed in txtKamokuNameN goes into JigyoKazeiNameN+24, and its C amount goes
                ' beside it. The name is copied from Text as it stands, with no null replacement.
                .JigyoKazeiName25 = txtKamokuName1.Text
                .JigyoKazei25C = ShzNullReplace.NDec(txtKamoku1C.Value, False)
                .JigyoKazeiName26 = txtKamokuName2.Text
                .JigyoKazei26C = ShzNullReplace.NDec(txtKamoku2C.Value, False)
                .JigyoKazeiName27 = txtKamokuName3.Text
                .JigyoKazei27C = ShzNullReplace.NDec(txtKamoku3C.Value, False)
                .JigyoKazeiName28 = txtKamokuName4.Text
                .JigyoKazei28C = ShzNullReplace.NDec(txtKamoku4C.Value, False)
                .JigyoKazeiName29 = txtKamokuName5.Text
                .JigyoKazei29C = ShzNullReplace.NDec(txtKamoku5C.Value, False)
                .JigyoKazeiName30 = txtKamokuName6.Text
                .JigyoKazei30C = ShzNullReplace.NDec(txtKamoku6C.Value, False)
                ' Miscellaneous expenses (31) follow the same pattern. Only the C amount is
                ' handled here; the A and B amounts are null-checked later.
                .JigyoKazei31C = ShzNullReplace.NDec(txtZappiC.Value, False)

                ' The expense totals for all three columns and the second difference amount are
                ' read back from their display boxes. They are stored as shown, not recomputed
                ' here, so they hold whatever the form last put in those boxes.
                .JigyoKazei32A = ShzNullReplace.NDec(txtKeihiTotalA.Value, False)
                .JigyoKazei32B = ShzNullReplace.NDec(txtKeihiTotalB.Value, False)
                .JigyoKazei32C = ShzNullReplace.NDec(txtKeihiTotalC.Value, False)
                .JigyoKazei33A = ShzNullReplace.NDec(txtSasihikiKingaku2A.Value, False)

                ' From here on the A and B amounts use an explicit null test. When a box's Value
                ' is Nothing, the generated SetXxxNull method marks the column null, so an empty
                ' entry stays different from a stored zero. Otherwise CDec converts the value; for
                ' example, a box holding 1500 sets JigyoKazei1A to 1500D. With Option Strict Off,
                ' Value can be any object. CDec throws if the value cannot be converted to
                ' Decimal, and that ends the method through the Catch below.
                If IsNothing(txtUriageKingakuA.Value) Then
                    .SetJigyoKazei1ANull()
                Else
                    .JigyoKazei1A = CDec(txtUriageKingakuA.Value)
                End If
                If IsNothing(txtUriageKingakuB.Value) Then
                    .SetJigyoKazei1BNull()
                Else
                    .JigyoKazei1B = CDec(txtUriageKingakuB.Value)
                End If
                ' Opening inventory (2) has only an A column, and it is filled only here. No B or
                ' C value is taken for it.
                If IsNothing(txtKishuTanaA.Value) Then
                    .SetJigyoKazei2ANull()
                Else
                    .JigyoKazei2A = CDec(txtKishuTanaA.Value)
                End If
                If IsNothing(txtSiireKingakuA.Value) Then
                    .SetJigyoKazei3ANull()
                Else
                    .JigyoKazei3A = CDec(txtSiireKingakuA.Value)
                End If
                If IsNothing(txtSiireKingakuB.Value) Then
                    .SetJigyoKazei3BNull()
                Else
                    .JigyoKazei3B = CDec(txtSiireKingakuB.Value)
                End If
                ' Closing inventory (5) likewise sets only its A column. 4A and 6A, the amounts
                ' around it, come through NDec above instead.
                If IsNothing(txtKimatsuTanaA.Value) Then
                    .SetJigyoKazei5ANull()
                Else
                    .JigyoKazei5A = CDec(txtKimatsuTanaA.Value)
                End If
                If IsNothing(txtSozeikokaA.Value) Then
                    .SetJigyoKazei8ANull()
                Else
                    .JigyoKazei8A = CDec(txtSozeikokaA.Value)
                End If
                If IsNothing(txtSozeikokaB.Value) Then
                    .SetJigyoKazei8BNull()
                Else
                    .JigyoKazei8B = CDec(txtSozeikokaB.Value)
                End If
                If IsNothing(txtNidukuriUntinA.Value) Then
                    .SetJigyoKazei9ANull()
                Else
                    .JigyoKazei9A = CDec(txtNidukuriUntinA.Value)
                End If
                If IsNothing(txtNidukuriUntinB.Value) Then
                    .SetJigyoKazei9BNull()
                Else
                    .JigyoKazei9B = CDec(txtNidukuriUntinB.Value)
                End If
                ' For utilities (10) only A is null-checked. Its C amount came through NDec, and
                ' no B amount is written in this method.
                If IsNothing(txtSuidoKonetsuhiA.Value) Then
                    .SetJigyoKazei10ANull()
                Else
                    .JigyoKazei10A = CDec(txtSuidoKonetsuhiA.Value)
                End If
                If IsNothing(txtRyohiKotsuhiA.Value) Then
                    .SetJigyoKazei11ANull()
                Else
                    .JigyoKazei11A = CDec(txtRyohiKotsuhiA.Value)
                End If
                If IsNothing(txtRyohiKotsuhiB.Value) Then
                    .SetJigyoKazei11BNull()
                Else
                    .JigyoKazei11B = CDec(txtRyohiKotsuhiB.Value)
                End If
                If IsNothing(txtTsusinhiA.Value) Then
                    .SetJigyoKazei12ANull()
                Else
                    .JigyoKazei12A = CDec(txtTsusinhiA.Value)
                End If
                If IsNothing(txtTsusinhiB.Value) Then
                    .SetJigyoKazei12BNull()
                Else
                    .JigyoKazei12B = CDec(txtTsusinhiB.Value)
                End If
                If IsNothing(txtKokokuSendenhiA.Value) Then
                    .SetJigyoKazei13ANull()
                Else
                    .JigyoKazei13A = CDec(txtKokokuSendenhiA.Value)
                End If
                If IsNothing(txtKokokuSendenhiB.Value) Then
                    .SetJigyoKazei13BNull()
                Else
                    .JigyoKazei13B = CDec(txtKokokuSendenhiB.Value)
                End If
                If IsNothing(txtSettaiKosaihiA.Value) Then
                    .SetJigyoKazei14ANull()
                Else
                    .JigyoKazei14A = CDec(txtSettaiKosaihiA.Value)
                End If
                If IsNothing(txtSettaiKosaihiB.Value) Then
                    .SetJigyoKazei14BNull()
                Else
                    .JigyoKazei14B = CDec(txtSettaiKosaihiB.Value)
                End If
                ' Damage insurance (15) sets only A here, because its B column is taken through
                ' NDec above. Repairs (16) and supplies (17) have A here and C above, with no B.
                If IsNothing(txtSongaiHokenryoA.Value) Then
                    .SetJigyoKazei15ANull()
                Else
                    .JigyoKazei15A = CDec(txtSongaiHokenryoA.Value)
                End If
                If IsNothing(txtShuzenhiA.Value) Then
                    .SetJigyoKazei16ANull()
                Else
                    .JigyoKazei16A = CDec(txtShuzenhiA.Value)
                End If
                If IsNothing(txtSyomohinhiA.Value) Then
                    .SetJigyoKazei17ANull()
                Else
                    .JigyoKazei17A = CDec(txtSyomohinhiA.Value)
                End If
                ' Depreciation (18) follows the same split as insurance: A is set here and B
                ' through NDec. Interest and discount (22) and bad debts (24) are handled the same
                ' way further down.
                If IsNothing(txtGenkasyokyakuhiA.Value) Then
                    .SetJigyoKazei18ANull()
                Else
                    .JigyoKazei18A = CDec(txtGenkasyokyakuhiA.Value)
                End If
                If IsNothing(txtFukuriKoseihiA.Value) Then
                    .SetJigyoKazei19ANull()
                Else
                    .JigyoKazei19A = CDec(txtFukuriKoseihiA.Value)
                End If
                If IsNothing(txtFukuriKoseihiB.Value) Then
                    .SetJigyoKazei19BNull()
                Else
                    .JigyoKazei19B = CDec(txtFukuriKoseihiB.Value)
                End If
                If IsNothing(txtKyuryoTinginA.Value) Then
                    .SetJigyoKazei20ANull()
                Else
                    .JigyoKazei20A = CDec(txtKyuryoTinginA.Value)
                End If
                If IsNothing(txtKyuryoTinginB.Value) Then
                    .SetJigyoKazei20BNull()
                Else
                    .JigyoKazei20B = CDec(txtKyuryoTinginB.Value)
                End If
                If IsNothing(txtGaityuKotinA.Value) Then
                    .SetJigyoKazei21ANull()
                Else
                    .JigyoKazei21A = CDec(txtGaityuKotinA.Value)
                End If
                If IsNothing(txtGaityuKotinB.Value) Then
                    .SetJigyoKazei21BNull()
                Else
                    .JigyoKazei21B = CDec(txtGaityuKotinB.Value)
                End If
                If IsNothing(txtRisiWaribikiryoA.Value) Then
                    .SetJigyoKazei22ANull()
                Else
                    .JigyoKazei22A = CDec(txtRisiWaribikiryoA.Value)
                End If
                If IsNothing(txtTidaiYatinA.Value) Then
                    .SetJigyoKazei23ANull()
                Else
                    .JigyoKazei23A = CDec(txtTidaiYatinA.Value)
                End If
                If IsNothing(txtTidaiYatinB.Value) Then
                    .SetJigyoKazei23BNull()
                Else
                    .JigyoKazei23B = CDec(txtTidaiYatinB.Value)
                End If
                If IsNothing(txtKasidaorekinA.Value) Then
                    .SetJigyoKazei24ANull()
                Else
                    .JigyoKazei24A = CDec(txtKasidaorekinA.Value)
                End If
                ' Blocks 25 to 30 cover the A and B amounts of the six named expense lines, in the
                ' order of txtKamoku1 to txtKamoku6. Keep each index tied to the same control
                ' number as the name and C column set above.
                If IsNothing(txtKamoku1A.Value) Then
                    .SetJigyoKazei25ANull()
                Else
                    .JigyoKazei25A = CDec(txtKamoku1A.Value)
                End If
                If IsNothing(txtKamoku1B.Value) Then
                    .SetJigyoKazei25BNull()
                Else
                    .JigyoKazei25B = CDec(txtKamoku1B.Value)
                End If
                If IsNothing(txtKamoku2A.Value) Then
                    .SetJigyoKazei26ANull()
                Else
                    .JigyoKazei26A = CDec(txtKamoku2A.Value)
                End If
                If IsNothing(txtKamoku2B.Value) Then
                    .SetJigyoKazei26BNull()
                Else
                    .JigyoKazei26B = CDec(txtKamoku2B.Value)
                End If
                If IsNothing(txtKamoku3A.Value) Then
                    .SetJigyoKazei27ANull()
                Else
                    .JigyoKazei27A = CDec(txtKamoku3A.Value)
                End If
                If IsNothing(txtKamoku3B.Value) Then
                    .SetJigyoKazei27BNull()
                Else
                    .JigyoKazei27B = CDec(txtKamoku3B.Value)
                End If
                If IsNothing(txtKamoku4A.Value) Then
                    .SetJigyoKazei28ANull()
                Else
                    .JigyoKazei28A = CDec(txtKamoku4A.Value)
                End If
                If IsNothing(txtKamoku4B.Value) Then
                    .SetJigyoKazei28BNull()
                Else
                    .JigyoKazei28B = CDec(txtKamoku4B.Value)
                End If
                If IsNothing(txtKamoku5A.Value) Then
                    .SetJigyoKazei29ANull()
                Else
                    .JigyoKazei29A = CDec(txtKamoku5A.Value)
                End If
                If IsNothing(txtKamoku5B.Value) Then
                    .SetJigyoKazei29BNull()
                Else
                    .JigyoKazei29B = CDec(txtKamoku5B.Value)
                End If
                If IsNothing(txtKamoku6A.Value) Then
                    .SetJigyoKazei30ANull()
                Else
                    .JigyoKazei30A = CDec(txtKamoku6A.Value)
                End If
                If IsNothing(txtKamoku6B.Value) Then
                    .SetJigyoKazei30BNull()
                Else
                    .JigyoKazei30B = CDec(txtKamoku6B.Value)
                End If
                ' Miscellaneous expenses take A and B here, which completes the three columns for
                ' item 31.
                If IsNothing(txtZappiA.Value) Then
                    .SetJigyoKazei31ANull()
                Else
                    .JigyoKazei31A = CDec(txtZappiA.Value)
                End If
                If IsNothing(txtZappiB.Value) Then
                    .SetJigyoKazei31BNull()
                Else
                    .JigyoKazei31B = CDec(txtZappiB.Value)
                End If
                ' The row is stamped with the signed-in user's ID on every call, whether or not
                ' any amount changed. This reads m_UserContext.User, so it must be set before this
                ' method runs.
                .LastUpdateUserID = m_UserContext.User.UserID
            End With

            ' The same row object that was passed in is returned, so the caller's reference and
            ' the return value point to one updated row.
            Return shzJigyoKazeiRow
        Catch ex As Exception
            ' Any exception from a conversion or assignment is passed on to the caller, and the
            ' row is left partly filled as described at the start of the Try.
            Throw ex
        End Try
    End Function

#End Region

End Class
