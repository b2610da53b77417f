' Moves the taxable-purchase amounts between the first row of the T_ShzKazeiShiire table in the
' shared m_CommonDS dataset and the input controls of this form. ShowData fills the controls, and
' SetData writes them back, creating that row only when the table is empty. Several amounts are
' registered with shzOverWriteControler together with a value from the agricultural or real-estate
' tables and a stored Kbn flag. SetData later saves each of those controls' IsOverWrite state back
' into the matching Kbn column. Five amounts can be stored as null, and both directions treat them
' separately so that an empty field stays distinct from a stored number.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports GrapeCity.Win.Input

Partial Public Class frmShzKazeiShire
    Inherits frmShzTreePageBase

    ''' <summary>
    ''' Shows the saved figures on the form. When a table has no row, a new detached row stands in
    ''' for it, so the controls show that row's default or null values and nothing is added to the
    ''' dataset here.
    ''' </summary>
    Friend Overrides Sub ShowData()

        Try
            ' Each lookup below follows the same rule: only row 0 of a table is read, and any
            ' further rows are ignored.
            Dim m_CmmKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
            If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count = 0 Then
                m_CmmKomonsakiInfoRow = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            Else
                m_CmmKomonsakiInfoRow = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            End If

            Dim shzKazeiShireRow As ShzKazeiShiireData.T_ShzKazeiShiireRow
            If m_CommonDS.ShzKazeiShiireData.T_ShzKazeiShiire.Count = 0 Then
                shzKazeiShireRow = m_CommonDS.ShzKazeiShiireData.T_ShzKazeiShiire.NewT_ShzKazeiShiireRow
            Else
                shzKazeiShireRow = m_CommonDS.ShzKazeiShiireData.T_ShzKazeiShiire(0)
            End If

            Dim shzJigyoKazeiRow As ShzJigyoKazeiData.T_ShzJigyoKazeiRow
            If m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.Count = 0 Then
                shzJigyoKazeiRow = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow
            Else
                shzJigyoKazeiRow = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei(0)
            End If

            Dim shzNogyoKazeiRow As ShzNogyoKazeiData.T_ShzNogyoKazeiRow
            If m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.Count = 0 Then
                shzNogyoKazeiRow = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow
            Else
                shzNogyoKazeiRow = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei(0)
            End If
            Dim shzFudosanKazeiRow As ShzFudosanKazeiData.T_ShzFudosanKazeiRow
            If m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.Count = 0 Then
                shzFudosanKazeiRow = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow
            Else
                shzFudosanKazeiRow = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei(0)
            End If

            ' For amounts 1 and 2, the same stored column is passed both as the current value and
            ' as the reference value, together with the row's Kbn flag.
            shzOverWriteControler.Add(Me.txtSEigyo1, shzKazeiShireRow("KazeiShiireKingaku1"), _
                                      shzKazeiShireRow("KazeiShiireKingaku1"), shzKazeiShireRow("KazeiShiireKingaku1Kbn"))

            shzOverWriteControler.Add(Me.txtSEigyo2, shzKazeiShireRow("KazeiShiireKingaku2"), _
                                      shzKazeiShireRow("KazeiShiireKingaku2"), shzKazeiShireRow("KazeiShiireKingaku2Kbn"))

            ShzUICommon.SetValue(Me.txtSEigyo3, shzKazeiShireRow("KazeiShiireKingaku3"))

            ' Amounts 4 and 5 take their reference values from the agricultural table (31A and
            ' 31B), and amounts 7 and 8 take theirs from the real-estate table (14A and 14B), so
            ' those tables must have been loaded before this runs.
            shzOverWriteControler.Add(Me.txtSNougyo4, shzKazeiShireRow("KazeiShiireKingaku4"), _
                                      shzNogyoKazeiRow("NogyoKazei31A"), shzKazeiShireRow("KazeiShiireKingaku4Kbn"))

            shzOverWriteControler.Add(Me.txtSNougyo5, shzKazeiShireRow("KazeiShiireKingaku5"), _
                                      shzNogyoKazeiRow("NogyoKazei31B"), shzKazeiShireRow("KazeiShiireKingaku5Kbn"))

            ' Unlike its neighbours, amount 6 is assigned through NDec rather than
            ' ShzUICommon.SetValue, and it has no overwrite registration.
            txtSNougyo6.Value = ShzNullReplace.NDec(shzKazeiShireRow("KazeiShiireKingaku6"), False)

            shzOverWriteControler.Add(Me.txtSFudousan7, shzKazeiShireRow("KazeiShiireKingaku7"), _
                                      shzFudosanKazeiRow("FudosanKazei14A"), shzKazeiShireRow("KazeiShiireKingaku7Kbn"))

            shzOverWriteControler.Add(Me.txtSFudousan8, shzKazeiShireRow("KazeiShiireKingaku8"), _
                                      shzFudosanKazeiRow("FudosanKazei14B"), shzKazeiShireRow("KazeiShiireKingaku8Kbn"))

            ShzUICommon.SetValue(Me.txtSFudousan9, shzKazeiShireRow("KazeiShiireKingaku9"))

            ' The income-category name is text; NStr converts the stored column before it is
            ' shown.
            txtSShotoku.Text = ShzNullReplace.NStr(shzKazeiShireRow("KazeiShiireShotokuName"), False)

            ShzUICommon.SetValue(Me.txtSShotoku12, shzKazeiShireRow("KazeiShiireKingaku12"))

            ShzUICommon.SetValue(Me.txtSShisan15, shzKazeiShireRow("KazeiShiireKingaku15"))

            ShzUICommon.SetValue(Me.txtSTotal16, shzKazeiShireRow("KazeiShiireKingaku16"))

            Call ShzUICommon.SetValue(Me.txtSKeisan16, shzKazeiShireRow("KazeiShiire16Zeikomi"))

            ' Karibarai and amounts 10, 11, 13 and 14 are nullable, so a stored null clears the
            ' control instead of passing a value to SetValue. SetKazeiShiireRowData reverses this
            ' by checking for Nothing.
            If shzKazeiShireRow.IsKazeiShiireKaribaraiNull Then
                Me.txtKaribarai.Clear()
            Else
                Call ShzUICommon.SetValue(Me.txtKaribarai, shzKazeiShireRow.KazeiShiireKaribarai)
            End If

            Call ShzUICommon.SetValue(Me.txtSKekka17, shzKazeiShireRow("KazeiShiireKingaku17"))

            With shzKazeiShireRow

                If .IsKazeiShiireKingaku10Null Then
                    Me.txtSShotoku10.Clear()
                Else
                    Call ShzUICommon.SetValue(Me.txtSShotoku10, .KazeiShiireKingaku10)
                End If

                If .IsKazeiShiireKingaku11Null Then
                    Me.txtSShotoku11.Clear()
                Else
                    Call ShzUICommon.SetValue(Me.txtSShotoku11, .KazeiShiireKingaku11)
                End If

                If .IsKazeiShiireKingaku13Null Then
                    Me.txtSShisan13.Clear()
                Else
                    Call ShzUICommon.SetValue(Me.txtSShisan13, .KazeiShiireKingaku13)
                End If

                If .IsKazeiShiireKingaku14Null Then
                    Me.txtSShisan14.Clear()
                Else
                    Call ShzUICommon.SetValue(Me.txtSShisan14, .KazeiShiireKingaku14)
                End If
            End With


        Catch ex As Exception
            ' Any failure while filling the controls goes to the caller.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Saves the form into the single kazei-shiire row. When the table is empty, a new row is
    ''' stamped with the office and client IDs from m_UserContext and added to the table. After
    ''' that, later calls edit the same row 0 instead of adding duplicates.
    ''' </summary>
    Friend Overrides Sub SetData()
        Try
            Dim shzKazeiShiireRow As ShzKazeiShiireData.T_ShzKazeiShiireRow

            If m_CommonDS.ShzKazeiShiireData.T_ShzKazeiShiire.Count = 0 Then
                shzKazeiShiireRow = m_CommonDS.ShzKazeiShiireData.T_ShzKazeiShiire.NewT_ShzKazeiShiireRow
                shzKazeiShiireRow.JimushoID = m_UserContext.JimushoID
                shzKazeiShiireRow.NaibuID = m_UserContext.Komonsaki.NaibuID
                ' The row is added before any amounts are filled, so the table holds it even if
                ' copying the values fails partway.
                m_CommonDS.ShzKazeiShiireData.T_ShzKazeiShiire.AddT_ShzKazeiShiireRow(shzKazeiShiireRow)
            Else
                shzKazeiShiireRow = m_CommonDS.ShzKazeiShiireData.T_ShzKazeiShiire(0)
            End If

            ' The function edits the passed row in place and returns that same object, so
            ' reassigning the variable changes nothing.
            shzKazeiShiireRow = Me.SetKazeiShiireRowData(shzKazeiShiireRow)

        Catch ex As Exception
            Throw ex

        End Try
    End Sub

    ''' <summary>
    ''' Copies every control value onto the given row and returns it. The order of assignments does
    ''' not matter, because each column is written independently.
    ''' </summary>
    Private Function SetKazeiShiireRowData(ByVal shzKazeiShiireRow As ShzKazeiShiireData.T_ShzKazeiShiireRow) As ShzKazeiShiireData.T_ShzKazeiShiireRow
        Try
            With shzKazeiShiireRow
                ' The amount columns are non-nullable here: each control value goes through NDec
                ' with the False argument before it is assigned.
                .KazeiShiireKingaku1 = ShzNullReplace.NDec(Me.txtSEigyo1.Value, False)
                ' Each Kbn column takes IsOverWrite from the matching control. This is the flag
                ' ShowData handed to shzOverWriteControler, so the overwrite state survives a save
                ' and reload.
                .KazeiShiireKingaku1Kbn = Me.txtSEigyo1.IsOverWrite
                .KazeiShiireKingaku2 = ShzNullReplace.NDec(Me.txtSEigyo2.Value, False)
                .KazeiShiireKingaku2Kbn = Me.txtSEigyo2.IsOverWrite
                .KazeiShiireKingaku3 = ShzNullReplace.NDec(Me.txtSEigyo3.Value, False)
                .KazeiShiireKingaku4 = ShzNullReplace.NDec(Me.txtSNougyo4.Value, False)
                .KazeiShiireKingaku4Kbn = Me.txtSNougyo4.IsOverWrite
                .KazeiShiireKingaku5 = ShzNullReplace.NDec(Me.txtSNougyo5.Value, False)
                .KazeiShiireKingaku5Kbn = Me.txtSNougyo5.IsOverWrite
                .KazeiShiireKingaku6 = ShzNullReplace.NDec(Me.txtSNougyo6.Value, False)
                .KazeiShiireKingaku7 = ShzNullReplace.NDec(Me.txtSFudousan7.Value, False)
                .KazeiShiireKingaku7Kbn = Me.txtSFudousan7.IsOverWrite
                .KazeiShiireKingaku8 = ShzNullReplace.NDec(Me.txtSFudousan8.Value, False)
                .KazeiShiireKingaku8Kbn = Me.txtSFudousan8.IsOverWrite
                .KazeiShiireKingaku9 = ShzNullReplace.NDec(Me.txtSFudousan9.Value, False)
                ' The name is copied straight from the control's Text, without the NStr conversion
                ' ShowData applies when reading.
                .KazeiShiireShotokuName = Me.txtSShotoku.Text
                .KazeiShiireKingaku12 = ShzNullReplace.NDec(Me.txtSShotoku12.Value, False)
                .KazeiShiireKingaku15 = ShzNullReplace.NDec(Me.txtSShisan15.Value, False)
                .KazeiShiireKingaku16 = ShzNullReplace.NDec(Me.txtSTotal16.Value, False)
                .KazeiShiire16Zeikomi = ShzNullReplace.NDec(Me.txtSKeisan16.Value, False)
                .KazeiShiireKingaku17 = ShzNullReplace.NDec(Me.txtSKekka17.Value, False)
                ' Every save stamps the current user as the last updater, even if no value
                ' changed.
                .LastUpdateUserID = m_UserContext.User.UserID


                ' An empty control (Value is Nothing) becomes a database null rather than zero.
                ' Otherwise CDec converts the value, and a conversion failure is passed to the
                ' caller through the Catch.
                If IsNothing(Me.txtSShotoku10.Value) Then
                    .SetKazeiShiireKingaku10Null()
                Else
                    .KazeiShiireKingaku10 = CDec(Me.txtSShotoku10.Value)
                End If

                If IsNothing(Me.txtSShotoku11.Value) Then
                    .SetKazeiShiireKingaku11Null()
                Else
                    .KazeiShiireKingaku11 = CDec(Me.txtSShotoku11.Value)
                End If

                If IsNothing(Me.txtSShisan13.Value) Then
                    .SetKazeiShiireKingaku13Null()
                Else
                    .KazeiShiireKingaku13 = CDec(Me.txtSShisan13.Value)
                End If

                If IsNothing(Me.txtSShisan14.Value) Then
                    .SetKazeiShiireKingaku14Null()
                Else
                    .KazeiShiireKingaku14 = CDec(Me.txtSShisan14.Value)
                End If


                ' Karibarai follows the same null rule, matching the IsKazeiShiireKaribaraiNull
                ' check in ShowData.
                If IsNothing(Me.txtKaribarai.Value) Then
                    .SetKazeiShiireKaribaraiNull()
                Else
                    .KazeiShiireKaribarai = CDec(Me.txtKaribarai.Value)
                End If


            End With

            ' The returned row is the argument itself, already attached to the table by SetData.
            Return shzKazeiShiireRow

        Catch ex As Exception
            Throw ex

        End Try
    End Function
End Class
