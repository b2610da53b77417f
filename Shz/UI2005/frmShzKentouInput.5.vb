Option Strict Off
Option Explicit On

Imports Infragistics
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzKentouInput
    Inherits FormBase

#Region " 検算入力"

    ''' <summary>
    ''' Returns the gateway's dataset after the four form lines have been merged into its table, so
    ''' the caller receives the instance the gateway produced, with edited and appended rows in it.
    ''' </summary>
    Private Function SetKomonsakiEigyosaki() As ShzKomonsakiEigyoSeisekiData

        ' Set only once all four lines have been merged. If any step throws, the exception is
        ' rethrown before this is ever returned.
        Dim retDs As ShzKomonsakiEigyoSeisekiData
        Try
            'フォームデータ → データセット
            Dim ds As ShzKomonsakiEigyoSeisekiData
            ' Receives the rows that Select matches in the update branch, and is refilled for each
            ' line that takes that branch.
            Dim dss() As DataRow
            Dim ws As Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzKentouInputBusinessLogicGW
            ' Holds the period key of the line currently being processed, and is reloaded from
            ' txtKi1 to txtKi4 at the start of each block.
            Dim buf As Integer
            ' Holds the typed row built in the insert branch before it is added to the table, and
            ' is reused for each line that inserts.
            Dim row As ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow

            '-----------------------------------------
            ds = New ShzKomonsakiEigyoSeisekiData
            Dim ind As New ShzKentouInputResultData
            ' The gateway is created per call and queried once. Its result, taken for the current
            ' UserContext, is the base table that every later step edits.
            ws = New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzKentouInputBusinessLogicGW
            '-----------------------------------------
            ds = ws.GetKomonsakiEigyoSeisekiData(UserContext)

            '-----------------------------------------
            '1行目の処理
            buf = NullReplace.NInt(txtKi1.Value)
            If buf > 0 Then
                ' A False result from CheckKisu takes the update branch, which edits rows already
                ' present. Any other result builds a new row for this key.
                If CheckKisu(ds, buf) = False Then
                    ' The filter is built from the integer key, so buf = 3 gives "Kisu=3", a
                    ' numeric comparison. If nothing matches, the array is empty, the loop below
                    ' runs zero times and the line's input is not stored.
                    dss = ds.Tables(0).Select(String.Format("Kisu={0}", buf))
                    ' Every row that shares the key receives the same values from this form line.
                    For Counter As Integer = 0 To dss.Length - 1 Step 1
                        With dss(Counter)
                            ' Ownership columns are overwritten from the current context on every
                            ' matched row, not only on new ones.
                            .Item("JimushoID") = UserContext.JimushoID
                            .Item("NaibuID") = UserContext.Komonsaki.NaibuID
                            ' Rewrites the key with the same value used in the filter, so the row
                            ' keeps matching "Kisu=" for the later blocks.
                            .Item("Kisu") = buf
                            ' DateTime.MinValue marks an unset picker. In that case the row keeps
                            ' the start date it already had.
                            If Not txtJi1.Value = DateTime.MinValue Then
                                .Item("KishuHiduke") = txtJi1.Value
                            End If
                            If Not txtItaru1.Value = DateTime.MinValue Then
                                .Item("KimatsuHiduke") = txtItaru1.Value
                            End If
                            ' The option buttons map to a code: optHonsoku1 gives "2", optKani1
                            ' gives "1", and neither checked gives "0". This mapping must stay the
                            ' same as in the insert branch and in the other three lines.
                            If optHonsoku1.Checked Then
                                .Item("KazeiKbn") = "2"
                            ElseIf optKani1.Checked Then
                                .Item("KazeiKbn") = "1"
                            Else
                                .Item("KazeiKbn") = "0"
                            End If
                            .Item("JigyoKbn1") = chkDai1shu1.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn2") = chkDai2shu1.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn3") = chkDai3shu1.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn4") = chkDai4shu1.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn5") = chkDai5shu1.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn6") = chkDai6shu1.Checked   'Boolean-Defalt Val=False

                            'add 2008.07.23
                            '項目追加
                            .Item("KazeiUriage") = NullReplace.NDec(txtKazeiUriage1.Value)                '課税売上高（税込）
                            ' Each amount column is filled from its own line-1 box through
                            ' NullReplace.NDec, and the stored value is replaced even when the
                            ' box's value is unchanged.
                            .Item("KamikiKazeiUriage") = NullReplace.NDec(txtKamikiKazeiUriage1.Value)        '課税売上高（税込）（前期>1年のみ）
                            .Item("KamikiKyuyoShiharaiGaku") = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku1.Value)  '給与等支払額（前期>1年のみ）
                            .Item("KariukeShohizei") = NullReplace.NDec(txtKariukeShz1.Value)                '仮受消費税
                            .Item("KazeiShiire") = NullReplace.NDec(txtKazeiShire1.Value)                  '課税仕入れ金額（税込）
                            .Item("Setsubitoshi") = NullReplace.NDec(txtSetsubiToshi1.Value)               '設備投資額（税込）
                            .Item("KaribaraiShohizei") = NullReplace.NDec(txtKaribaraiShz1.Value)             '仮払消費税
                            .Item("ZeigakuHonsoku") = NullReplace.NDec(txtZeigakuHonsoku1.Value)             '（参考）納付すべき消費税額（本則課税）
                            .Item("Zeigakukani") = NullReplace.NDec(txtZeigakuKani1.Value)                 '（参考）納付すべき消費税額（簡易課税）
                            ' The remarks column takes the box's Text rather than its Value, so it
                            ' is stored as a string.
                            .Item("TokkiJiko") = txtTokkiJiko1.Text                           '特記事項

                            ' Stamps the current user on each edited row, so the update branch and
                            ' the insert branch record the same user.
                            .Item("LastUpdateUserID") = UserContext.User.UserID

                        End With
                    Next
                    ' AcceptChanges marks every row in Tables(0) as Unchanged, not only the rows
                    ' edited here. The order of the four blocks therefore decides which appended
                    ' rows are still in the Added state when the dataset is returned.
                    ds.Tables(0).AcceptChanges()
                Else
                    '＊注　入力されたデータ（会計期間)がDBにある場合はNUPDATE
                    'ない場合はINSERTする場合の処理
                    'コマンドが"Insert"or"Update"

                    row = ds.M_CmmKomonsakiEigyoSeiseki.NewM_CmmKomonsakiEigyoSeisekiRow
                    ' The new row is detached until AddM_CmmKomonsakiEigyoSeisekiRow runs below.
                    ' The update branch reaches the table by position through Tables(0), while
                    ' this branch uses the typed table member.
                    With row
                        .JimushoID = UserContext.JimushoID
                        .NaibuID = UserContext.Komonsaki.NaibuID
                        .Kisu = buf
                        ' When the picker holds DateTime.MinValue the property is not assigned, so
                        ' the new row keeps whatever its start-date column holds by default.
                        If Not txtJi1.Value = DateTime.MinValue Then
                            .KishuHiduke = txtJi1.Value
                        End If
                        If Not txtItaru1.Value = DateTime.MinValue Then
                            .KimatsuHiduke = txtItaru1.Value
                        End If
                        ' Same mapping as the update branch: "2", "1" or "0" depending on which of
                        ' the two option buttons is checked.
                        If optHonsoku1.Checked Then
                            .KazeiKbn = "2"
                        ElseIf optKani1.Checked Then
                            .KazeiKbn = "1"
                        Else
                            .KazeiKbn = "0"
                        End If
                        ' Uses the typed Boolean properties, which set the same columns the update
                        ' branch writes by name.
                        .JigyoKbn1 = chkDai1shu1.Checked
                        .JigyoKbn2 = chkDai2shu1.Checked
                        .JigyoKbn3 = chkDai3shu1.Checked
                        .JigyoKbn4 = chkDai4shu1.Checked
                        .JigyoKbn5 = chkDai5shu1.Checked
                        .JigyoKbn6 = chkDai6shu1.Checked

                        ' The amount fields go through NullReplace.NDec in the same order as in
                        ' the update branch, so both branches fill the same set of columns.
                        .KazeiUriage = NullReplace.NDec(txtKazeiUriage1.Value)                '課税売上高（税込）
                        .KamikiKazeiUriage = NullReplace.NDec(txtKamikiKazeiUriage1.Value)        '課税売上高（税込）（前期>1年のみ）
                        .KamikiKyuyoShiharaiGaku = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku1.Value)  '給与等支払額（前期>1年のみ）
                        .KariukeShohizei = NullReplace.NDec(txtKariukeShz1.Value)                '仮受消費税
                        .KazeiShiire = NullReplace.NDec(txtKazeiShire1.Value)                  '課税仕入れ金額（税込）
                        .Setsubitoshi = NullReplace.NDec(txtSetsubiToshi1.Value)               '設備投資額（税込）
                        .KaribaraiShohizei = NullReplace.NDec(txtKaribaraiShz1.Value)             '仮払消費税
                        .ZeigakuHonsoku = NullReplace.NDec(txtZeigakuHonsoku1.Value)             '（参考）納付すべき消費税額（本則課税）
                        .Zeigakukani = NullReplace.NDec(txtZeigakuKani1.Value)                 '（参考）納付すべき消費税額（簡易課税）
                        .TokkiJiko = txtTokkiJiko1.Text                           '特記事項

                        ' As in the update branch, the current user is recorded on the new row.
                        .LastUpdateUserID = UserContext.User.UserID

                    End With

                    ' Attaching the row puts it in the Added state. A later block that takes the
                    ' update branch calls AcceptChanges on the same table, and that call also
                    ' changes this row's state.
                    ds.M_CmmKomonsakiEigyoSeiseki.AddM_CmmKomonsakiEigyoSeisekiRow(row)
                End If        'data
            End If  '<---buf
            '----------------------------------------
            '2行目の処理　
            buf = NullReplace.NInt(txtKi2.Value)
            If buf > 0 Then
                If CheckKisu(ds, buf) = False Then
                    dss = ds.Tables(0).Select(String.Format("Kisu={0}", buf))
                    For Counter As Integer = 0 To dss.Length - 1 Step 1
                        With dss(Counter)
                            .Item("JimushoID") = UserContext.JimushoID
                            .Item("NaibuID") = UserContext.Komonsaki.NaibuID
                            .Item("Kisu") = buf
                            ' The dates come from txtJi2 and txtItaru2 and are written only when
                            ' they differ from DateTime.MinValue.
                            If Not txtJi2.Value = DateTime.MinValue Then
                                .Item("KishuHiduke") = txtJi2.Value
                            End If
                            If Not txtItaru2.Value = DateTime.MinValue Then
                                .Item("KimatsuHiduke") = txtItaru2.Value
                            End If
                            ' The tax code is again "2" for optHonsoku2, "1" for optKani2 and "0"
                            ' otherwise.
                            If optHonsoku2.Checked Then
                                .Item("KazeiKbn") = "2"
                            ElseIf optKani2.Checked Then
                                .Item("KazeiKbn") = "1"
                            Else
                                .Item("KazeiKbn") = "0"
                            End If
                            ' Checkboxes chkDai1shu2 to chkDai6shu2 feed the six flags in order.
                            .Item("JigyoKbn1") = chkDai1shu2.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn2") = chkDai2shu2.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn3") = chkDai3shu2.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn4") = chkDai4shu2.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn5") = chkDai5shu2.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn6") = chkDai6shu2.Checked   'Boolean-Defalt Val=False

                            .Item("KazeiUriage") = NullReplace.NDec(txtKazeiUriage2.Value)                '課税売上高（税込）
                            .Item("KamikiKazeiUriage") = NullReplace.NDec(txtKamikiKazeiUriage2.Value)        '課税売上高（税込）（前期>1年のみ）
                            .Item("KamikiKyuyoShiharaiGaku") = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku2.Value)  '給与等支払額（前期>1年のみ）
                            .Item("KariukeShohizei") = NullReplace.NDec(txtKariukeShz2.Value)                '仮受消費税
                            .Item("KazeiShiire") = NullReplace.NDec(txtKazeiShire2.Value)                  '課税仕入れ金額（税込）
                            .Item("Setsubitoshi") = NullReplace.NDec(txtSetsubiToshi2.Value)               '設備投資額（税込）
                            .Item("KaribaraiShohizei") = NullReplace.NDec(txtKaribaraiShz2.Value)             '仮払消費税
                            .Item("ZeigakuHonsoku") = NullReplace.NDec(txtZeigakuHonsoku2.Value)             '（参考）納付すべき消費税額（本則課税）
                            .Item("Zeigakukani") = NullReplace.NDec(txtZeigakuKani2.Value)                 '（参考）納付すべき消費税額（簡易課税）
                            .Item("TokkiJiko") = txtTokkiJiko2.Text                           '特記事項

                            .Item("LastUpdateUserID") = UserContext.User.UserID
                        End With
                    Next
                    ds.Tables(0).AcceptChanges()
                Else
                    '＊注　入力されたデータ（会計期間)がDBにある場合はNUPDATE
                    'ない場合はINSERTする場合の処理
                    'コマンドが"Insert"or"Update"
                    'add 2008.07.23

                    row = ds.M_CmmKomonsakiEigyoSeiseki.NewM_CmmKomonsakiEigyoSeisekiRow
                    With row
                        .JimushoID = UserContext.JimushoID
                        .NaibuID = UserContext.Komonsaki.NaibuID
                        .Kisu = buf
                        ' The same MinValue check applies to the start date and the end date.
                        If Not txtJi2.Value = DateTime.MinValue Then
                            .KishuHiduke = txtJi2.Value
                        End If
                        If Not txtItaru2.Value = DateTime.MinValue Then
                            .KimatsuHiduke = txtItaru2.Value
                        End If
                        ' The tax-code mapping repeats here, and any change to the codes has to be
                        ' made in all eight places.
                        If optHonsoku2.Checked Then
                            .KazeiKbn = "2"
                        ElseIf optKani2.Checked Then
                            .KazeiKbn = "1"
                        Else
                            .KazeiKbn = "0"
                        End If
                        ' Line-2 checkboxes map to JigyoKbn1 through JigyoKbn6.
                        .JigyoKbn1 = chkDai1shu2.Checked
                        .JigyoKbn2 = chkDai2shu2.Checked
                        .JigyoKbn3 = chkDai3shu2.Checked
                        .JigyoKbn4 = chkDai4shu2.Checked
                        .JigyoKbn5 = chkDai5shu2.Checked
                        .JigyoKbn6 = chkDai6shu2.Checked

                        .KazeiUriage = NullReplace.NDec(txtKazeiUriage2.Value)                '課税売上高（税込）
                        .KamikiKazeiUriage = NullReplace.NDec(txtKamikiKazeiUriage2.Value)        '課税売上高（税込）（前期>1年のみ）
                        .KamikiKyuyoShiharaiGaku = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku2.Value)  '給与等支払額（前期>1年のみ）
                        .KariukeShohizei = NullReplace.NDec(txtKariukeShz2.Value)                '仮受消費税
                        .KazeiShiire = NullReplace.NDec(txtKazeiShire2.Value)                  '課税仕入れ金額（税込）
                        .Setsubitoshi = NullReplace.NDec(txtSetsubiToshi2.Value)               '設備投資額（税込）
                        .KaribaraiShohizei = NullReplace.NDec(txtKaribaraiShz2.Value)             '仮払消費税
                        .ZeigakuHonsoku = NullReplace.NDec(txtZeigakuHonsoku2.Value)             '（参考）納付すべき消費税額（本則課税）
                        .Zeigakukani = NullReplace.NDec(txtZeigakuKani2.Value)                 '（参考）納付すべき消費税額（簡易課税）
                        .TokkiJiko = txtTokkiJiko2.Text                           '特記事項

                        .LastUpdateUserID = UserContext.User.UserID
                    End With

                    ds.M_CmmKomonsakiEigyoSeiseki.AddM_CmmKomonsakiEigyoSeisekiRow(row)
                End If        'data
            End If
            '----------------------------------------
            '3行目の処理
            buf = NullReplace.NInt(txtKi3.Value)
            If buf > 0 Then
                If CheckKisu(ds, buf) = False Then
                    ' Matches every row whose key equals the line-3 value. An empty match leaves
                    ' the table untouched apart from the AcceptChanges call below.
                    dss = ds.Tables(0).Select(String.Format("Kisu={0}", buf))
                    For Counter As Integer = 0 To dss.Length - 1 Step 1
                        With dss(Counter)
                            .Item("JimushoID") = UserContext.JimushoID
                            .Item("NaibuID") = UserContext.Komonsaki.NaibuID
                            .Item("Kisu") = buf
                            ' txtJi3 and txtItaru3 are written only when they are not
                            ' DateTime.MinValue.
                            If Not txtJi3.Value = DateTime.MinValue Then
                                .Item("KishuHiduke") = txtJi3.Value
                            End If
                            If Not txtItaru3.Value = DateTime.MinValue Then
                                .Item("KimatsuHiduke") = txtItaru3.Value
                            End If
                            If optHonsoku3.Checked Then
                                .Item("KazeiKbn") = "2"
                            ElseIf optKani3.Checked Then
                                .Item("KazeiKbn") = "1"
                            Else
                                .Item("KazeiKbn") = "0"
                            End If

                            .Item("JigyoKbn1") = chkDai1shu3.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn2") = chkDai2shu3.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn3") = chkDai3shu3.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn4") = chkDai4shu3.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn5") = chkDai5shu3.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn6") = chkDai6shu3.Checked   'Boolean-Defalt Val=False

                            'add 2008.07.23
                            '項目追加
                            .Item("KazeiUriage") = NullReplace.NDec(txtKazeiUriage3.Value)                '課税売上高（税込）
                            ' The remaining line-3 amounts map one box to one column.
                            .Item("KamikiKazeiUriage") = NullReplace.NDec(txtKamikiKazeiUriage3.Value)        '課税売上高（税込）（前期>1年のみ）
                            .Item("KamikiKyuyoShiharaiGaku") = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku3.Value)  '給与等支払額（前期>1年のみ）
                            .Item("KariukeShohizei") = NullReplace.NDec(txtKariukeShz3.Value)                '仮受消費税
                            .Item("KazeiShiire") = NullReplace.NDec(txtKazeiShire3.Value)                  '課税仕入れ金額（税込）
                            .Item("Setsubitoshi") = NullReplace.NDec(txtSetsubiToshi3.Value)               '設備投資額（税込）
                            .Item("KaribaraiShohizei") = NullReplace.NDec(txtKaribaraiShz3.Value)             '仮払消費税
                            .Item("ZeigakuHonsoku") = NullReplace.NDec(txtZeigakuHonsoku3.Value)             '（参考）納付すべき消費税額（本則課税）
                            .Item("Zeigakukani") = NullReplace.NDec(txtZeigakuKani3.Value)                 '（参考）納付すべき消費税額（簡易課税）
                            .Item("TokkiJiko") = txtTokkiJiko3.Text                           '特記事項

                            ' Stamps the current user on each matched row.
                            .Item("LastUpdateUserID") = UserContext.User.UserID
                        End With
                    Next
                    ' Commits the pending state of every row in the table.
                    ds.Tables(0).AcceptChanges()
                Else
                    '＊注　入力されたデータ（会計期間)がDBにある場合はNUPDATE
                    'ない場合はINSERTする場合の処理
                    'コマンドが"Insert"or"Update"
                    'add 2008.07.23

                    row = ds.M_CmmKomonsakiEigyoSeiseki.NewM_CmmKomonsakiEigyoSeisekiRow
                    With row
                        .JimushoID = UserContext.JimushoID
                        .NaibuID = UserContext.Komonsaki.NaibuID
                        .Kisu = buf
                        ' The same unset-date rule applies here as in the earlier lines.
                        If Not txtJi3.Value = DateTime.MinValue Then
                            .KishuHiduke = txtJi3.Value
                        End If
                        If Not txtItaru3.Value = DateTime.MinValue Then
                            .KimatsuHiduke = txtItaru3.Value
                        End If
                        If optHonsoku3.Checked Then
                            .KazeiKbn = "2"
                        ElseIf optKani3.Checked Then
                            .KazeiKbn = "1"
                        Else
                            .KazeiKbn = "0"
                        End If

                        ' Checkbox values are copied directly into the typed flag properties.
                        .JigyoKbn1 = chkDai1shu3.Checked
                        .JigyoKbn2 = chkDai2shu3.Checked
                        .JigyoKbn3 = chkDai3shu3.Checked
                        .JigyoKbn4 = chkDai4shu3.Checked
                        .JigyoKbn5 = chkDai5shu3.Checked
                        .JigyoKbn6 = chkDai6shu3.Checked

                        'add 2008.07.23
                        '項目追加
                        .KazeiUriage = NullReplace.NDec(txtKazeiUriage3.Value)                '課税売上高（税込）
                        ' These assignments mirror the named-column assignments of the line-3
                        ' update branch.
                        .KamikiKazeiUriage = NullReplace.NDec(txtKamikiKazeiUriage3.Value)        '課税売上高（税込）（前期>1年のみ）
                        .KamikiKyuyoShiharaiGaku = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku3.Value)  '給与等支払額（前期>1年のみ）
                        .KariukeShohizei = NullReplace.NDec(txtKariukeShz3.Value)                '仮受消費税
                        .KazeiShiire = NullReplace.NDec(txtKazeiShire3.Value)                  '課税仕入れ金額（税込）
                        .Setsubitoshi = NullReplace.NDec(txtSetsubiToshi3.Value)               '設備投資額（税込）
                        .KaribaraiShohizei = NullReplace.NDec(txtKaribaraiShz3.Value)             '仮払消費税
                        .ZeigakuHonsoku = NullReplace.NDec(txtZeigakuHonsoku3.Value)             '（参考）納付すべき消費税額（本則課税）
                        .Zeigakukani = NullReplace.NDec(txtZeigakuKani3.Value)                 '（参考）納付すべき消費税額（簡易課税）
                        .TokkiJiko = txtTokkiJiko3.Text                           '特記事項

                        .LastUpdateUserID = UserContext.User.UserID
                    End With

                    ds.M_CmmKomonsakiEigyoSeiseki.AddM_CmmKomonsakiEigyoSeisekiRow(row)
                End If

            End If
            '----------------------------------------
            '4行目の処理
            buf = NullReplace.NInt(txtKi4.Value)
            If buf > 0 Then
                ' Same branch choice as the other lines, evaluated after the first three lines
                ' have changed the table.
                If CheckKisu(ds, buf) = False Then
                    dss = ds.Tables(0).Select(String.Format("Kisu={0}", buf))
                    For Counter As Integer = 0 To dss.Length - 1 Step 1
                        With dss(Counter)
                            .Item("JimushoID") = UserContext.JimushoID
                            .Item("NaibuID") = UserContext.Komonsaki.NaibuID
                            .Item("Kisu") = buf
                            ' The dates come from txtJi4 and txtItaru4 and are skipped when they
                            ' equal DateTime.MinValue.
                            If Not txtJi4.Value = DateTime.MinValue Then
                                .Item("KishuHiduke") = txtJi4.Value
                            End If
                            If Not txtItaru4.Value = DateTime.MinValue Then
                                .Item("KimatsuHiduke") = txtItaru4.Value
                            End If
                            If optHonsoku4.Checked Then
                                .Item("KazeiKbn") = "2"
                            ElseIf optKani4.Checked Then
                                .Item("KazeiKbn") = "1"
                            Else
                                .Item("KazeiKbn") = "0"
                            End If

                            .Item("JigyoKbn1") = chkDai1shu4.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn2") = chkDai2shu4.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn3") = chkDai3shu4.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn4") = chkDai4shu4.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn5") = chkDai5shu4.Checked   'Boolean-Defalt Val=False
                            .Item("JigyoKbn6") = chkDai6shu4.Checked   'Boolean-Defalt Val=False

                            'add 2008.07.23
                            '項目追加
                            .Item("KazeiUriage") = NullReplace.NDec(txtKazeiUriage4.Value)                '課税売上高（税込）
                            ' The line-4 amount boxes fill their matching columns through NDec.
                            .Item("KamikiKazeiUriage") = NullReplace.NDec(txtKamikiKazeiUriage4.Value)        '課税売上高（税込）（前期>1年のみ）
                            .Item("KamikiKyuyoShiharaiGaku") = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku4.Value)  '給与等支払額（前期>1年のみ）
                            .Item("KariukeShohizei") = NullReplace.NDec(txtKariukeShz4.Value)                '仮受消費税
                            .Item("KazeiShiire") = NullReplace.NDec(txtKazeiShire4.Value)                  '課税仕入れ金額（税込）
                            .Item("Setsubitoshi") = NullReplace.NDec(txtSetsubiToshi4.Value)               '設備投資額（税込）
                            .Item("KaribaraiShohizei") = NullReplace.NDec(txtKaribaraiShz4.Value)             '仮払消費税
                            .Item("ZeigakuHonsoku") = NullReplace.NDec(txtZeigakuHonsoku4.Value)             '（参考）納付すべき消費税額（本則課税）
                            .Item("Zeigakukani") = NullReplace.NDec(txtZeigakuKani4.Value)                 '（参考）納付すべき消費税額（簡易課税）
                            .Item("TokkiJiko") = txtTokkiJiko4.Text                           '特記事項

                            .Item("LastUpdateUserID") = UserContext.User.UserID
                        End With
                    Next
                    ' This is the last possible AcceptChanges call. Only rows appended after the
                    ' last update branch that ran reach the caller still in the Added state.
                    ds.Tables(0).AcceptChanges()
                Else
                    '＊注　入力されたデータ（会計期間)がDBにある場合はNUPDATE
                    'ない場合はINSERTする場合の処理
                    'コマンドが"Insert"or"Update"
                    'add 2008.07.23

                    row = ds.M_CmmKomonsakiEigyoSeiseki.NewM_CmmKomonsakiEigyoSeisekiRow
                    ' Builds the line-4 row in the same way as the earlier insert branches.
                    With row
                        .JimushoID = UserContext.JimushoID
                        .NaibuID = UserContext.Komonsaki.NaibuID
                        .Kisu = buf
                        ' When the date pickers are unset, the new row keeps its default date
                        ' columns.
                        If Not txtJi4.Value = DateTime.MinValue Then
                            .KishuHiduke = txtJi4.Value
                        End If
                        If Not txtItaru4.Value = DateTime.MinValue Then
                            .KimatsuHiduke = txtItaru4.Value
                        End If
                        ' The mapping matches the one used for the other three lines.
                        If optHonsoku4.Checked Then
                            .KazeiKbn = "2"
                        ElseIf optKani4.Checked Then
                            .KazeiKbn = "1"
                        Else
                            .KazeiKbn = "0"
                        End If

                        ' Line-4 checkboxes are copied into the six typed flags.
                        .JigyoKbn1 = chkDai1shu4.Checked
                        .JigyoKbn2 = chkDai2shu4.Checked
                        .JigyoKbn3 = chkDai3shu4.Checked
                        .JigyoKbn4 = chkDai4shu4.Checked
                        .JigyoKbn5 = chkDai5shu4.Checked
                        .JigyoKbn6 = chkDai6shu4.Checked

                        'add 2008.07.23
                        '項目追加
                        .KazeiUriage = NullReplace.NDec(txtKazeiUriage4.Value)                '課税売上高（税込）
                        ' These amounts correspond field for field with the line-4 update branch.
                        .KamikiKazeiUriage = NullReplace.NDec(txtKamikiKazeiUriage4.Value)        '課税売上高（税込）（前期>1年のみ）
                        .KamikiKyuyoShiharaiGaku = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku4.Value)  '給与等支払額（前期>1年のみ）
                        .KariukeShohizei = NullReplace.NDec(txtKariukeShz4.Value)                '仮受消費税
                        .KazeiShiire = NullReplace.NDec(txtKazeiShire4.Value)                  '課税仕入れ金額（税込）
                        .Setsubitoshi = NullReplace.NDec(txtSetsubiToshi4.Value)               '設備投資額（税込）
                        .KaribaraiShohizei = NullReplace.NDec(txtKaribaraiShz4.Value)             '仮払消費税
                        .ZeigakuHonsoku = NullReplace.NDec(txtZeigakuHonsoku4.Value)             '（参考）納付すべき消費税額（本則課税）
                        .Zeigakukani = NullReplace.NDec(txtZeigakuKani4.Value)                 '（参考）納付すべき消費税額（簡易課税）
                        .TokkiJiko = txtTokkiJiko4.Text                           '特記事項

                        .LastUpdateUserID = UserContext.User.UserID
                    End With

                    ' Appends the final new row, which stays in the Added state because no later
                    ' block runs.
                    ds.M_CmmKomonsakiEigyoSeiseki.AddM_CmmKomonsakiEigyoSeisekiRow(row)
                End If
            End If
            ' Reached only when all four blocks finish without an exception, and it hands back the
            ' dataset the gateway returned.
            retDs = ds
        Catch ex As Exception
            ' Any failure, from the gateway call through the last assignment, propagates to the
            ' caller, so no partially merged dataset is returned.
            Throw ex
        End Try
        ' Returns the merged dataset, the same reference that ds holds.
        Return retDs
    End Function

#End Region '検算入力

End Class
