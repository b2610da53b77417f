' Copies one client's stored records into the controls of the input form. Four loaders each take
' the first row of a business-results table and fill one numbered set of controls, suffixed 1 to
' 4. Each also records the period number in the matching Kisu field. The loader for set 3 falls
' back to the client's basic info row when no results row exists. Two notification loaders write
' an applicability label and two dates into fixed cells of shtHonnendoInfo, and a staff loader
' rebuilds the item list of cboHanteiTanto, the same combo whose text ShowShzKentoInfo sets along
' with the yes/no options. Null columns are skipped throughout, so the controls they would fill
' keep whatever they already held.
Imports Infragistics.Win
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data.Acceptor
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Message
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Dao
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


Partial Public Class frmShzKentouInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "検討済み処理"
    ''' <summary>
    ''' 個別Shz：その他決算情報入力：[子画面を表示する]
    ''' </summary>
    ''' <param name="shzKomonsakiEigyoSeisekiData">顧問先営業成績データ</param>
    Private Sub ShowKomonsakiEigyosakiTounen(ByVal shzKomonsakiEigyoSeisekiData As ShzKentouInputResultData, ByVal shzKomonsakiData As ShzKentouInputResultData)
        ' Fills the controls suffixed 3. Only row 0 of the results table is read, and any further
        ' rows are ignored. Any exception is rethrown to the caller, so a failure stops the fill
        ' partway and leaves the controls already written in place.
        Try
            Dim isMenzeikigyoFlg As Boolean

            '作成データがある場合
            If shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then

                ' Row 0 is the only results row used, even when the table holds several.
                Dim drMcKomonsakiEigyoSeiseki = shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(0)
                With drMcKomonsakiEigyoSeiseki
                    If Not isMenzeikigyoFlg Then
                        '期数
                        txtKi3.Value = .Kisu
                        ' Kisu3 is assigned only in this branch. When the fallback branch below
                        ' runs instead, Kisu3 keeps its previous value while txtKi3 is updated.
                        Kisu3 = .Kisu
                        '事業年度
                        If Not .IsKishuHidukeNull Then
                            ' A null start or end date leaves txtJi3 or txtItaru3 untouched, so a
                            ' date from an earlier fill can remain on screen.
                            txtJi3.DBValue = .KishuHiduke
                        End If
                        '至
                        If Not .IsKimatsuHidukeNull Then
                            txtItaru3.DBValue = .KimatsuHiduke
                        End If
                        '課税区分
                        If Not .IsKazeiKbnNull Then
                            ' KazeiKbn selects exactly one of three options. "2" checks
                            ' optHonsoku3, "1" checks optKani3, and any other non-null code checks
                            ' optMenzei3. A null code leaves all three as they were.
                            If .KazeiKbn = "2" Then
                                optHonsoku3.Checked = True
                            ElseIf .KazeiKbn = "1" Then
                                optKani3.Checked = True
                            Else
                                optMenzei3.Checked = True
                            End If
                        End If
                        If Not .IsJigyoKbn1Null Then
                            ' Each JigyoKbn flag is copied only when it is non-null. A null flag
                            ' leaves its checkbox in its previous state rather than clearing it.
                            chkDai1shu3.Checked = .JigyoKbn1
                        End If
                        If Not .IsJigyoKbn2Null Then
                            chkDai2shu3.Checked = .JigyoKbn2
                        End If
                        If Not .IsJigyoKbn3Null Then
                            chkDai3shu3.Checked = .JigyoKbn3
                        End If
                        If Not .IsJigyoKbn4Null Then
                            chkDai4shu3.Checked = .JigyoKbn4
                        End If
                        If Not .IsJigyoKbn5Null Then
                            chkDai5shu3.Checked = .JigyoKbn5
                        End If
                        '対象事業年度が平成29年3月31日以前の場合は非表示にする
                        chkDai6shu3.Visible = GetDai6shuVisibleValue(txtItaru3.Value)
                        ' The visibility set just above reads txtItaru3.Value, so it must come
                        ' after the end date is written; moving it earlier would base it on a
                        ' stale date. The sixth flag is still restored here even when the box ends
                        ' up hidden.
                        If Not .IsJigyoKbn6Null Then
                            chkDai6shu3.Checked = .JigyoKbn6
                        End If
                    End If
                    '各種設定
                    If Not .IsKazeiUriageNull Then
                        ' Each amount goes through ShzUICommon.SetValue into its text box. As with
                        ' the flags, a null column skips the write and leaves the old amount.
                        ShzUICommon.SetValue(txtKazeiUriage3, .KazeiUriage)
                    End If
                    If Not .IsKamikiKazeiUriageNull Then
                        ShzUICommon.SetValue(txtKamikiKazeiUriage3, .KamikiKazeiUriage)
                    End If
                    If Not .IsKamikiKyuyoShiharaiGakuNull Then
                        ShzUICommon.SetValue(txtKamikiKyuyoShiharaiGaku3, .KamikiKyuyoShiharaiGaku)
                    End If
                    If Not .IsKariukeShohizeiNull Then
                        ShzUICommon.SetValue(txtKariukeShz3, .KariukeShohizei)
                    End If
                    If Not .IsKazeiShiireNull Then
                        ShzUICommon.SetValue(txtKazeiShire3, .KazeiShiire)
                    End If
                    If Not .IsSetsubitoshiNull Then
                        ShzUICommon.SetValue(txtSetsubiToshi3, .Setsubitoshi)
                    End If
                    If Not .IsKaribaraiShohizeiNull Then
                        ShzUICommon.SetValue(txtKaribaraiShz3, .KaribaraiShohizei)
                    End If
                    If Not .IsZeigakuHonsokuNull Then
                        ShzUICommon.SetValue(txtZeigakuHonsoku3, .ZeigakuHonsoku)
                    End If
                    If Not .IsZeigakukaniNull Then
                        ShzUICommon.SetValue(txtZeigakuKani3, .Zeigakukani)
                    End If
                    '特記事項
                    If Not .IsTokkiJikoNull Then
                        ' The notes text is assigned directly to Text rather than through
                        ' ShzUICommon.SetValue.
                        txtTokkiJiko3.Text = .TokkiJiko
                    End If

                End With
            Else
                ' Fallback used when no results row exists: the period and dates come from the
                ' client's basic info instead. Row 0 is read without a count check, so that table
                ' is expected to hold at least one row. The tax type, business flags, amounts and
                ' notes are not touched in this branch.
                Dim drMcKomonsakiInfo = shzKomonsakiData.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
                '期数
                txtKi3.Value = drMcKomonsakiInfo.Kisu
                If Not drMcKomonsakiInfo.IsFromJigyoNendoNull Then
                    ' FromJigyoNendo and ToJigyoNendo stand in for the start and end dates here. A
                    ' null value leaves the box unchanged, and chkDai6shu3 visibility below then
                    ' works from whatever txtItaru3 holds.
                    txtJi3.DBValue = drMcKomonsakiInfo.FromJigyoNendo
                End If

                If Not drMcKomonsakiInfo.IsToJigyoNendoNull Then
                    txtItaru3.DBValue = drMcKomonsakiInfo.ToJigyoNendo
                End If
                '対象事業年度が平成29年3月31日以前の場合は非表示にする
                chkDai6shu3.Visible = GetDai6shuVisibleValue(txtItaru3.Value)
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 個別Shz：その他決算情報入力：[子画面を表示する]
    ''' </summary>
    ''' <param name="shzKomonsakiEigyoSeisekiData">顧問先営業成績データ</param>
    Private Sub ShowKomonsakiEigyosakiZenzennen(ByVal shzKomonsakiEigyoSeisekiData As ShzKentouInputResultData)
        ' Same mapping as the set-3 loader, but it fills the controls suffixed 1 and Kisu1. There
        ' is no fallback, so an empty results table leaves every set-1 control unchanged.
        Try
            '作成データがある場合
            If shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then
                Dim drMcKomonsakiEigyoSeiseki = shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(0)
                With drMcKomonsakiEigyoSeiseki
                    '期数
                    txtKi1.Value = .Kisu
                    ' Kisu1 is written only when a results row exists.
                    Kisu1 = .Kisu
                    '事業年度
                    If Not .IsKishuHidukeNull Then
                        txtJi1.DBValue = .KishuHiduke
                    End If
                    '至
                    If Not .IsKimatsuHidukeNull Then
                        txtItaru1.DBValue = .KimatsuHiduke
                    End If
                    '課税区分
                    If Not .IsKazeiKbnNull Then
                        ' Same code mapping: "2" checks optHonsoku1, "1" checks optKani1, and any
                        ' other non-null code checks optMenzei1.
                        If .KazeiKbn = "2" Then
                            optHonsoku1.Checked = True
                        ElseIf .KazeiKbn = "1" Then
                            optKani1.Checked = True
                        Else
                            optMenzei1.Checked = True
                        End If
                    End If
                    If Not .IsJigyoKbn1Null Then
                        chkDai1shu1.Checked = .JigyoKbn1
                    End If
                    If Not .IsJigyoKbn2Null Then
                        chkDai2shu1.Checked = .JigyoKbn2
                    End If
                    If Not .IsJigyoKbn3Null Then
                        chkDai3shu1.Checked = .JigyoKbn3
                    End If
                    If Not .IsJigyoKbn4Null Then
                        chkDai4shu1.Checked = .JigyoKbn4
                    End If
                    If Not .IsJigyoKbn5Null Then
                        chkDai5shu1.Checked = .JigyoKbn5
                    End If
                    '対象事業年度が平成29年3月31日以前の場合は非表示にする
                    chkDai6shu1.Visible = GetDai6shuVisibleValue(txtItaru1.Value)
                    ' The chkDai6shu1 visibility above depends on txtItaru1.Value, which is
                    ' current only because the end date was written earlier in this block.
                    If Not .IsJigyoKbn6Null Then
                        chkDai6shu1.Checked = .JigyoKbn6
                    End If
                    '各種設定
                    If Not .IsKazeiUriageNull Then
                        ' Amounts follow the same rule as the other sets: null columns are
                        ' skipped, so earlier values survive.
                        ShzUICommon.SetValue(txtKazeiUriage1, .KazeiUriage)
                    End If
                    If Not .IsKamikiKazeiUriageNull Then
                        ShzUICommon.SetValue(txtKamikiKazeiUriage1, .KamikiKazeiUriage)
                    End If
                    If Not .IsKamikiKyuyoShiharaiGakuNull Then
                        ShzUICommon.SetValue(txtKamikiKyuyoShiharaiGaku1, .KamikiKyuyoShiharaiGaku)
                    End If
                    If Not .IsKariukeShohizeiNull Then
                        ShzUICommon.SetValue(txtKariukeShz1, .KariukeShohizei)
                    End If
                    If Not .IsKazeiShiireNull Then
                        ShzUICommon.SetValue(txtKazeiShire1, .KazeiShiire)
                    End If
                    If Not .IsSetsubitoshiNull Then
                        ShzUICommon.SetValue(txtSetsubiToshi1, .Setsubitoshi)
                    End If
                    If Not .IsKaribaraiShohizeiNull Then
                        ShzUICommon.SetValue(txtKaribaraiShz1, .KaribaraiShohizei)
                    End If
                    If Not .IsZeigakuHonsokuNull Then
                        ShzUICommon.SetValue(txtZeigakuHonsoku1, .ZeigakuHonsoku)
                    End If
                    If Not .IsZeigakukaniNull Then
                        ShzUICommon.SetValue(txtZeigakuKani1, .Zeigakukani)
                    End If
                    '特記事項
                    If Not .IsTokkiJikoNull Then
                        txtTokkiJiko1.Text = .TokkiJiko
                    End If
                End With
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 個別Shz：その他決算情報入力：[子画面を表示する]
    ''' </summary>
    ''' <param name="shzKomonsakiEigyoSeisekiData">顧問先営業成績データ</param>
    Private Sub ShowKomonsakiEigyosakiZennen(ByVal shzKomonsakiEigyoSeisekiData As ShzKentouInputResultData)
        ' Counterpart for the controls suffixed 2 and Kisu2, again reading only row 0. An empty
        ' table leaves all set-2 controls and Kisu2 as they were.
        Try
            '作成データがある場合
            If shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then
                Dim drMcKomonsakiEigyoSeiseki = shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(0)
                With drMcKomonsakiEigyoSeiseki
                    '期数
                    txtKi2.Value = .Kisu
                    Kisu2 = .Kisu
                    '事業年度
                    If Not .IsKishuHidukeNull Then
                        txtJi2.DBValue = .KishuHiduke
                    End If
                    '至
                    If Not .IsKimatsuHidukeNull Then
                        txtItaru2.DBValue = .KimatsuHiduke
                    End If
                    '課税区分
                    If Not .IsKazeiKbnNull Then
                        ' "2" checks optHonsoku2, "1" checks optKani2, and any other non-null code
                        ' checks optMenzei2. A null code changes none of them.
                        If .KazeiKbn = "2" Then
                            optHonsoku2.Checked = True
                        ElseIf .KazeiKbn = "1" Then
                            optKani2.Checked = True
                        Else
                            optMenzei2.Checked = True
                        End If
                    End If
                    If Not .IsJigyoKbn1Null Then
                        chkDai1shu2.Checked = .JigyoKbn1
                    End If
                    If Not .IsJigyoKbn2Null Then
                        chkDai2shu2.Checked = .JigyoKbn2
                    End If
                    If Not .IsJigyoKbn3Null Then
                        chkDai3shu2.Checked = .JigyoKbn3
                    End If
                    If Not .IsJigyoKbn4Null Then
                        chkDai4shu2.Checked = .JigyoKbn4
                    End If
                    If Not .IsJigyoKbn5Null Then
                        chkDai5shu2.Checked = .JigyoKbn5
                    End If
                    '対象事業年度が平成29年3月31日以前の場合は非表示にする
                    chkDai6shu2.Visible = GetDai6shuVisibleValue(txtItaru2.Value)
                    ' chkDai6shu2 visibility is computed from txtItaru2 after the end date is set.
                    ' The checked state is restored regardless of visibility.
                    If Not .IsJigyoKbn6Null Then
                        chkDai6shu2.Checked = .JigyoKbn6
                    End If
                    '各種設定
                    If Not .IsKazeiUriageNull Then
                        ShzUICommon.SetValue(txtKazeiUriage2, .KazeiUriage)
                    End If
                    If Not .IsKamikiKazeiUriageNull Then
                        ShzUICommon.SetValue(txtKamikiKazeiUriage2, .KamikiKazeiUriage)
                    End If
                    If Not .IsKamikiKyuyoShiharaiGakuNull Then
                        ShzUICommon.SetValue(txtKamikiKyuyoShiharaiGaku2, .KamikiKyuyoShiharaiGaku)
                    End If
                    If Not .IsKariukeShohizeiNull Then
                        ShzUICommon.SetValue(txtKariukeShz2, .KariukeShohizei)
                    End If
                    If Not .IsKazeiShiireNull Then
                        ShzUICommon.SetValue(txtKazeiShire2, .KazeiShiire)
                    End If
                    If Not .IsSetsubitoshiNull Then
                        ShzUICommon.SetValue(txtSetsubiToshi2, .Setsubitoshi)
                    End If
                    If Not .IsKaribaraiShohizeiNull Then
                        ShzUICommon.SetValue(txtKaribaraiShz2, .KaribaraiShohizei)
                    End If
                    If Not .IsZeigakuHonsokuNull Then
                        ShzUICommon.SetValue(txtZeigakuHonsoku2, .ZeigakuHonsoku)
                    End If
                    If Not .IsZeigakukaniNull Then
                        ShzUICommon.SetValue(txtZeigakuKani2, .Zeigakukani)
                    End If
                    '特記事項
                    If Not .IsTokkiJikoNull Then
                        txtTokkiJiko2.Text = .TokkiJiko
                    End If
                End With
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 個別Shz：その他決算情報入力：[子画面を表示する]
    ''' </summary>
    ''' <param name="shzKomonsakiEigyoSeisekiData">顧問先営業成績データ</param>
    Private Sub ShowKomonsakiEigyosakiYokunen(ByVal shzKomonsakiEigyoSeisekiData As ShzKentouInputResultData)
        ' Counterpart for the controls suffixed 4 and Kisu4, reading only row 0 and doing nothing
        ' when the results table is empty.
        Try
            '作成データがある場合
            If shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then
                Dim drMcKomonsakiEigyoSeiseki = shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(0)
                With drMcKomonsakiEigyoSeiseki
                    '期数
                    txtKi4.Value = .Kisu
                    Kisu4 = .Kisu
                    '事業年度
                    If Not .IsKishuHidukeNull Then
                        txtJi4.DBValue = .KishuHiduke
                    End If
                    '至
                    If Not .IsKimatsuHidukeNull Then
                        txtItaru4.DBValue = .KimatsuHiduke
                    End If
                    '課税区分
                    If Not .IsKazeiKbnNull Then
                        ' "2" checks optHonsoku4, "1" checks optKani4, and any other non-null code
                        ' checks optMenzei4.
                        If .KazeiKbn = "2" Then
                            optHonsoku4.Checked = True
                        ElseIf .KazeiKbn = "1" Then
                            optKani4.Checked = True
                        Else
                            optMenzei4.Checked = True
                        End If
                    End If
                    If Not .IsJigyoKbn1Null Then
                        chkDai1shu4.Checked = .JigyoKbn1
                    End If
                    If Not .IsJigyoKbn2Null Then
                        chkDai2shu4.Checked = .JigyoKbn2
                    End If
                    If Not .IsJigyoKbn3Null Then
                        chkDai3shu4.Checked = .JigyoKbn3
                    End If
                    If Not .IsJigyoKbn4Null Then
                        chkDai4shu4.Checked = .JigyoKbn4
                    End If
                    If Not .IsJigyoKbn5Null Then
                        chkDai5shu4.Checked = .JigyoKbn5
                    End If
                    '対象事業年度が平成29年3月31日以前の場合は非表示にする
                    chkDai6shu4.Visible = GetDai6shuVisibleValue(txtItaru4.Value)
                    ' As in the other sets, visibility is taken from txtItaru4 once the end date
                    ' has been written. The sixth flag is then restored even if hidden.
                    If Not .IsJigyoKbn6Null Then
                        chkDai6shu4.Checked = .JigyoKbn6
                    End If
                    '各種設定
                    If Not .IsKazeiUriageNull Then
                        ShzUICommon.SetValue(txtKazeiUriage4, .KazeiUriage)
                    End If
                    If Not .IsKamikiKazeiUriageNull Then
                        ShzUICommon.SetValue(txtKamikiKazeiUriage4, .KamikiKazeiUriage)
                    End If
                    If Not .IsKamikiKyuyoShiharaiGakuNull Then
                        ShzUICommon.SetValue(txtKamikiKyuyoShiharaiGaku4, .KamikiKyuyoShiharaiGaku)
                    End If
                    If Not .IsKariukeShohizeiNull Then
                        ShzUICommon.SetValue(txtKariukeShz4, .KariukeShohizei)
                    End If
                    If Not .IsKazeiShiireNull Then
                        ShzUICommon.SetValue(txtKazeiShire4, .KazeiShiire)
                    End If
                    If Not .IsSetsubitoshiNull Then
                        ShzUICommon.SetValue(txtSetsubiToshi4, .Setsubitoshi)
                    End If
                    If Not .IsKaribaraiShohizeiNull Then
                        ShzUICommon.SetValue(txtKaribaraiShz4, .KaribaraiShohizei)
                    End If
                    If Not .IsZeigakuHonsokuNull Then
                        ShzUICommon.SetValue(txtZeigakuHonsoku4, .ZeigakuHonsoku)
                    End If
                    If Not .IsZeigakukaniNull Then
                        ShzUICommon.SetValue(txtZeigakuKani4, .Zeigakukani)
                    End If
                    '特記事項
                    If Not .IsTokkiJikoNull Then
                        txtTokkiJiko4.Text = .TokkiJiko
                    End If
                End With
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 届出：消費税関連届出情報１：[消費税関連届出情報を表示する]
    ''' </summary>
    ''' <param name="shzTodokedeshoData">消費税届出書面データ</param>
    Private Sub ShowShzKazeiJigyoshaSentakuTodokedesho(ByVal shzTodokedeshoData As ShzKentouInputResultData)
        Try
            If shzTodokedeshoData.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Count > 0 Then
                Dim drMcKomonsakiShohiZeiTodokeInfo = shzTodokedeshoData.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo(0)
                With drMcKomonsakiShohiZeiTodokeInfo
                    If .TodokedeName = ShzKazeiJigyoshaSentakuTodokedesho Then
                        shtHonnendoInfo(1, 0).Text = Tekiyo
                    Else
                        shtHonnendoInfo(1, 0).Text = Hutekiyo
                    End If
                    '届出日
                    shtHonnendoInfo(2, 0).Value = .TeishutsuDate
                    '適用年月日
                    shtHonnendoInfo(3, 0).Value = .TekiyoDate
                End With
            Else
                ' With no rows, all three cells are set to Nothing, so nothing from an earlier
                ' fill remains in them.
                shtHonnendoInfo(1, 0).Text = Nothing
                '届出日
                shtHonnendoInfo(2, 0).Value = Nothing
                '適用年月日
                shtHonnendoInfo(3, 0).Value = Nothing
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 届出：消費税関連届出情報１：[消費税関連届出情報を表示する]
    ''' </summary>
    ''' <param name="shzTodokedeshoData">消費税届出書面データ</param>
    Private Sub ShowShzKaniKazeiseidoSentakuTodokedesho(ByVal shzTodokedeshoData As ShzKentouInputResultData)
        Try
            If shzTodokedeshoData.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Count > 0 Then
                Dim drMcKomonsakiShohiZeiTodokeInfo = shzTodokedeshoData.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo(0)
                With drMcKomonsakiShohiZeiTodokeInfo
                    If .TodokedeName = ShzKaniKazeiSeidoSentakuTodokedesho Then
                        shtHonnendoInfo(1, 1).Text = Tekiyo
                    Else
                        shtHonnendoInfo(1, 1).Text = Hutekiyo
                    End If
                    '届出日
                    shtHonnendoInfo(2, 1).Value = .TeishutsuDate
                    '適用年月日
                    shtHonnendoInfo(3, 1).Value = .TekiyoDate
                End With
            Else
                shtHonnendoInfo(1, 1).Text = Nothing
                '届出日
                shtHonnendoInfo(2, 1).Value = Nothing
                '適用年月日
                shtHonnendoInfo(3, 1).Value = Nothing
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 個別Shz：その他決算情報入力：[the set shokuin infomation of combo]
    ''' </summary>
    ''' <param name="shzShokuinData">shz shokuin data</param>
    Private Sub SetShokuinInfo(ByVal shzShokuinData As ShzKentouInputResultData)
        ' Typed row variable for the loop below; For Each casts each row of M_CmmShokuinInfo to
        ' this type.
        Dim drShokuin As ShzShokuinInfoData.M_CmmShokuinInfoRow
        Try
            ' The combo is cleared before the row count is checked, so an empty staff table leaves
            ' it without any names from this call.
            Me.cboHanteiTanto.Clear()
            If shzShokuinData.ShzShokuinInfoData.M_CmmShokuinInfo.Rows.Count > 0 Then
                ' Names are added in table row order. Rows with a null ShokuinName are skipped and
                ' repeated names are added again, so rows [A, null, A] produce the items A, A.
                For Each drShokuin In shzShokuinData.ShzShokuinInfoData.M_CmmShokuinInfo.Rows
                    If Not drShokuin.IsShokuinNameNull Then
                        Me.cboHanteiTanto.Items.Add(drShokuin.ShokuinName)
                    End If
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 個別Shz：その他決算情報入力：[the show shz kentoinfo]
    ''' </summary>
    ''' <param name="shzKentoInfoData">shz kentoinfo data</param>
    Private Sub ShowShzKentoInfo(ByVal shzKentoInfoData As ShzKentouInputResultData)
        ' Reads only row 0 of T_ShzKentoInfo and does nothing when the table is empty.
        ' HanteiTantosha is written to the Text of cboHanteiTanto, the combo whose list
        ' SetShokuinInfo builds from staff names.
        Try
            If shzKentoInfoData.ShzKentoInfoData.T_ShzKentoInfo.Rows.Count > 0 Then
                Dim drTShzKentoInfo = shzKentoInfoData.ShzKentoInfoData.T_ShzKentoInfo(0)
                With drTShzKentoInfo
                    '判定担当
                    If Not .IsHanteiTantoshaNull Then
                        cboHanteiTanto.Text = .HanteiTantosha
                    End If
                    '要否区分がTrueの場合
                    If Not .IsYohiKbnNull Then
                        ' YohiKbn True checks optYo and False checks optHi. A null YohiKbn leaves
                        ' both options as they were.
                        If .YohiKbn Then
                            optYo.Checked = True
                        Else
                            optHi.Checked = True
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region


End Class
