' Copies one sheet's values between the shared dataset m_CommonDS and the form's controls, in both
' directions. ShowData reads the first T_ShzShiireKojo row, or a blank row when that table is
' empty. It fills text boxes, check boxes and shzOverWriteControler from that row, then copies up
' to four T_ShzShisanJokyo rows into four numbered slots by position. SetData goes the other way:
' it makes sure one T_ShzShiireKojo row is in the table and fills it through
' SetShireKojoMeisaiData, then rebuilds T_ShzShisanJokyo from scratch as four rows through
' SetShisanJokyoData. SetData writes slots 1 to 4 in order and ShowData reads rows 0 to 3 in the
' same order, so each slot keeps its screen position across a save and a display.
Option Explicit On
Option Strict On

Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShzShireKojoMeisai
    Inherits frmShzTreePageBase


#Region "内部処理"

#Region "画面表示処理"
    '--------------------------------------------------------------------------------
    '　処理概要: 画面表示処理
    '　引　数:  　なし
    '　戻り値:  　なし
    '--------------------------------------------------------------------------------
    Friend Overrides Sub ShowData()

        Try
            Dim shireKojoRow As ShzShiireKojoData.T_ShzShiireKojoRow
            Dim jigyoKazeiRow As ShzJigyoKazeiData.T_ShzJigyoKazeiRow
            Dim nogyoKazeiRow As ShzNogyoKazeiData.T_ShzNogyoKazeiRow
            Dim fudosanKazeiRow As ShzFudosanKazeiData.T_ShzFudosanKazeiRow

            ' With no saved row, a row from NewT_ShzShiireKojoRow serves only as a source of
            ' default values. It is never added to the table here, so showing the sheet leaves the
            ' dataset unchanged. Otherwise the first row is shown and any further rows are
            ' ignored.
            If m_CommonDS.ShzShiireKojoData.T_ShzShiireKojo.Count = 0 Then
                shireKojoRow = m_CommonDS.ShzShiireKojoData.T_ShzShiireKojo.NewT_ShzShiireKojoRow
            Else
                shireKojoRow = m_CommonDS.ShzShiireKojoData.T_ShzShiireKojo(0)
            End If
            If 0 < m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.Count Then
                jigyoKazeiRow = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei(0)
            End If
            If 0 < m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.Count Then
                nogyoKazeiRow = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei(0)
            End If
            If 0 < m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei.Count Then
                fudosanKazeiRow = m_CommonDS.ShzFudosanKazeiData.T_ShzFudosanKazei(0)
            End If
            '→R18消費税
            ''2P.2-ク
            With shireKojoRow
                '(1)イ欄
                shzOverWriteControler.Add(txtShiireKojo1I, .Item("ShiireKojo1Iran"), .Item("ShiireKojo1Iran"), .Item("ShiireKojo1IranKbn"))

                '(1)ロ欄
                shzOverWriteControler.Add(txtShiireKojo1Ro, .Item("ShiireKojo1Roran"), .Item("ShiireKojo1Roran"), .Item("ShiireKojo1RoranKbn"))

                '(1)ハ欄
                txtShiireKojo1Kazeishiire.Value = ShzNullReplace.NDec(.Item("ShiireKojo1Kazeishiire"), False)

                '(2)イ欄
                shzOverWriteControler.Add(txtShiireKojo2I, .Item("ShiireKojo2Iran"), .Item("ShiireKojo2Iran"), .Item("ShiireKojo2IranKbn"))

                '(2)ロ欄
                shzOverWriteControler.Add(txtShiireKojo2Ro, .Item("ShiireKojo2Roran"), .Item("ShiireKojo2Roran"), .Item("ShiireKojo2RoranKbn"))

                '(3)イ欄
                If .IsShiireKojo3IranNull = True Then
                    ' Columns (3), (6), (8), (9) and (10) イ/ロ and (13) ハ are tested for null
                    ' first. A null column empties the box with Clear, and only a real value goes
                    ' through ShzUICommon.SetValue. The other amount columns below are handed to
                    ' SetValue directly, whether null or not.
                    txtShiireKojo3I.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo3I, .Item("ShiireKojo3Iran"))
                End If

                '(3)ロ欄
                If .IsShiireKojo3RoranNull = True Then
                    txtShiireKojo3Ro.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo3Ro, .Item("ShiireKojo3Roran"))
                End If

                '(6)イ欄
                If .IsShiireKojo6IranNull = True Then
                    txtShiireKojo6I.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo6I, .Item("ShiireKojo6Iran"))
                End If

                '(6)ロ欄
                If .IsShiireKojo6RoranNull = True Then
                    txtShiireKojo6Ro.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo6Ro, .Item("ShiireKojo6Roran"))
                End If

                '(8)イ欄
                If .IsShiireKojo8IranNull = True Then
                    txtShiireKojo8I.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo8I, .Item("ShiireKojo8Iran"))
                End If

                '(8)ロ欄
                If .IsShiireKojo8RoranNull = True Then
                    txtShiireKojo8Ro.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo8Ro, .Item("ShiireKojo8Roran"))
                End If

                '(9)イ欄
                If .IsShiireKojo9IranNull = True Then
                    txtShiireKojo9I.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo9I, .Item("ShiireKojo9Iran"))
                End If

                '(9)ロ欄
                If .IsShiireKojo9RoranNull = True Then
                    txtShiireKojo9Ro.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo9Ro, .Item("ShiireKojo9Roran"))
                End If

                '(10)イ欄
                If .IsShiireKojo10IranNull = True Then
                    txtShiireKojo10I.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo10I, .Item("ShiireKojo10Iran"))
                End If

                '(10)ロ欄
                If .IsShiireKojo10RoranNull = True Then
                    txtShiireKojo10Ro.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo10Ro, .Item("ShiireKojo10Roran"))
                End If

                '(13)ハ欄
                If .IsShiireKojo13KazeishiireNull = True Then
                    txtShiireKojo13Kazeishiire.Clear()
                Else
                    ShzUICommon.SetValue(txtShiireKojo13Kazeishiire, .Item("ShiireKojo13Kazeishiire"))
                End If

                '(2)ハ
                ShzUICommon.SetValue(txtShiireKojo2Kazeishiire, .Item("ShiireKojo2Kazeishiire"))

                '(3)ハ
                ShzUICommon.SetValue(txtShiireKojo3Kazeishiire, .Item("ShiireKojo3Kazeishiire"))

                '(4)イ欄
                ShzUICommon.SetValue(txtShiireKojo4I, .Item("ShiireKojo4Iran"))

                '(4)ロ欄
                ShzUICommon.SetValue(txtShiireKojo4Ro, .Item("ShiireKojo4Roran"))

                '(4)ハ欄
                ShzUICommon.SetValue(txtShiireKojo4Kazeishiire, .Item("ShiireKojo4Kazeishiire"))

                '(5)イ欄
                shzOverWriteControler.Add(txtShiireKojo5I, .Item("ShiireKojo5Iran"), .Item("ShiireKojo5Iran"), .Item("ShiireKojo5IranKbn"))

                '(5)ロ欄
                shzOverWriteControler.Add(txtShiireKojo5Ro, .Item("ShiireKojo5Roran"), .Item("ShiireKojo5Roran"), .Item("ShiireKojo5RoranKbn"))

                '(5)ハ欄
                ShzUICommon.SetValue(txtShiireKojo5Kazeishiire, .Item("ShiireKojo5Kazeishiire"))

                '(6)ハ欄
                ShzUICommon.SetValue(txtShiireKojo6Kazeishiire, .Item("ShiireKojo6Kazeishiire"))

                '(7)イ欄
                ShzUICommon.SetValue(txtShiireKojo7I, .Item("ShiireKojo7Iran"))

                '(7)ロ欄
                ShzUICommon.SetValue(txtShiireKojo7Ro, .Item("ShiireKojo7Roran"))

                '(7)ハ欄
                ShzUICommon.SetValue(txtShiireKojo7Kazeishiire, .Item("ShiireKojo7Kazeishiire"))

                '種 類
                txtShotoku.Text = ShzNullReplace.NStr(.Item("ShiireKojoShotokuName"), False)

                '(8)ハ欄
                ShzUICommon.SetValue(txtShiireKojo8Kazeishiire, .Item("ShiireKojo8Kazeishiire"))

                '(9)ハ欄
                ShzUICommon.SetValue(txtShiireKojo9Kazeishiire, .Item("ShiireKojo9Kazeishiire"))

                '(10)ハ欄
                ShzUICommon.SetValue(txtShiireKojo10Kazeishiire, .Item("ShiireKojo10Kazeishiire"))

                '(11)イ欄
                ShzUICommon.SetValue(txtShiireKojo11I, .Item("ShiireKojo11Iran"))

                '(11)ロ欄
                ShzUICommon.SetValue(txtShiireKojo11Ro, .Item("ShiireKojo11Roran"))

                '(11)ハ欄
                ShzUICommon.SetValue(txtShiireKojo11Kazeishiire, .Item("ShiireKojo11Kazeishiire"))

                '(12)ハ欄
                ShzUICommon.SetValue(txtShiireKojo12Kazeishiire, .Item("ShiireKojo12Kazeishiire"))

                'チェック
                chkKoteiSisan.Checked = ShzNullReplace.NBool(.Item("KoteiShisanKbn"))

                ' Each flag column is turned into a Boolean by ShzNullReplace.NBool before it sets
                ' a check box, in the same way as KoteiShisanKbn above.
                chkSiireKingaku.Checked = ShzNullReplace.NBool(.Item("ShiireKinKbn"))

                chkSonota.Checked = ShzNullReplace.NBool(.Item("OtherKbn"))
                ' The text box is filled whatever the check box state, so saved text shows even
                ' when OtherKbn is not set.
                txtSonota.Text = ShzNullReplace.NStr(.Item("Other"), False)

            End With

            ''3P.3-ア
            'イ・・・
            'ロ・・・
            If 1 <= m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Count Then
                ' Asset rows map to screen slots by position: index 0 fills slot 1, index 1 fills
                ' slot 2, and so on up to index 3. With two rows, for example, slots 1 and 2 are
                ' filled and slots 3 and 4 keep whatever they held, since nothing here clears
                ' them. Rows past the fourth are not shown.
                Dim row1 As ShzShisanJokyoData.T_ShzShisanJokyoRow = m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Item(0)
                With row1
                    txtSisanShurui1.Text = ShzNullReplace.NStr(.Item("ShisanShurui"), False)
                    ' A null acquisition date clears the date control, like the price below.
                    If .IsShutokuDateNull = False Then
                        txtShutokuNengappi1.DBValue = .Item("ShutokuDate")
                    Else
                        txtShutokuNengappi1.DBValue = DBNull.Value
                    End If
                    ' The price follows the same null rule as the amount boxes above: Clear on
                    ' null, SetValue otherwise.
                    If .IsShutokuKakakuNull = True Then
                        txtShutokuKakaku1.Clear()
                    Else
                        ShzUICommon.SetValue(txtShutokuKakaku1, .Item("ShutokuKakaku"))
                    End If

                    txtTorihikisakiSimei1.Text = ShzNullReplace.NStr(.Item("TorihikisakiName"), False)
                    txtTorihikisakiAddress1.Text = ShzNullReplace.NStr(.Item("TorihikisakiAddress"), False)

                End With
            End If

            ' Slots 2 to 4 repeat the slot 1 steps. Each block runs only when the table has at
            ' least that many rows, so a table of three rows leaves slot 4 untouched.
            If 2 <= m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Count Then
                Dim row2 As ShzShisanJokyoData.T_ShzShisanJokyoRow = m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Item(1)
                With row2
                    txtSisanShurui2.Text = ShzNullReplace.NStr(.Item("ShisanShurui"), False)
                    If .IsShutokuDateNull = False Then
                        txtShutokuNengappi2.DBValue = .Item("ShutokuDate")
                    Else
                        txtShutokuNengappi2.DBValue = DBNull.Value
                    End If
                    If .IsShutokuKakakuNull = True Then
                        txtShutokuKakaku2.Clear()
                    Else
                        ShzUICommon.SetValue(txtShutokuKakaku2, .Item("ShutokuKakaku"))
                    End If

                    txtTorihikisakiSimei2.Text = ShzNullReplace.NStr(.Item("TorihikisakiName"), False)
                    txtTorihikisakiAddress2.Text = ShzNullReplace.NStr(.Item("TorihikisakiAddress"), False)

                End With
            End If

            If 3 <= m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Count Then
                Dim row3 As ShzShisanJokyoData.T_ShzShisanJokyoRow = m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Item(2)
                With row3
                    txtSisanShurui3.Text = ShzNullReplace.NStr(.Item("ShisanShurui"), False)
                    If .IsShutokuDateNull = False Then
                        txtShutokuNengappi3.DBValue = .Item("ShutokuDate")
                    Else
                        txtShutokuNengappi3.DBValue = DBNull.Value
                    End If
                    If .IsShutokuKakakuNull = True Then
                        txtShutokuKakaku3.Clear()
                    Else
                        ShzUICommon.SetValue(txtShutokuKakaku3, .Item("ShutokuKakaku"))
                    End If

                    txtTorihikisakiSimei3.Text = ShzNullReplace.NStr(.Item("TorihikisakiName"), False)
                    txtTorihikisakiAddress3.Text = ShzNullReplace.NStr(.Item("TorihikisakiAddress"), False)
                End With
            End If

            ' After SetData has run without error the table holds four rows, so all four blocks
            ' run when the sheet is shown again.
            If 4 <= m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Count Then
                Dim row4 As ShzShisanJokyoData.T_ShzShisanJokyoRow = m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Item(3)
                With row4
                    txtSisanShurui4.Text = ShzNullReplace.NStr(.Item("ShisanShurui"), False)
                    If .IsShutokuDateNull = False Then
                        txtShutokuNengappi4.DBValue = .Item("ShutokuDate")
                    Else
                        txtShutokuNengappi4.DBValue = DBNull.Value
                    End If
                    If .IsShutokuKakakuNull = True Then
                        txtShutokuKakaku4.Clear()
                    Else
                        ShzUICommon.SetValue(txtShutokuKakaku4, .Item("ShutokuKakaku"))
                    End If

                    txtTorihikisakiSimei4.Text = ShzNullReplace.NStr(.Item("TorihikisakiName"), False)
                    txtTorihikisakiAddress4.Text = ShzNullReplace.NStr(.Item("TorihikisakiAddress"), False)
                End With
            End If

            ' TokushuJijo is read from shireKojoRow again, so on an empty table it also comes from
            ' the blank default row.
            With shireKojoRow
                '記入する必要がある特殊事情
                txtTokushuJijo.Text = ShzNullReplace.NStr(.Item("TokushuJijo"), False)
            End With
            '←R18消費税
        Catch ex As Exception
            ' Any failure while filling controls is passed on to the caller. Controls filled
            ' before the failure keep their new values.
            Throw ex
        End Try

    End Sub
#End Region

#Region "データ設定"
    '--------------------------------------------------------------------------------
    '　処理概要:　シートデータ退避処理
    '　引　数:　なし
    '　戻り値：　なし
    '--------------------------------------------------------------------------------
    Friend Overrides Sub SetData()
        Try
            Dim shireKojoRow As ShzShiireKojoData.T_ShzShiireKojoRow

            ' Unlike ShowData, SetData adds the new row to the table. The row gets JimushoID from
            ' the user context and NaibuID from the current Komonsaki before
            ' SetShireKojoMeisaiData fills in the sheet values. On later saves the first existing
            ' row is updated in place.
            If m_CommonDS.ShzShiireKojoData.T_ShzShiireKojo.Count = 0 Then
                shireKojoRow = m_CommonDS.ShzShiireKojoData.T_ShzShiireKojo.NewT_ShzShiireKojoRow
                shireKojoRow.JimushoID = m_UserContext.JimushoID
                shireKojoRow.NaibuID = m_UserContext.Komonsaki.NaibuID
                m_CommonDS.ShzShiireKojoData.T_ShzShiireKojo.AddT_ShzShiireKojoRow(shireKojoRow)
            Else
                shireKojoRow = m_CommonDS.ShzShiireKojoData.T_ShzShiireKojo(0)
            End If
            '値の設定
            shireKojoRow = SetShireKojoMeisaiData(shireKojoRow)

            ''3P.3-ア
            Dim row As ShzShisanJokyoData.T_ShzShisanJokyoRow
            ' The asset table is emptied and rebuilt rather than updated. Rows that no longer
            ' match a slot therefore cannot remain, and the table ends with the four rows added
            ' below, one per slot, even for slots left blank on screen. What a blank slot's row
            ' contains is decided by SetShisanJokyoData.
            m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Clear()

            ' rowNo is raised before each call, so the four rows get numbers 1, 2, 3 and 4. The
            ' last argument is the literal slot number, which matches rowNo in every call here.
            Dim rowNo As Integer = 0

            'イ・・・
            row = CType(m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.NewRow, ShzShisanJokyoData.T_ShzShisanJokyoRow)
            rowNo += 1
            ' NewRow gives a detached row with the table's columns. SetShisanJokyoData receives
            ' the dataset, that row and both numbers, and returns the row that is then stored.
            row = SetShisanJokyoData( _
                    m_CommonDS.ShzShisanJokyoData, _
                    row, _
                    rowNo, _
                    1)
            ' The row joins the table only after it is filled, so a failure inside
            ' SetShisanJokyoData leaves the cleared table without that row.
            m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Rows.Add(row)

            'ロ・・・
            row = CType(m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.NewRow, ShzShisanJokyoData.T_ShzShisanJokyoRow)
            rowNo += 1
            row = SetShisanJokyoData( _
                    m_CommonDS.ShzShisanJokyoData, _
                    row, _
                    rowNo, _
                    2)
            m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Rows.Add(row)

            'ハ・・・
            row = CType(m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.NewRow, ShzShisanJokyoData.T_ShzShisanJokyoRow)
            rowNo += 1
            row = SetShisanJokyoData( _
                    m_CommonDS.ShzShisanJokyoData, _
                    row, _
                    rowNo, _
                    3)
            m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Rows.Add(row)

            'ニ・・・
            row = CType(m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.NewRow, ShzShisanJokyoData.T_ShzShisanJokyoRow)
            rowNo += 1
            row = SetShisanJokyoData( _
                    m_CommonDS.ShzShisanJokyoData, _
                    row, _
                    rowNo, _
                    4)
            ' After this fourth Add, ShowData reads these rows back into slots 1 to 4 in the same
            ' order.
            m_CommonDS.ShzShisanJokyoData.T_ShzShisanJokyo.Rows.Add(row)

        Catch ex As Exception
            ' As in ShowData, errors go back to the caller. By then the asset table may already be
            ' cleared or only partly rebuilt, and the T_ShzShiireKojo row may already hold new
            ' values.
            Throw ex
        End Try
    End Sub
#End Region

#End Region

End Class
