' Moves the taxable-sales figures between this form's controls and the first row of
' T_ShzKazeiUriage in m_CommonDS. ShowData reads that row into the text boxes, or a new row that
' is not added to the table if the table is empty. It registers the adjustable amounts with
' shzOverWriteControler along with their Kbn flag columns. SetData finds or creates the row, adds
' it to the table, and hands it to SetKazeiUriageRowData. That method writes every control back,
' stores each control's IsOverWrite state in the matching Kbn column, and stamps the current user
' as last updater.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports gc4 = GrapeCity.Win.BaseGrid
Imports ic = Infragistics2.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShzKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

#Region " フィールド・プロパティ "
    ''' <summary>上書き用クラスへの参照</summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)
#End Region


#Region " データ設定 "

    ''' <summary>
    ''' データを画面に表示する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()
        Try
            Dim KomonsakiInfoDR As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
            Dim KazeiUriageDR As ShzKazeiUriageData.T_ShzKazeiUriageRow
            Dim JigyoKazeiDR As ShzJigyoKazeiData.T_ShzJigyoKazeiRow
            Dim NogyoKazeiDR As ShzNogyoKazeiData.T_ShzNogyoKazeiRow
            Dim FudousanKazeiDR As ShzFudosanKazeiData.T_ShzFudosanKazeiRow

            ' Each of the five tables below is handled the same way: use its first row, or make a
            ' new row when the table is empty. Because of this, the reads that follow never index
            ' into an empty table, and ShowData itself never adds a row to the dataset.
            If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count = 0 Then
                KomonsakiInfoDR = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            Else
                KomonsakiInfoDR = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            End If

            ' When no taxable-sales data exists yet, the new row is not attached to the table. Its
            ' columns hold their defaults, or DBNull where there is none. That is why the nullable
            ' amounts further down are checked with the Is...Null methods before display.
            If m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.Count = 0 Then
                KazeiUriageDR = m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
            Else
                KazeiUriageDR = m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage(0)
            End If

            If m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.Count = 0 Then
                JigyoKazeiDR = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow
            Else
                JigyoKazeiDR = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei(0)
            End If

            If m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.Count = 0 Then
                NogyoKazeiDR = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow
            Else
                NogyoKazeiDR = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei(0)
            End If

            If m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.Count = 0 Then
                FudousanKazeiDR = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow
            Else
                FudousanKazeiDR = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei(0)
            End If

            '事業収入（金額）
            shzOverWriteControler.Add(txtEigyo1, KazeiUriageDR("KazeiUriageKingaku1"), KazeiUriageDR("KazeiUriageKingaku1"), KazeiUriageDR("KazeiUriageKingaku1Kbn"))
            '事業収入（専従者給与控除額）
            shzOverWriteControler.Add(txtEigyo2, KazeiUriageDR("KazeiUriageKingaku2"), KazeiUriageDR("KazeiUriageKingaku2"), KazeiUriageDR("KazeiUriageKingaku2Kbn"))
            '事業収入（雑収入を除く）
            txtEigyo3.Value = ShzNullReplace.NDec(KazeiUriageDR("KazeiUriageKingaku3"), False)

            '農業収入（金額）
            shzOverWriteControler.Add(txtNougyo4, KazeiUriageDR("KazeiUriageKingaku4"), KazeiUriageDR("KazeiUriageKingaku4"), KazeiUriageDR("KazeiUriageKingaku4Kbn"))
            '農業収入（専従者給与控除額）
            shzOverWriteControler.Add(txtNougyo5, KazeiUriageDR("KazeiUriageKingaku5"), KazeiUriageDR("KazeiUriageKingaku5"), KazeiUriageDR("KazeiUriageKingaku5Kbn"))
            '農業収入（雑収入を除く）
            txtNougyo6.Value = ShzNullReplace.NDec(KazeiUriageDR("KazeiUriageKingaku6"), False)

            '不動産収入（金額）
            shzOverWriteControler.Add(txtFudousan7, KazeiUriageDR("KazeiUriageKingaku7"), KazeiUriageDR("KazeiUriageKingaku7"), KazeiUriageDR("KazeiUriageKingaku7Kbn"))
            '不動産収入（貸付金利子等配当所得に係る源泉（特別）徴収税額）
            shzOverWriteControler.Add(txtFudousan8, KazeiUriageDR("KazeiUriageKingaku8"), KazeiUriageDR("KazeiUriageKingaku8"), KazeiUriageDR("KazeiUriageKingaku8Kbn"))
            '不動産収入（雑収入を除く）
            ShzUICommon.SetValue(txtFudousan9, KazeiUriageDR("KazeiUriageKingaku9"))

            '給与収入又は公的年金等収入（所得の種類）
            txtShotoku.Text = ShzNullReplace.NStr(KazeiUriageDR("KazeiUriageShotokuName"), False)
            '給与収入又は公的年金等収入（内訳2）
            If KazeiUriageDR.IsKazeiUriageKingaku10Null Then
                ' Amounts 10, 11, 13, 14 and Kariuke keep a null distinct from a number. A null
                ' column leaves the control empty, and SetKazeiUriageRowData turns an empty
                ' control (Value is Nothing) back into a null column. This lets the screen tell
                ' "not entered" from an entered amount.
                txtShotoku10.Clear()
            Else
                ShzUICommon.SetValue(txtShotoku10, KazeiUriageDR("KazeiUriageKingaku10"))
            End If
            '給与収入又は公的年金等収入（源泉徴収税額）
            If KazeiUriageDR.IsKazeiUriageKingaku11Null Then
                txtShotoku11.Clear()
            Else
                ShzUICommon.SetValue(txtShotoku11, KazeiUriageDR("KazeiUriageKingaku11"))
            End If

            '新規・居住用財産の譲渡所得 収入金額（総収入金額等)
            If KazeiUriageDR.IsKazeiUriageKingaku13Null Then
                txtShisan13.Clear()
            Else
                ShzUICommon.SetValue(txtShisan13, KazeiUriageDR("KazeiUriageKingaku13"))
            End If

            '新規・居住用以外の土地等の譲渡所得 収入金額（総収入金額等)
            If KazeiUriageDR.IsKazeiUriageKingaku14Null Then
                txtShisan14.Clear()
            Else
                ShzUICommon.SetValue(txtShisan14, KazeiUriageDR("KazeiUriageKingaku14"))
            End If
            ' Kariuke follows the same rule as the numbered nullable amounts. Its empty state
            ' survives a show-then-save round trip because SetKazeiUriageRowData applies the
            ' matching Nothing-to-null check.
            If KazeiUriageDR.IsKazeiUriageKariukeNull Then
                txtKariuke.Clear()
            Else
                ShzUICommon.SetValue(txtKariuke, KazeiUriageDR("KazeiUriageKariuke"))
            End If
            ' Amount 12 and the totals below go straight through SetValue without a null check. On
            ' save they are read back through NDec rather than the Nothing test, so they do not
            ' share the nullable round trip used for 10, 11, 13, 14 and Kariuke.
            ShzUICommon.SetValue(txtShotoku12, KazeiUriageDR("KazeiUriageKingaku12"))

            '(1)～(15)上段の合計額
            ShzUICommon.SetValue(txtShisan15, KazeiUriageDR("KazeiUriageKingaku15"))
            '(1)～(15)下段の計
            ShzUICommon.SetValue(txtTotal16, KazeiUriageDR("KazeiUriageKingaku16"))
            '控除対象消費税額加算後の総収入金額等
            ShzUICommon.SetValue(txtKeisan16, KazeiUriageDR("KazeiUriage16Zeikomi"))
            '総収入金額等
            ShzUICommon.SetValue(txtKekka17, KazeiUriageDR("KazeiUriageKingaku17"))

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 画面情報をデータセットに書き込む
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()
        Try
            'データがなければ新規行作成
            Dim KazeiUriageDR As ShzKazeiUriageData.T_ShzKazeiUriageRow

            ' Unlike ShowData, SetData attaches the new row to the table. It first sets JimushoID
            ' and NaibuID from m_UserContext, so the row carries the office and the client's
            ' NaibuID before any amounts are written.
            If m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.Count = 0 Then
                KazeiUriageDR = m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
                KazeiUriageDR.JimushoID = m_UserContext.JimushoID
                KazeiUriageDR.NaibuID = m_UserContext.Komonsaki.NaibuID
                m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.AddT_ShzKazeiUriageRow(KazeiUriageDR)
            Else
                KazeiUriageDR = m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage(0)
            End If

            ' The row is filled in place, and the function returns the same instance it was given.
            ' Reassigning here leaves KazeiUriageDR pointing at the row already in the table.
            KazeiUriageDR = SetKazeiUriageRowData(KazeiUriageDR)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 課税売上データの設定
    ''' </summary>
    ''' <param name="shzKazeiUriageRow">当年度の課税売上データ行</param>
    ''' <remarks></remarks>
    Private Function SetKazeiUriageRowData(ByVal shzKazeiUriageRow As ShzKazeiUriageData.T_ShzKazeiUriageRow) As ShzKazeiUriageData.T_ShzKazeiUriageRow
        Try

            '当年度課税売上データの格納
            With shzKazeiUriageRow

                '事業収入（金額）
                .KazeiUriageKingaku1 = ShzNullReplace.NDec(txtEigyo1.Value, False)
                '区分1
                .KazeiUriageKingaku1Kbn = txtEigyo1.IsOverWrite

                '事業収入（専従者給与控除額）
                .KazeiUriageKingaku2 = ShzNullReplace.NDec(txtEigyo2.Value, False)
                '区分2
                .KazeiUriageKingaku2Kbn = txtEigyo2.IsOverWrite

                '事業収入（雑収入を除く）
                .KazeiUriageKingaku3 = ShzNullReplace.NDec(txtEigyo3.Value, False)

                '農業収入（金額）
                .KazeiUriageKingaku4 = ShzNullReplace.NDec(txtNougyo4.Value, False)
                '区分4
                .KazeiUriageKingaku4Kbn = txtNougyo4.IsOverWrite

                '農業収入（専従者給与控除額）
                .KazeiUriageKingaku5 = ShzNullReplace.NDec(txtNougyo5.Value, False)
                '区分5
                .KazeiUriageKingaku5Kbn = txtNougyo5.IsOverWrite

                '農業収入（雑収入を除く） 
                .KazeiUriageKingaku6 = ShzNullReplace.NDec(txtNougyo6.Value, False)

                '不動産収入（金額）
                .KazeiUriageKingaku7 = ShzNullReplace.NDec(txtFudousan7.Value, False)
                '区分7
                .KazeiUriageKingaku7Kbn = txtFudousan7.IsOverWrite

                '不動産収入（貸し付け金利子等配当所得に係る源泉（特別）徴収税額）
                .KazeiUriageKingaku8 = ShzNullReplace.NDec(txtFudousan8.Value, False)
                '区分8
                .KazeiUriageKingaku8Kbn = txtFudousan8.IsOverWrite

                '不動産収入（雑収入を除く）
                .KazeiUriageKingaku9 = ShzNullReplace.NDec(txtFudousan9.Value, False)

                '給与収入又は公的年金等収入（所得の種類）
                .KazeiUriageShotokuName = txtShotoku.Text

                '給与収入又は公的年金等収入（内訳2）
                If IsNothing(txtShotoku10.Value) Then
                    ' Worked example: if txtShotoku10 is left blank, its Value is Nothing and the
                    ' column is set to null. If it holds 120000, CDec stores 120000. Only a
                    ' non-Nothing Value reaches CDec, so the conversion never sees a missing
                    ' value.
                    .SetKazeiUriageKingaku10Null()
                Else
                    .KazeiUriageKingaku10 = CDec(txtShotoku10.Value)
                End If
                '給与収入又は公的年金等収入（源泉徴収税額)
                If IsNothing(txtShotoku11.Value) Then
                    .SetKazeiUriageKingaku11Null()
                Else
                    .KazeiUriageKingaku11 = CDec(txtShotoku11.Value)
                End If

                '新規・居住用財産の譲渡所得 収入金額（総収入金額等)
                If IsNothing(txtShisan13.Value) Then
                    ' The two transfer-income amounts, 13 and 14, use the same null-or-CDec rule.
                    ' This matches ShowData, which clears these controls when the columns are
                    ' null.
                    .SetKazeiUriageKingaku13Null()
                Else
                    .KazeiUriageKingaku13 = CDec(txtShisan13.Value)
                End If
                '新規・居住用以外の土地等の譲渡所得 収入金額（総収入金額等)
                If IsNothing(txtShisan14.Value) Then
                    .SetKazeiUriageKingaku14Null()
                Else
                    .KazeiUriageKingaku14 = CDec(txtShisan14.Value)
                End If
                ' Kariuke is saved with the same Nothing-to-null rule as the numbered amounts
                ' above it.
                If IsNothing(txtKariuke.Value) Then
                    .SetKazeiUriageKariukeNull()
                Else
                    .KazeiUriageKariuke = CDec(txtKariuke.Value)
                End If

                ' Amount 12 is written through NDec with False, like amounts 1 to 9 and the
                ' totals. It does not take the explicit null branch used for 10, 11, 13, 14 and
                ' Kariuke.
                .KazeiUriageKingaku12 = ShzNullReplace.NDec(txtShotoku12.Value, False)

                '(1)～(15)上段の合計額
                .KazeiUriageKingaku15 = ShzNullReplace.NDec(txtShisan15.Value, False)

                '(1)～(15)下段の計
                .KazeiUriageKingaku16 = ShzNullReplace.NDec(txtTotal16.Value, False)

                '控除対象消費税額加算後の総収入金額等
                .KazeiUriage16Zeikomi = ShzNullReplace.NDec(txtKeisan16.Value, False)

                '総収入金額等
                .KazeiUriageKingaku17 = ShzNullReplace.NDec(txtKekka17.Value, False)

                '最終更新者ユーザーIDにデータ更新処理をしたユーザーのユーザーIDを設定
                .LastUpdateUserID = m_UserContext.User.UserID
            End With
            ' Besides the amounts, the row now also carries the overwrite flags read from
            ' IsOverWrite for amounts 1, 2, 4, 5, 7 and 8. It also carries the current user's ID
            ' in LastUpdateUserID.
            Return shzKazeiUriageRow
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Handles the body panel's Paint event but does no drawing of its own.
    ''' </summary>
    Private Sub pnlBody_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlBody.Paint

    End Sub
#End Region

End Class
