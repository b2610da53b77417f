' Fills the tax-classification-by-transaction page of the form from the business taxation dataset
' held in m_CommonDS. Initialize runs the form's own calculation, then ShowData, then sets the
' fixed guide label, so the boxes are filled only after calculation has run. ShowData reads one
' T_ShzJigyoKazeiRow and copies its JigyoKazei columns into text boxes named per line item, with
' A, B and C suffixes giving three amount columns per line. Some columns are written straight
' through ShzUICommon.SetValue, while others are checked for null first and the box is cleared
' instead. Both methods pass any exception on to the caller unchanged.
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzJigyoKazeiData
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

#Region "オーバーライド : フォーム初期化"
    ''' <summary>
    ''' 初期化
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' The order matters: ExecAutoCalc runs before ShowData so the displayed values reflect the
        ' state after calculation, and the guide label is set last. The CType cast requires the
        ' parent form to be a frmShzTreeInputBase, otherwise the cast fails, and the guide text is
        ' looked up by this form's Name, so renaming the form changes which guide is shown.
        Try
            'フォーム内計算処理
            ExecAutoCalc()
            'データ表示
            ShowData()
            '固定ガイドをセット
            lblKoteiGuide.Text = (CType(Me.ParentForm, frmShzTreeInputBase)).FixGuideData.GetGuideinfo(Me.Name)
        Catch ex As Exception
            ' Nothing is handled here; any failure in calculation, display or guide lookup goes to
            ' whatever called Initialize.
            Throw ex
        End Try
    End Sub
#End Region

#Region "オーバーライド : データ表示"
    ''' <summary>
    ''' データ表示
    ''' </summary>
    Friend Overrides Sub ShowData()
        ' ShowData only reads the dataset; it never writes back to the row or the table.
        Try
            ' The row is chosen by table size: with 0 rows a new row is created, and with 1 or
            ' more rows only Item(0) is used. For example, a table holding 3 rows shows only the
            ' first, and the other 2 are ignored.
            Dim dr As T_ShzJigyoKazeiRow
            If m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.Count = 0 Then
                ' NewT_ShzJigyoKazeiRow creates a row without adding it to the table, so on an
                ' empty table the boxes show that new row's initial values and the table stays
                ' empty.
                dr = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow
            Else
                dr = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.Item(0)
            End If
            ' Inside this block, !Column is the row's default indexer by column name, so each
            ' value arrives as Object and may be DBNull; the unconditional SetValue calls below
            ' hand it over without a null check.
            With dr
                ShzUICommon.SetValue(txtUriageKingakuC, !JigyoKazei1C)
                ShzUICommon.SetValue(txtSiireKingakuC, !JigyoKazei3C)
                ShzUICommon.SetValue(txtUriageGenkaShoKeiA, !JigyoKazei4A)
                ShzUICommon.SetValue(txtSasihikiGenkaA, !JigyoKazei6A)
                ShzUICommon.SetValue(txtSasihikiKingaku1A, !JigyoKazei7A)
                ShzUICommon.SetValue(txtSozeikokaC, !JigyoKazei8C)
                ShzUICommon.SetValue(txtNidukuriUntinC, !JigyoKazei9C)
                ShzUICommon.SetValue(txtSuidoKonetsuhiC, !JigyoKazei10C)
                ShzUICommon.SetValue(txtRyohiKotsuhiC, !JigyoKazei11C)
                ShzUICommon.SetValue(txtTsusinhiC, !JigyoKazei12C)
                ShzUICommon.SetValue(txtKokokuSendenhiC, !JigyoKazei13C)
                ShzUICommon.SetValue(txtSettaiKosaihiC, !JigyoKazei14C)
                ShzUICommon.SetValue(txtSongaiHokenryoB, !JigyoKazei15B)
                ShzUICommon.SetValue(txtShuzenhiC, !JigyoKazei16C)
                ShzUICommon.SetValue(txtSyomohinhiC, !JigyoKazei17C)
                ShzUICommon.SetValue(txtGenkasyokyakuhiB, !JigyoKazei18B)
                ShzUICommon.SetValue(txtFukuriKoseihiC, !JigyoKazei19C)
                ShzUICommon.SetValue(txtKyuryoTinginC, !JigyoKazei20C)
                ShzUICommon.SetValue(txtGaityuKotinC, !JigyoKazei21C)
                ShzUICommon.SetValue(txtRisiWaribikiryoB, !JigyoKazei22B)
                ShzUICommon.SetValue(txtTidaiYatinC, !JigyoKazei23C)
                ShzUICommon.SetValue(txtKasidaorekinB, !JigyoKazei24B)
                txtKamokuName1.Text = ShzNullReplace.NStr(!JigyoKazeiName25, False)    '25行目内の科目名
                ShzUICommon.SetValue(txtKamoku1C, !JigyoKazei25C)
                txtKamokuName2.Text = ShzNullReplace.NStr(!JigyoKazeiName26, False)    '26行目内の科目名
                ShzUICommon.SetValue(txtKamoku2C, !JigyoKazei26C)
                txtKamokuName3.Text = ShzNullReplace.NStr(!JigyoKazeiName27, False)    '27行目内の科目名
                ShzUICommon.SetValue(txtKamoku3C, !JigyoKazei27C)
                txtKamokuName4.Text = ShzNullReplace.NStr(!JigyoKazeiName28, False)    '28行目内の科目名
                ShzUICommon.SetValue(txtKamoku4C, !JigyoKazei28C)
                txtKamokuName5.Text = ShzNullReplace.NStr(!JigyoKazeiName29, False)    '29行目内の科目名
                ShzUICommon.SetValue(txtKamoku5C, !JigyoKazei29C)
                txtKamokuName6.Text = ShzNullReplace.NStr(!JigyoKazeiName30, False)    '30行目内の科目名
                ShzUICommon.SetValue(txtKamoku6C, !JigyoKazei30C)
                ShzUICommon.SetValue(txtZappiC, !JigyoKazei31C)
                ShzUICommon.SetValue(txtKeihiTotalA, !JigyoKazei32A)
                ShzUICommon.SetValue(txtKeihiTotalB, !JigyoKazei32B)
                ShzUICommon.SetValue(txtKeihiTotalC, !JigyoKazei32C)
                ShzUICommon.SetValue(txtSasihikiKingaku2A, !JigyoKazei33A)

                ' From here each column is checked with its typed IsXxxNull method: a null cell
                ' empties the box with Clear instead of going through SetValue, so the box is left
                ' blank rather than keeping text from an earlier display.
                If .IsJigyoKazei1ANull Then
                    txtUriageKingakuA.Clear()
                Else
                    ShzUICommon.SetValue(txtUriageKingakuA, !JigyoKazei1A)
                End If
                If .IsJigyoKazei1BNull Then
                    txtUriageKingakuB.Clear()
                Else
                    ShzUICommon.SetValue(txtUriageKingakuB, !JigyoKazei1B)
                End If
                If .IsJigyoKazei2ANull Then
                    txtKishuTanaA.Clear()
                Else
                    ShzUICommon.SetValue(txtKishuTanaA, !JigyoKazei2A)
                End If
                If .IsJigyoKazei3ANull Then
                    txtSiireKingakuA.Clear()
                Else
                    ShzUICommon.SetValue(txtSiireKingakuA, !JigyoKazei3A)
                End If
                If .IsJigyoKazei3BNull Then
                    txtSiireKingakuB.Clear()
                Else
                    ShzUICommon.SetValue(txtSiireKingakuB, !JigyoKazei3B)
                End If
                If .IsJigyoKazei5ANull Then
                    txtKimatsuTanaA.Clear()
                Else
                    ShzUICommon.SetValue(txtKimatsuTanaA, !JigyoKazei5A)
                End If
                If .IsJigyoKazei8ANull Then
                    txtSozeikokaA.Clear()
                Else
                    ShzUICommon.SetValue(txtSozeikokaA, !JigyoKazei8A)
                End If
                If .IsJigyoKazei8BNull Then
                    txtSozeikokaB.Clear()
                Else
                    ShzUICommon.SetValue(txtSozeikokaB, !JigyoKazei8B)
                End If
                If .IsJigyoKazei9ANull Then
                    txtNidukuriUntinA.Clear()
                Else
                    ShzUICommon.SetValue(txtNidukuriUntinA, !JigyoKazei9A)
                End If
                If .IsJigyoKazei9BNull Then
                    txtNidukuriUntinB.Clear()
                Else
                    ShzUICommon.SetValue(txtNidukuriUntinB, !JigyoKazei9B)
                End If
                If .IsJigyoKazei10ANull Then
                    txtSuidoKonetsuhiA.Clear()
                Else
                    ShzUICommon.SetValue(txtSuidoKonetsuhiA, !JigyoKazei10A)
                End If
                If .IsJigyoKazei11ANull Then
                    txtRyohiKotsuhiA.Clear()
                Else
                    ShzUICommon.SetValue(txtRyohiKotsuhiA, !JigyoKazei11A)
                End If
                If .IsJigyoKazei11BNull Then
                    txtRyohiKotsuhiB.Clear()
                Else
                    ShzUICommon.SetValue(txtRyohiKotsuhiB, !JigyoKazei11B)
                End If
                If .IsJigyoKazei12ANull Then
                    txtTsusinhiA.Clear()
                Else
                    ShzUICommon.SetValue(txtTsusinhiA, !JigyoKazei12A)
                End If
                If .IsJigyoKazei12BNull Then
                    txtTsusinhiB.Clear()
                Else
                    ShzUICommon.SetValue(txtTsusinhiB, !JigyoKazei12B)
                End If
                If .IsJigyoKazei13ANull Then
                    txtKokokuSendenhiA.Clear()
                Else
                    ShzUICommon.SetValue(txtKokokuSendenhiA, !JigyoKazei13A)
                End If
                If .IsJigyoKazei13BNull Then
                    txtKokokuSendenhiB.Clear()
                Else
                    ShzUICommon.SetValue(txtKokokuSendenhiB, !JigyoKazei13B)
                End If
                If .IsJigyoKazei14ANull Then
                    txtSettaiKosaihiA.Clear()
                Else
                    ShzUICommon.SetValue(txtSettaiKosaihiA, !JigyoKazei14A)
                End If
                If .IsJigyoKazei14BNull Then
                    txtSettaiKosaihiB.Clear()
                Else
                    ShzUICommon.SetValue(txtSettaiKosaihiB, !JigyoKazei14B)
                End If
                If .IsJigyoKazei15ANull Then
                    txtSongaiHokenryoA.Clear()
                Else
                    ShzUICommon.SetValue(txtSongaiHokenryoA, !JigyoKazei15A)
                End If
                If .IsJigyoKazei16ANull Then
                    txtShuzenhiA.Clear()
                Else
                    ShzUICommon.SetValue(txtShuzenhiA, !JigyoKazei16A)
                End If
                If .IsJigyoKazei17ANull Then
                    txtSyomohinhiA.Clear()
                Else
                    ShzUICommon.SetValue(txtSyomohinhiA, !JigyoKazei17A)
                End If
                If .IsJigyoKazei18ANull Then
                    txtGenkasyokyakuhiA.Clear()
                Else
                    ShzUICommon.SetValue(txtGenkasyokyakuhiA, !JigyoKazei18A)
                End If
                If .IsJigyoKazei19ANull Then
                    txtFukuriKoseihiA.Clear()
                Else
                    ShzUICommon.SetValue(txtFukuriKoseihiA, !JigyoKazei19A)
                End If
                If .IsJigyoKazei19BNull Then
                    txtFukuriKoseihiB.Clear()
                Else
                    ShzUICommon.SetValue(txtFukuriKoseihiB, !JigyoKazei19B)
                End If
                If .IsJigyoKazei20ANull Then
                    txtKyuryoTinginA.Clear()
                Else
                    ShzUICommon.SetValue(txtKyuryoTinginA, !JigyoKazei20A)
                End If
                If .IsJigyoKazei20BNull Then
                    txtKyuryoTinginB.Clear()
                Else
                    ShzUICommon.SetValue(txtKyuryoTinginB, !JigyoKazei20B)
                End If
                If .IsJigyoKazei21ANull Then
                    txtGaityuKotinA.Clear()
                Else
                    ShzUICommon.SetValue(txtGaityuKotinA, !JigyoKazei21A)
                End If
                If .IsJigyoKazei21BNull Then
                    txtGaityuKotinB.Clear()
                Else
                    ShzUICommon.SetValue(txtGaityuKotinB, !JigyoKazei21B)
                End If
                If .IsJigyoKazei22ANull Then
                    txtRisiWaribikiryoA.Clear()
                Else
                    ShzUICommon.SetValue(txtRisiWaribikiryoA, !JigyoKazei22A)
                End If
                If .IsJigyoKazei23ANull Then
                    txtTidaiYatinA.Clear()
                Else
                    ShzUICommon.SetValue(txtTidaiYatinA, !JigyoKazei23A)
                End If
                If .IsJigyoKazei23BNull Then
                    txtTidaiYatinB.Clear()
                Else
                    ShzUICommon.SetValue(txtTidaiYatinB, !JigyoKazei23B)
                End If
                If .IsJigyoKazei24ANull Then
                    txtKasidaorekinA.Clear()
                Else
                    ShzUICommon.SetValue(txtKasidaorekinA, !JigyoKazei24A)
                End If
                If .IsJigyoKazei25ANull Then
                    txtKamoku1A.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku1A, !JigyoKazei25A)
                End If
                If .IsJigyoKazei25BNull Then
                    txtKamoku1B.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku1B, !JigyoKazei25B)
                End If
                If .IsJigyoKazei26ANull Then
                    txtKamoku2A.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku2A, !JigyoKazei26A)
                End If
                If .IsJigyoKazei26BNull Then
                    txtKamoku2B.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku2B, !JigyoKazei26B)
                End If
                If .IsJigyoKazei27ANull Then
                    txtKamoku3A.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku3A, !JigyoKazei27A)
                End If
                If .IsJigyoKazei27BNull Then
                    txtKamoku3B.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku3B, !JigyoKazei27B)
                End If
                If .IsJigyoKazei28ANull Then
                    txtKamoku4A.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku4A, !JigyoKazei28A)
                End If
                If .IsJigyoKazei28BNull Then
                    txtKamoku4B.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku4B, !JigyoKazei28B)
                End If
                If .IsJigyoKazei29ANull Then
                    txtKamoku5A.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku5A, !JigyoKazei29A)
                End If
                If .IsJigyoKazei29BNull Then
                    txtKamoku5B.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku5B, !JigyoKazei29B)
                End If
                If .IsJigyoKazei30ANull Then
                    txtKamoku6A.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku6A, !JigyoKazei30A)
                End If
                If .IsJigyoKazei30BNull Then
                    txtKamoku6B.Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku6B, !JigyoKazei30B)
                End If
                If .IsJigyoKazei31ANull Then
                    txtZappiA.Clear()
                Else
                    ShzUICommon.SetValue(txtZappiA, !JigyoKazei31A)
                End If
                If .IsJigyoKazei31BNull Then
                    txtZappiB.Clear()
                Else
                    ShzUICommon.SetValue(txtZappiB, !JigyoKazei31B)
                End If
            End With

        Catch ex As Exception
            ' As in Initialize, the exception is rethrown to the caller, so a failing SetValue or
            ' column read stops the display partway through, and boxes after that point keep their
            ' earlier contents.
            Throw ex
        End Try
    End Sub
#End Region

End Class
