' Moves the figures of one consumption-tax form between the shared typed dataset and this page's
' text boxes, and checks taxable sales before a recalculation. ShowData fills the controls from
' the first row of each table. It registers some boxes with the overwrite controller, then
' enables, disables or clears field groups by the pattern GetEnabledPattern returns. SetData finds
' or creates the single form row and passes it to SetFhyo2IppanRowData, which writes the controls
' back. The test formKbn "1" with HojinKojinKbn decides in both directions whether amounts 1 and 8
' go through the overwrite controller, so both methods must keep that test identical.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Exceptions
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Library

Partial Public Class frmShzFuhyo2
    Inherits frmShzTreePageBase

    ''' <summary>
    ''' Created with this form. ShowData registers boxes with it, each with its row value and its
    ''' Kbn column. SetFhyo2IppanRowData writes those same boxes back and stores each one's
    ''' IsOverWrite flag in the matching Kbn column.
    ''' </summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)                            ' 内部処理管理クラス

    ''' <summary>
    ''' 様式2．計算対象となる消費税情報を確認します。
    ''' ※税額について消費税申告書(一般用)アノ表作成画面の以下フィールドが入力されているか確認します。
    '''  ・Fhyo2Kingaku1    課税標準額
    '''  ・Fhyo2Kingaku8    課税売上のみに課税される消費税額(経過措置) 
    ''' 
    ''' </summary>
    ''' <returns></returns>
    Protected Overrides Function PageCheck() As Boolean

        ' 課税売上高の対象外を受け入れるか
        Dim strMsgID As String = ShzUICommon.CheckKazeiUriage( _
                                            UserContext, Me.m_CommonDS.ShzShinkokushoIppanData, Me.m_CommonDS.ShzFhyo2IppanData)

        ' Only set when the user accepts the change, and then only if GetShinkokushoIppan finds
        ' the page.
        Dim shinkokushoIppan As frmShzShinkokushoIppan

        ' Turns the check result into a message ID. For example, "2" becomes "Shz_Con_95PerUnder",
        ' while any code other than "1" or "2" leaves the ID empty and no message is shown.
        Select Case strMsgID
            Case "1"
                strMsgID = "Shz_Con_5OkuOver"
            Case "2"
                strMsgID = "Shz_Con_95PerUnder"
            Case Else
                strMsgID = ""
        End Select

        ' A message is shown only when the check returned "1" or "2".
        If strMsgID <> "" Then

            ' The name is passed as an argument to the confirmation message, so it reflects the
            ' current ShirekojoAnbunKbn value.
            Dim anbunName As String = ShzUICommon.GetShirekojoAnbunKbnName(Me.m_CommonDS.ShzKomonsakiInfoData)

            ' Yes changes the calculation method on the return row. Any other answer leaves the
            ' data untouched.
            If ShzUICommon.ShowConfirmMessage(Me.ParentForm, strMsgID, "Keisan", anbunName) = Windows.Forms.DialogResult.Yes Then
                ' 前段を適用する

                Dim shinkokushoIppanRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow = _
                    Me.m_CommonDS.ShzShinkokushoIppanData.T_ShzShinkokushoIppan(0)
                ' Indexing with (0) needs at least one row in both tables; an empty table raises
                ' an exception here instead of returning Nothing.
                Dim komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = _
                    Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

                ' The Boolean ShirekojoAnbunKbn decides the code. For example, True stores "1" and
                ' False stores "2" in KoujoZeigakuCalc.
                If komonsakiInfoRow.ShirekojoAnbunKbn = True Then
                    shinkokushoIppanRow.KoujoZeigakuCalc = "1"
                Else
                    shinkokushoIppanRow.KoujoZeigakuCalc = "2"
                End If

                ' The return page is refreshed from the changed dataset so it shows the new
                ' calculation method.
                shinkokushoIppan = Me.GetShinkokushoIppan(Me.ParentForm)

                ' GetShinkokushoIppan can yield Nothing, and the refresh is simply skipped in that
                ' case.
                If Not shinkokushoIppan Is Nothing Then
                    shinkokushoIppan.ShowData()
                End If

                ' After accepting the change, the method returns False, the same value as the
                ' no-message path.
                Return False
            Else
                ' Declining moves focus to the taxable sales box. This is the only path that
                ' returns True.
                Me.txtKazeiUriagegaku.Focus()
                Return True
            End If

        End If

        ' No message was needed, because the check returned neither "1" nor "2".
        Return False
    End Function

    ''' <summary>
    ''' 画面データ表示(DtaSetからコントロールへ)
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()
        ' Each row lookup below falls back to a fresh row when its table is empty, so the display
        ' works before any data exists.
        Try

            ' 最新データは先頭になるので取得
            Dim kazeiUriageRow As ShzKazeiUriageData.T_ShzKazeiUriageRow


            ' A row from NewT_ShzKazeiUriageRow is detached and never added to the table here.
            ' Only SetData adds a form row to the dataset.
            If m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.Count = 0 Then
                kazeiUriageRow = m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
            Else
                kazeiUriageRow = m_CommonDS.ShzKazeiUriageData.T_ShzKazeiUriage(0)
            End If

            Dim fuhyo2Row As ShzFhyo2IppanData.T_ShzFhyo2IppanRow

            ' An empty table gives a detached row whose amount columns are null, so every nullable
            ' box below is cleared.
            If Me.m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan.Count = 0 Then
                fuhyo2Row = Me.m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan.NewT_ShzFhyo2IppanRow
            Else
                fuhyo2Row = Me.m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan(0)
            End If

            '----------------------------------------------------------------
            ' 個人・法人区分を設定
            '----------------------------------------------------------------
            Dim komonInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

            ' The same detached-row fallback applies to the client row. Its HojinKojinKbn and the
            ' enabling pattern then come from column defaults.
            If Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count = 0 Then
                komonInfo = CType(Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow, ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow)
            Else
                komonInfo = Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            End If

            ' Must be set before the formKbn test below, which combines the two values.
            Me.HojinKojinKbn = komonInfo.HojinKojinKbn

            ' This requires the parent form to be a frmShzTreeInputBase and its holder to be a
            ' GeneralDataHolder. With no holder, formKbn keeps whatever value it already had.
            Dim holder As DataHolder = CType(Me.ParentForm, frmShzTreeInputBase).DataHolder

            If Not holder Is Nothing Then
                'formkbn 1：様式2．計算対象となる消費税情報を確認します。 = 税額より再計算した場合
                Me.formKbn = Convert.ToString(CType(holder, GeneralDataHolder).GeneralData(0))
            End If

            ' The same test is repeated in SetFhyo2IppanRowData. If the two disagree, amounts 1
            ' and 8 are written back in a different mode from the one they were shown in.
            If formKbn.Equals("1") AndAlso HojinKojinKbn Then
                ' In this mode the two boxes are managed by the overwrite controller. The column
                ' value is passed twice, along with its Kbn flag column.
                Me.shzOverWriteControler.Add(Me.txtKazeiUriagegaku, fuhyo2Row("Fhyo2Kingaku1"), fuhyo2Row("Fhyo2Kingaku1"), fuhyo2Row("Fhyo2Kingaku1Kbn"))
                Me.shzOverWriteControler.Add(Me.txtKazeiSiharaiTaika, fuhyo2Row("Fhyo2Kingaku8"), fuhyo2Row("Fhyo2Kingaku8"), fuhyo2Row("Fhyo2Kingaku8Kbn"))
            Else
                'OVERWRITE
                UIUtil.SetResultTextState(Me.txtKazeiUriagegaku, TextState.Normal)
                ' Otherwise both boxes are returned to the normal text state and loaded directly
                ' from the row.
                UIUtil.SetResultTextState(Me.txtKazeiSiharaiTaika, TextState.Normal)

                ' Reapplies focus colours to whichever of the two boxes is active, so the focused
                ' box keeps its focus look after its text state is set.
                If Me.ActiveControl Is Me.txtKazeiUriagegaku Then
                    Me.txtKazeiUriagegaku.ForeColor = Me.txtKazeiUriagegaku.FocusForeColor
                    Me.txtKazeiUriagegaku.BackColor = Me.txtKazeiUriagegaku.FocusBackColor
                ElseIf Me.ActiveControl Is Me.txtKazeiSiharaiTaika Then
                    Me.txtKazeiSiharaiTaika.ForeColor = Me.txtKazeiSiharaiTaika.FocusForeColor
                    Me.txtKazeiSiharaiTaika.BackColor = Me.txtKazeiSiharaiTaika.FocusBackColor
                End If

                ' A null column clears the box. Otherwise the value is assigned and also passed to
                ' SetValue.
                If fuhyo2Row.IsFhyo2Kingaku1Null Then
                    txtKazeiUriagegaku.Clear()
                Else
                    txtKazeiUriagegaku.Value = fuhyo2Row.Fhyo2Kingaku1
                    ShzUICommon.SetValue(txtKazeiUriagegaku, fuhyo2Row.Fhyo2Kingaku1)
                End If

                If fuhyo2Row.IsFhyo2Kingaku8Null Then
                    txtKazeiSiharaiTaika.Clear()
                Else
                    txtKazeiSiharaiTaika.Value = fuhyo2Row.Fhyo2Kingaku8
                    ShzUICommon.SetValue(txtKazeiSiharaiTaika, fuhyo2Row.Fhyo2Kingaku8)
                End If


            End If

            ' Each nullable amount is cleared when null or shown through SetValue.
            ' SetFhyo2IppanRowData writes these same columns back as null when a box is empty.
            With fuhyo2Row

                If .IsFhyo2Kingaku2Null Then
                    txtMenzeiUriagegaku.Clear()
                Else
                    txtMenzeiUriagegaku.Value = .Fhyo2Kingaku2
                    ShzUICommon.SetValue(txtMenzeiUriagegaku, .Fhyo2Kingaku2)
                End If

                If .IsFhyo2Kingaku3Null Then
                    txtHikazeiYushutsukin.Clear()
                Else
                    ShzUICommon.SetValue(txtHikazeiYushutsukin, .Fhyo2Kingaku3)
                End If

                If .IsFhyo2Kingaku6Null Then
                    txtHikazeiUriagedaka.Clear()
                Else
                    ShzUICommon.SetValue(txtHikazeiUriagedaka, .Fhyo2Kingaku6)
                End If

                If .IsFhyo2Kingaku10Null Then
                    txtKazeikamotsuSyohizeigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtKazeikamotsuSyohizeigaku, .Fhyo2Kingaku10)
                End If

                If .IsFhyo2Kingaku11Null Then
                    txtSyohizeigakuTyoseigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtSyohizeigakuTyoseigaku, .Fhyo2Kingaku11)
                End If

                If .IsFhyo2Kingaku14Null Then
                    txtKazeiUriageNomi.Clear()
                Else
                    ShzUICommon.SetValue(txtKazeiUriageNomi, .Fhyo2Kingaku14)
                End If

                If .IsFhyo2Kingaku15Null Then
                    txtKazeiHikazeiKyotsu.Clear()
                Else
                    ShzUICommon.SetValue(txtKazeiHikazeiKyotsu, .Fhyo2Kingaku15)
                End If

                If .IsFhyo2Kingaku18Null Then
                    txtShohizeigakuTyoseigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtShohizeigakuTyoseigaku, .Fhyo2Kingaku18)
                End If

                If .IsFhyo2Kingaku19Null Then
                    txtTenyoTyoseigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtTenyoTyoseigaku, .Fhyo2Kingaku19)
                End If

                If .IsFhyo2Kingaku22Null Then
                    txtKasidaoreKaishuShohizeigaku.Clear()
                Else
                    ShzUICommon.SetValue(txtKasidaoreKaishuShohizeigaku, .Fhyo2Kingaku22)
                End If


            End With

            ' These columns are read as raw objects without an Is...Null test, so a DBNull value
            ' reaches SetValue as it is.
            ShzUICommon.SetValue(txtKazeiJototaika, fuhyo2Row("Fhyo2Kingaku4"))
            ShzUICommon.SetValue(txtKazeiJotoTaika2, fuhyo2Row("Fhyo2Kingaku5"))

            ShzUICommon.SetValue(txtSisanJotoTaika, fuhyo2Row("Fhyo2Kingaku7"))

            ' Unlike amounts 1 and 8, the rate and amount 9 are always registered with the
            ' overwrite controller, whatever formKbn is.
            Me.shzOverWriteControler.Add(Me.txtKazeiUriageWariai, fuhyo2Row("KazeiUriageRate"), fuhyo2Row("KazeiUriageRate"), fuhyo2Row("KazeiUriageRateKbn"))
            Me.shzOverWriteControler.Add(Me.txtKazeiSyohizeigaku, fuhyo2Row("Fhyo2Kingaku9"), fuhyo2Row("Fhyo2Kingaku9"), fuhyo2Row("Fhyo2Kingaku9Kbn"))

            ShzUICommon.SetValue(txtKazeiSiirezeigakuGokei, fuhyo2Row("Fhyo2Kingaku12"))
            ShzUICommon.SetValue(txtKazeiUriageWariai95over, fuhyo2Row("Fhyo2Kingaku13"))
            ShzUICommon.SetValue(txtKobetsuKojoKazeiSiirezeigaku, fuhyo2Row("Fhyo2Kingaku16"))
            ShzUICommon.SetValue(txtIkkatsuhaibunKojoKazeiSiirezeigaku, fuhyo2Row("Fhyo2Kingaku17"))

            Me.shzOverWriteControler.Add(Me.txtKojoTaishoSiiregakuzei, fuhyo2Row("Fhyo2Kingaku20"), fuhyo2Row("Fhyo2Kingaku20"), fuhyo2Row("Fhyo2Kingaku20Kbn"))
            Me.shzOverWriteControler.Add(Me.txtKojokadaityoseizeigaku, fuhyo2Row("Fhyo2Kingaku21"), fuhyo2Row("Fhyo2Kingaku21"), fuhyo2Row("Fhyo2Kingaku21Kbn"))

            ' Runs after all values are loaded, so a box that the pattern disables also loses its
            ' loaded value. SetData later writes that cleared value back to the row.
            Select Case GetEnabledPattern(fuhyo2Row, komonInfo)
                ' Pattern ZengakuKojo keeps only box 95over active. Boxes 14, 15, 16 and 17 are
                ' cleared and disabled.
                Case EnabledPattern.ZengakuKojo
                    Me.txtKazeiUriageWariai95over.Enabled = True
                    Me.txtKazeiUriageNomi.Clear()
                    Me.txtKazeiUriageNomi.Enabled = False
                    Me.txtKazeiHikazeiKyotsu.Clear()
                    Me.txtKazeiHikazeiKyotsu.Enabled = False
                    Me.txtKobetsuKojoKazeiSiirezeigaku.Clear()
                    Me.txtKobetsuKojoKazeiSiirezeigaku.Enabled = False
                    Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Clear()
                    Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Enabled = False
                ' Pattern IkkatuHirei keeps only box 17 active and clears box 95over along with
                ' boxes 14 to 16.
                Case EnabledPattern.IkkatuHirei
                    Me.txtKazeiUriageWariai95over.Clear()
                    Me.txtKazeiUriageWariai95over.Enabled = False
                    Me.txtKazeiUriageNomi.Clear()
                    Me.txtKazeiUriageNomi.Enabled = False
                    Me.txtKazeiHikazeiKyotsu.Clear()
                    Me.txtKazeiHikazeiKyotsu.Enabled = False
                    Me.txtKobetsuKojoKazeiSiirezeigaku.Clear()
                    Me.txtKobetsuKojoKazeiSiirezeigaku.Enabled = False
                    Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Enabled = True
                ' Any other pattern enables boxes 14, 15 and 16 and clears both box 95over and box
                ' 17.
                Case Else
                    Me.txtKazeiUriageWariai95over.Clear()
                    Me.txtKazeiUriageWariai95over.Enabled = False
                    Me.txtKazeiUriageNomi.Enabled = True
                    Me.txtKazeiHikazeiKyotsu.Enabled = True
                    Me.txtKobetsuKojoKazeiSiirezeigaku.Enabled = True
                    Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Clear()
                    Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Enabled = False
            End Select

        Catch ex As Exception
            ' キャッチした例外をスロー
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' データの設定(コントロールからDataSetへ)
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()


        ' Called in the controls-to-dataset direction, the reverse of ShowData.
        Try

            'DataSetの定義
            Dim ds As New ShzFhyo2IppanData
            ds = Me.m_CommonDS.ShzFhyo2IppanData

            ' The first row is the only form row this page reads or writes.
            Dim fhyo2Row As ShzFhyo2IppanData.T_ShzFhyo2IppanRow
            ' 存在しない場合
            If ds.T_ShzFhyo2Ippan.Count = 0 Then
                ' A new row is stamped with the office and client IDs and added to the table, so
                ' later saves see exactly one row.
                fhyo2Row = ds.T_ShzFhyo2Ippan.NewT_ShzFhyo2IppanRow
                fhyo2Row.JimushoID = Me.m_UserContext.JimushoID
                fhyo2Row.NaibuID = Me.m_UserContext.Komonsaki.NaibuID
                ds.T_ShzFhyo2Ippan.AddT_ShzFhyo2IppanRow(fhyo2Row)
            Else
                fhyo2Row = ds.T_ShzFhyo2Ippan(0)
            End If

            ' The row is a reference, so SetFhyo2IppanRowData changes the row in the table in
            ' place and returns that same row.
            fhyo2Row = SetFhyo2IppanRowData(fhyo2Row)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Copies every control into the given row and returns the row. Nullable columns become null
    ''' for empty boxes, while the other columns go through ShzNullReplace.NDec.
    ''' </summary>
    Private Function SetFhyo2IppanRowData(ByVal shzFhyo2IppanRow As ShzFhyo2IppanData.T_ShzFhyo2IppanRow) As ShzFhyo2IppanData.T_ShzFhyo2IppanRow

        Try

            With shzFhyo2IppanRow

                ' An empty box stores a null rather than a number, which matches the Is...Null
                ' tests in ShowData.
                If IsNothing(txtMenzeiUriagegaku.Value) Then
                    .SetFhyo2Kingaku2Null()
                Else
                    .Fhyo2Kingaku2 = txtMenzeiUriagegaku.Value
                End If


                If IsNothing(txtHikazeiYushutsukin.Value) Then
                    .SetFhyo2Kingaku3Null()
                Else
                    .Fhyo2Kingaku3 = txtHikazeiYushutsukin.Value
                End If

                If IsNothing(txtHikazeiUriagedaka.Value) Then
                    .SetFhyo2Kingaku6Null()
                Else
                    .Fhyo2Kingaku6 = txtHikazeiUriagedaka.Value
                End If

                If IsNothing(txtKazeikamotsuSyohizeigaku.Value) Then
                    .SetFhyo2Kingaku10Null()
                Else
                    .Fhyo2Kingaku10 = txtKazeikamotsuSyohizeigaku.Value
                End If

                If IsNothing(txtSyohizeigakuTyoseigaku.Value) Then
                    .SetFhyo2Kingaku11Null()
                Else
                    .Fhyo2Kingaku11 = txtSyohizeigakuTyoseigaku.Value
                End If

                If IsNothing(txtKazeiUriageNomi.Value) Then
                    .SetFhyo2Kingaku14Null()
                Else
                    .Fhyo2Kingaku14 = txtKazeiUriageNomi.Value
                End If

                If IsNothing(txtKazeiHikazeiKyotsu.Value) Then
                    .SetFhyo2Kingaku15Null()
                Else
                    .Fhyo2Kingaku15 = txtKazeiHikazeiKyotsu.Value
                End If

                If IsNothing(txtShohizeigakuTyoseigaku.Value) Then
                    .SetFhyo2Kingaku18Null()
                Else
                    .Fhyo2Kingaku18 = txtShohizeigakuTyoseigaku.Value
                End If

                If IsNothing(txtTenyoTyoseigaku.Value) Then
                    .SetFhyo2Kingaku19Null()
                Else
                    .Fhyo2Kingaku19 = txtTenyoTyoseigaku.Value
                End If

                If IsNothing(txtKasidaoreKaishuShohizeigaku.Value) Then
                    .SetFhyo2Kingaku22Null()
                Else
                    .Fhyo2Kingaku22 = txtKasidaoreKaishuShohizeigaku.Value
                End If

                ' Mirrors the branch in ShowData. In overwrite mode, amounts 1 and 8 are stored
                ' with their overwrite flags. Otherwise they are stored as plain nullable values
                ' and their Kbn columns are left unchanged.
                If Me.formKbn.Equals("1") AndAlso HojinKojinKbn Then

                    ' Each value goes through NDec with False, and the box's IsOverWrite flag goes
                    ' into the matching Kbn column.
                    .Fhyo2Kingaku1 = ShzNullReplace.NDec(txtKazeiUriagegaku.Value, False)
                    .Fhyo2Kingaku1Kbn = txtKazeiUriagegaku.IsOverWrite
                    .Fhyo2Kingaku8 = ShzNullReplace.NDec(txtKazeiSiharaiTaika.Value, False)
                    .Fhyo2Kingaku8Kbn = txtKazeiSiharaiTaika.IsOverWrite

                Else
                    'OVERWRITE
                    If IsNothing(txtKazeiUriagegaku.Value) Then
                        ' An empty box nulls the column, just as the nullable amounts above do.
                        .SetFhyo2Kingaku1Null()
                    Else
                        .Fhyo2Kingaku1 = txtKazeiUriagegaku.Value
                    End If

                    If IsNothing(txtKazeiSiharaiTaika.Value) Then
                        .SetFhyo2Kingaku8Null()
                    Else
                        .Fhyo2Kingaku8 = txtKazeiSiharaiTaika.Value
                    End If
                End If

                ' These amounts are never set to null here. Each value passes through
                ' ShzNullReplace.NDec with False before it is assigned.
                .Fhyo2Kingaku4 = ShzNullReplace.NDec(txtKazeiJototaika.Value, False)
                .Fhyo2Kingaku5 = ShzNullReplace.NDec(txtKazeiJotoTaika2.Value, False)
                .Fhyo2Kingaku7 = ShzNullReplace.NDec(txtSisanJotoTaika.Value, False)

                ' The four overwrite-managed values are stored with their IsOverWrite flags,
                ' matching their unconditional registration in ShowData.
                .KazeiUriageRate = ShzNullReplace.NDec(txtKazeiUriageWariai.Value, False)
                .KazeiUriageRateKbn = txtKazeiUriageWariai.IsOverWrite
                .Fhyo2Kingaku9 = ShzNullReplace.NDec(txtKazeiSyohizeigaku.Value, False)
                .Fhyo2Kingaku9Kbn = txtKazeiSyohizeigaku.IsOverWrite

                .Fhyo2Kingaku12 = ShzNullReplace.NDec(txtKazeiSiirezeigakuGokei.Value, False)
                ' Boxes that the enabling pattern cleared in ShowData are written here from their
                ' cleared state.
                .Fhyo2Kingaku13 = ShzNullReplace.NDec(txtKazeiUriageWariai95over.Value, False)
                .Fhyo2Kingaku16 = ShzNullReplace.NDec(txtKobetsuKojoKazeiSiirezeigaku.Value, False)
                .Fhyo2Kingaku17 = ShzNullReplace.NDec(txtIkkatsuhaibunKojoKazeiSiirezeigaku.Value, False)

                .Fhyo2Kingaku20 = ShzNullReplace.NDec(txtKojoTaishoSiiregakuzei.Value, False)
                .Fhyo2Kingaku20Kbn = txtKojoTaishoSiiregakuzei.IsOverWrite
                .Fhyo2Kingaku21 = ShzNullReplace.NDec(txtKojokadaityoseizeigaku.Value, False)
                .Fhyo2Kingaku21Kbn = txtKojokadaityoseizeigaku.IsOverWrite


                ' The current user is recorded as the last updater on every write, even when no
                ' value changed.
                .LastUpdateUserID = Me.m_UserContext.User.UserID
            End With
            ' Returns the row that was passed in. SetData reassigns its variable to this same row.
            Return shzFhyo2IppanRow

        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
