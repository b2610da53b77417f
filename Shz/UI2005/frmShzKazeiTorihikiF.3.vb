' Moves the single row of the T_ShzFudosanKazei table between the data set and this page's numeric
' and text controls. ShowData always reads the table's first row, or a new unattached row when the
' table is empty, so an empty table shows blanks and gains no row. SetData goes the other way: it
' creates and adds that one row with the user context's JimushoID and NaibuID only when none
' exists, then hands it to SetFudosanKazeiRowData. Initialize calls ExecAutoCalc before ShowData,
' so the controls show the data set as it stands after that call.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmShzKazeiTorihikiF
    Inherits frmShzTreePageBase

#Region "データ表示"
    ''' <summary>
    ''' Fills every control on the page from one row, so it can be called again at any time to
    ''' redisplay the current data set.
    ''' </summary>
    Friend Overrides Sub ShowData()
        Try
            Dim drKazeiTorihiki As Shz.Data2005.ShzFudosanKazeiData.T_ShzFudosanKazeiRow
            If m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.Count = 0 Then
                ' The row from NewT_ShzFudosanKazeiRow is never added to the table, so on an empty
                ' table this method only reads its unset columns and leaves the data set
                ' unchanged.
                drKazeiTorihiki = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow
            Else
                drKazeiTorihiki = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei(0)
            End If

            With drKazeiTorihiki
                ' The C columns, the name columns and the totals go straight to SetValue whatever
                ' their value, while most A and B columns below are null-checked first.
                ShzUICommon.SetValue(txtTintairyoC, .Item("FudosanKazei1C"))
                ShzUICommon.SetValue(txtKosinryoC, .Item("FudosanKazei2C"))

                ' The name column is converted with NStr before it is written to the plain Text
                ' property, because it is not passed through SetValue like the numeric fields.
                txtKamokuName1.Text = Shz.Data2005.ShzNullReplace.NStr(.Item("FudosanKazeiName3"), False)
                ShzUICommon.SetValue(txtKamoku1C, .Item("FudosanKazei3C"))

                ShzUICommon.SetValue(txtShunyuTotalA, .Item("FudosanKazei4A"))
                ShzUICommon.SetValue(txtShunyuTotalB, .Item("FudosanKazei4B"))
                ShzUICommon.SetValue(txtShunyuTotalC, .Item("FudosanKazei4C"))

                ShzUICommon.SetValue(txtSozeikokaC, .Item("FudosanKazei5C"))

                ' Columns 6B, 7B, 8B and 9B, like the C columns, are passed to SetValue without a
                ' null check, unlike the A and B pairs handled further down.
                ShzUICommon.SetValue(txtSongaiHokenryoB, .Item("FudosanKazei6B"))

                ShzUICommon.SetValue(txtShuzenhiC, .Item("FudosanKazei7C"))

                ShzUICommon.SetValue(txtGenkasyokyakuhiB, .Item("FudosanKazei8B"))

                ShzUICommon.SetValue(txtKariirekinRisiB, .Item("FudosanKazei9B"))

                ShzUICommon.SetValue(txtTidaiYatinC, .Item("FudosanKazei10C"))
                ShzUICommon.SetValue(txtKyuryoTinginC, .Item("FudosanKazei11C"))

                txtKamokuName2.Text = Shz.Data2005.ShzNullReplace.NStr(.Item("FudosanKazeiName12"), False)
                ShzUICommon.SetValue(txtKamoku2C, .Item("FudosanKazei12C"))

                ShzUICommon.SetValue(txtSonotakeihiC, .Item("FudosanKazei13C"))

                ShzUICommon.SetValue(txtHitsuyoKeihiTotalA, .Item("FudosanKazei14A"))
                ShzUICommon.SetValue(txtHitsuyoKeihiTotalB, .Item("FudosanKazei14B"))
                ShzUICommon.SetValue(txtHitsuyoKeihiTotalC, .Item("FudosanKazei14C"))

                ShzUICommon.SetValue(txtSasihikiKingaku2A, .Item("FudosanKazei15A"))

                ' For each A or B column from here on, a null value clears the control with
                ' GrapeCity.Win.Input.Number.Clear instead of going through SetValue, so the box
                ' is left empty rather than holding a value; the CType cast throws
                ' InvalidCastException if the control is not that Number type.
                If .IsFudosanKazei1ANull Then
                    CType(txtTintairyoA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtTintairyoA, .Item("FudosanKazei1A"))
                End If

                If .IsFudosanKazei1BNull Then
                    CType(txtTintairyoB, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtTintairyoB, .Item("FudosanKazei1B"))
                End If

                If .IsFudosanKazei2ANull Then
                    CType(txtKosinryoA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKosinryoA, .Item("FudosanKazei2A"))
                End If

                If .IsFudosanKazei2BNull Then
                    CType(txtKosinryoB, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKosinryoB, .Item("FudosanKazei2B"))
                End If

                If .IsFudosanKazei3ANull Then
                    CType(txtKamoku1A, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku1A, .Item("FudosanKazei3A"))
                End If

                If .IsFudosanKazei3BNull Then
                    CType(txtKamoku1B, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku1B, .Item("FudosanKazei3B"))
                End If

                If .IsFudosanKazei5ANull Then
                    CType(txtSozeikokaA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtSozeikokaA, .Item("FudosanKazei5A"))
                End If

                If .IsFudosanKazei5BNull Then
                    CType(txtSozeikokaB, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtSozeikokaB, .Item("FudosanKazei5B"))
                End If

                If .IsFudosanKazei6ANull Then
                    CType(txtSongaiHokenryoA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtSongaiHokenryoA, .Item("FudosanKazei6A"))
                End If

                If .IsFudosanKazei7ANull Then
                    CType(txtShuzenhiA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtShuzenhiA, .Item("FudosanKazei7A"))
                End If

                If .IsFudosanKazei8ANull Then
                    CType(txtGenkasyokyakuhiA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtGenkasyokyakuhiA, .Item("FudosanKazei8A"))
                End If

                If .IsFudosanKazei9ANull Then
                    CType(txtKariirekinRisiA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKariirekinRisiA, .Item("FudosanKazei9A"))
                End If

                If .IsFudosanKazei10ANull Then
                    CType(txtTidaiYatinA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtTidaiYatinA, .Item("FudosanKazei10A"))
                End If

                If .IsFudosanKazei10BNull Then
                    CType(txtTidaiYatinB, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtTidaiYatinB, .Item("FudosanKazei10B"))
                End If

                If .IsFudosanKazei11ANull Then
                    CType(txtKyuryoTinginA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKyuryoTinginA, .Item("FudosanKazei11A"))
                End If

                If .IsFudosanKazei11BNull Then
                    CType(txtKyuryoTinginB, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKyuryoTinginB, .Item("FudosanKazei11B"))
                End If

                If .IsFudosanKazei12ANull Then
                    CType(txtKamoku2A, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku2A, .Item("FudosanKazei12A"))
                End If

                If .IsFudosanKazei12BNull Then
                    CType(txtKamoku2B, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtKamoku2B, .Item("FudosanKazei12B"))
                End If

                If .IsFudosanKazei13ANull Then
                    CType(txtSonotakeihiA, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtSonotakeihiA, .Item("FudosanKazei13A"))
                End If

                If .IsFudosanKazei13BNull Then
                    CType(txtSonotakeihiB, GrapeCity.Win.Input.Number).Clear()
                Else
                    ShzUICommon.SetValue(txtSonotakeihiB, .Item("FudosanKazei13B"))
                End If

            End With

        Catch ex As Exception
            ' Any failure goes back to the caller; ShowData shows no message itself.
            Throw ex
        End Try

    End Sub
#End Region

#Region "画面のデータをデータテーブルへ設定"
    ''' <summary>
    ''' Writes the screen back into the data set, always into the table's first row, so repeated
    ''' calls update that one row instead of adding duplicates.
    ''' </summary>
    Friend Overrides Sub SetData()
        Try
            Dim drKazeiTorihiki As Shz.Data2005.ShzFudosanKazeiData.T_ShzFudosanKazeiRow
            ' A new row is built only when the table is empty; it gets JimushoID and NaibuID from
            ' m_UserContext here because those columns are set in no other step of this method.
            If m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.Count = 0 Then
                drKazeiTorihiki = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow

                drKazeiTorihiki.JimushoID = m_UserContext.JimushoID
                drKazeiTorihiki.NaibuID = m_UserContext.Komonsaki.NaibuID

                ' The row is added before SetFudosanKazeiRowData runs, so it is already part of
                ' the table when its columns are filled.
                m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.AddT_ShzFudosanKazeiRow(drKazeiTorihiki)
            Else
                drKazeiTorihiki = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei(0)
            End If

            ' SetFudosanKazeiRowData receives whichever row is in the table, newly added or
            ' existing.
            drKazeiTorihiki = SetFudosanKazeiRowData(drKazeiTorihiki)

        Catch ex As Pap05InvalidOperationException
            ' This exception is shown to the user in an OK error box and is not rethrown, so the
            ' caller carries on as if SetData had finished; a row added just above stays in the
            ' table.
            UIUtil.ShowErrorMessage(ex.Message, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        Catch ex As Exception
            ' Every other exception goes up to the caller unchanged in type.
            Throw ex
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Prepares the page in a fixed order: automatic calculation, then display, then the guide
    ''' text; ShowData must follow ExecAutoCalc or the controls would show values from before the
    ''' calculation.
    ''' </summary>
    Protected Overrides Sub Initialize()
        Try
            '初期表示用計算実行（keyがjimusho関連のもの）
            ExecAutoCalc()

            ShowData()

            ' ヘルプの表示
            lblKoteiGuide.Text = CType(Me.ParentForm, frmShzTreeInputBase).FixGuideData.GetGuideinfo(Me.Name)

        Catch ex As Exception
            ' Failures in calculation, display or guide lookup all go back to the caller, so a
            ' page that fails here is left partly filled.
            Throw ex
        End Try
    End Sub


End Class
