' Loads, checks and saves one data-entry page whose values live in the first row of
' CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x. Initialize builds three control arrays that
' ShowData, SetData and PageCheck later loop over. Each loop maps a control to a row column by
' stripping "txt" from the control's name. ShowData copies row values into the controls, then
' takes the read-only Kazei period and the name field from one of four header datasets, and
' SetData copies edited values back into the same row. PageCheck stops at the first failing date
' rule, shows a message, marks and focuses the field, and returns True.
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz10PerT05x01x
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' Must run before ShowData, SetData or PageCheck, since each of them iterates the arrays
        ' built here and would fail on Nothing.
        DefineForm()
    End Sub

    ''' <summary>
    ''' Array order and control names both matter: every control's Name, minus "txt", must match a
    ''' column of the T_Shz10PerT05x01x row. For example, txtKingaku6_1 maps to column Kingaku6_1,
    ''' and a renamed control would break that mapping.
    ''' </summary>
    Private Sub DefineForm()

        ' Each result editor also needs a companion "<column>Kbn" column, which ShowData reads and
        ' SetData writes with the editor's IsOverWrite flag.
        Me.m_resultNumericEditors = New Framework.UI.JalnorexResultNumericEditor() _
                                         {Me.txtKazeiUriageRate5_1, _
                                          Me.txtKazeiUriageRate5_2, _
                                          Me.txtKazeiUriageRate5_3, _
                                          Me.txtKingaku6_1, _
                                          Me.txtKingaku6_2, _
                                          Me.txtKingaku6_3, _
                                          Me.txtKingaku7_1, _
                                          Me.txtKingaku7_2, _
                                          Me.txtKingaku7_3}

        '金額編集項目のセット（結果金額のぞく）
        Me.m_numericEditors = New Framework.UI.JalnorexNumericEditor() _
                                         {Me.txtKingaku1_1, _
                                          Me.txtKingaku1_2, _
                                          Me.txtKingaku1_3, _
                                          Me.txtKingaku3_1, _
                                          Me.txtKingaku3_2, _
                                          Me.txtKingaku3_3, _
                                          Me.txtKingaku4_1, _
                                          Me.txtKingaku4_2, _
                                          Me.txtKingaku4_3, _
                                          Me.txtKingaku6, _
                                          Me.txtKingaku7, _
                                          Me.txtKingaku8, _
                                          Me.txtKingaku9, _
                                          Me.txtKingaku10, _
                                          Me.txtKingaku11}

        ' Stored as From/To pairs so PageCheck can step by 2: indices (0,1), (2,3) and (4,5) each
        ' form one period, so inserting a single editor would shift every later pair.
        Me.m_dateTimeEditors2 = New Framework.UI.JalnorexDateTimeEditor2() _
                                   {Me.txtFromEigyoDate1, Me.txtToEigyoDate1, _
                                    Me.txtFromEigyoDate2, Me.txtToEigyoDate2, _
                                    Me.txtFromEigyoDate3, Me.txtToEigyoDate3}

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' ページチェック
    ''' </summary>
    ''' <returns>True：エラー　False：エラーなし</returns>
    ''' <remarks>
    ''' ・このフォームにおける必須・範囲チェック
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Protected Overrides Function PageCheck() As Boolean

        ' Returns True on the first error, so only one message is shown per check, and the caller
        ' treats False as "page is valid".
        Try
            Dim result As String = String.Empty

            ' Validates the focused control so that a half-finished entry is validated before
            ' DBValue and Value are read below.
            Me.Validate()

            '対象期間
            For Each datetime2 As Framework.UI.JalnorexDateTimeEditor2 In New Framework.UI.JalnorexDateTimeEditor2() _
                {Me.txtFromTaishoKikan, Me.txtToTaishoKikan, _
                Me.txtFromEigyoDate1, Me.txtToEigyoDate1, _
                Me.txtFromEigyoDate2, Me.txtToEigyoDate2, _
                Me.txtFromEigyoDate3, Me.txtToEigyoDate3}
                ' Checks the two TaishoKikan editors first, then the three Eigyo pairs, so the
                ' earliest malformed date in this order gets the focus.
                If datetime2.ErrorCheck() = False Then
                    Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, "Shz_Err_Date")
                    datetime2.SetError()
                    datetime2.Select()
                    Return True
                End If
            Next

            '対象期間の関係
            result = ShzUICommon.CheckTokureiTaishoKikan(1, Me.txtFromKazeiKikan.DBValue, Me.txtToKazeiKikan.DBValue, _
                                                         Me.txtFromTaishoKikan.DBValue, Me.txtToTaishoKikan.DBValue)
            ' The result codes come from ShzUICommon.CheckTokureiTaishoKikan; any other value,
            ' including an empty string, means no error and falls through to the Eigyo pair
            ' checks.
            Select Case result
                Case "1", "2"    '前期開始日より後の日付が入力され時 / 後期終了日より後の日付が入力されたとき
                    Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, "Shz_Err_Date")
                    ' Code "1" blames the From editor and code "2" the To editor; both reset the
                    ' scroll position to the origin before focusing that editor's era combo.
                    If "1".Equals(result) Then
                        Me.pnlBase.AutoScrollPosition = New System.Drawing.Point(0, 0)
                        MyBase.ReserveSetError(Me.txtFromTaishoKikan)
                        Me.txtFromTaishoKikan.cmbEra.Focus()
                    Else
                        Me.pnlBase.AutoScrollPosition = New System.Drawing.Point(0, 0)
                        MyBase.ReserveSetError(Me.txtToTaishoKikan)
                        Me.txtToTaishoKikan.cmbEra.Focus()
                    End If
                    Return True
                ' Here the order of the two dates is wrong, so a different message key is shown
                ' and the To editor is blamed.
                Case "3"    '後期終了日が前期開始日より前のとき
                    Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, "Shz_Err_JiOver")
                    Me.pnlBase.AutoScrollPosition = New System.Drawing.Point(0, 0)
                    MyBase.ReserveSetError(Me.txtToTaishoKikan)
                    Me.txtToTaishoKikan.cmbEra.Focus()
                    Return True
                ' This range error is attributed to the From editor, unlike code "3".
                Case "4"    '対象期間が課税期間の範囲外のとき
                    Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, "Shz_Err_Tokurei_TekiyoKikan2")
                    Me.pnlBase.AutoScrollPosition = New System.Drawing.Point(0, 0)
                    MyBase.ReserveSetError(Me.txtFromTaishoKikan)
                    Me.txtFromTaishoKikan.cmbEra.Focus()
                    Return True
                Case Else
            End Select

            'Ｆ欄
            For index As Integer = 0 To Me.m_dateTimeEditors2.Length - 1 Step 2
                ' CheckEigyoDate shows its own message and sets focus, so this loop only needs to
                ' stop at the first pair that reports an error.
                If CheckEigyoDate(Me.m_dateTimeEditors2(index), _
                                  Me.m_dateTimeEditors2(index + 1)) Then
                    Return True
                End If
            Next

            ' Reached only when every check above passed.
            Return False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns True when the pair is invalid. The rules run in order: both blank passes, exactly
    ''' one blank fails, To before From fails, and the pair must lie inside the TaishoKikan period.
    ''' </summary>
    Private Function CheckEigyoDate(ByVal txtFromEigyoDate As Framework.UI.JalnorexDateTimeEditor2, _
                                    ByVal txtToEigyoDate As Framework.UI.JalnorexDateTimeEditor2) As Boolean

        'ブランク時、エラーなし
        If txtFromEigyoDate.DBValue Is DBNull.Value AndAlso _
           txtToEigyoDate.DBValue Is DBNull.Value Then
            ' An unused pair (both DBNull) is valid, which is why blank Eigyo rows need no further
            ' checks.
            Return False
        End If

        '片方ブランク時、エラー
        If ((txtFromEigyoDate.DBValue Is DBNull.Value AndAlso _
            txtToEigyoDate.DBValue IsNot DBNull.Value) OrElse _
           (txtFromEigyoDate.DBValue IsNot DBNull.Value AndAlso _
            txtToEigyoDate.DBValue Is DBNull.Value)) Then
            Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, "Shz_Err_Date")
            ' Focus goes to whichever side is blank: a blank From with a filled To marks From,
            ' otherwise To.
            If txtFromEigyoDate.DBValue Is DBNull.Value Then
                txtFromEigyoDate.SetError()
                txtFromEigyoDate.cmbEra.Focus()
            Else
                txtToEigyoDate.SetError()
                txtToEigyoDate.cmbEra.Focus()
            End If
            Return True
        End If

        '開始日終了日の関係
        If txtToEigyoDate.Value < txtFromEigyoDate.Value Then
            Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, "Shz_Err_JiOver")
            txtToEigyoDate.SetError()
            txtToEigyoDate.cmbEra.Focus()
            Return True
        End If

        '対象期間内にあるかチェック
        If IsDate(Me.txtFromTaishoKikan.DBValue) AndAlso _
           IsDate(Me.txtToTaishoKikan.DBValue) Then

            ' From <= To is already guaranteed above, so these three comparisons place the whole
            ' pair inside [FromTaishoKikan, ToTaishoKikan]; a pair ending one day after
            ' ToTaishoKikan fails.
            If txtFromEigyoDate.Value >= Me.txtFromTaishoKikan.Value AndAlso _
               Me.txtToTaishoKikan.Value >= txtFromEigyoDate.Value AndAlso _
               Me.txtToTaishoKikan.Value >= txtToEigyoDate.Value Then
                Return False
            End If

            ' Any out-of-range pair is reported on its From editor, even when only the To date
            ' overruns.
            Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, "Shz_Err_Eigyo_KazeiKikan")
            txtFromEigyoDate.SetError()
            txtFromEigyoDate.cmbEra.Focus()
            Return True
        End If

        ' Reached when both TaishoKikan values are not dates, so the range test was skipped.
        Return False
    End Function

    ''' <summary>
    ''' Runs each time the page is selected. The base call comes first, then the scroll reset, the
    ''' read-only Kazei editors, and finally the initial focus on the first Jigyo name field.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        MyBase.PageAfterSelect()

        Me.pnlBase.AutoScrollPosition = New System.Drawing.Point(0, 0)

        ShzUICommon.SetDateTimeEditer2ReadOnly(Me.txtFromKazeiKikan)
        ShzUICommon.SetDateTimeEditer2ReadOnly(Me.txtToKazeiKikan)

        Me.txtJigyoName1.Select()

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 画面データセット
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Friend Overrides Sub ShowData()

        ' All reads and writes on this page use row 0; the table must already hold that row before
        ' ShowData runs.
        Dim dr As Shz10PerT05x01xData.T_Shz10PerT05x01xRow = _
            DirectCast(MyBase.CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0), Shz10PerT05x01xData.T_Shz10PerT05x01xRow)
        Dim drKomonsakiInfo As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
        Dim drVR051 As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow
        Dim drL001 As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
        Dim drVL001 As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow
        Dim dr_CmmKomonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Dim drBase As ShzBaseData.T_ShzBaseRow
        Dim columnName As String

        dr_CmmKomonsakiInfo = MyBase.CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        drBase = MyBase.CommonDS.ShzBaseData.T_ShzBase(0)

        '結果欄若しくは上書き不能項目
        For Each edit As Framework.UI.JalnorexResultNumericEditor In Me.m_resultNumericEditors
            columnName = edit.Name.Replace("txt", "")
            ' The column value is passed twice, along with the matching "<column>Kbn" value, so
            ' m_overWriteControler receives the stored amount together with its override flag.
            Me.m_overWriteControler.Add(edit, dr(columnName), dr(columnName), dr(String.Format("{0}Kbn", columnName)))
        Next

        '金額編集項目( 金額関連はココ！ )
        For Each numberEditor As Framework.UI.JalnorexNumericEditor In Me.m_numericEditors
            ' Numeric editors are overwritten with the row values every time ShowData runs.
            numberEditor.DBValue = dr(numberEditor.Name.Replace("txt", ""))
        Next

        For Each dateEditor2 As Framework.UI.JalnorexDateTimeEditor2 In Me.m_dateTimeEditors2
            columnName = dateEditor2.Name.Replace("txt", "")
            ' A date is loaded only when the row has one and the editor is still empty (year,
            ' month and day all 0), so a date the user has already typed survives a repeated
            ' ShowData.
            If Not dr(columnName) Is DBNull.Value AndAlso _
               dateEditor2.Year = 0 AndAlso _
               dateEditor2.Month = 0 AndAlso _
               dateEditor2.Day = 0 Then
                dateEditor2.DBValue = dr(dateEditor2.Name.Replace("txt", ""))
            End If
        Next

        '課税資産譲渡等の対価の額の計算期間
        Me.m_overWriteControler.Add(Me.txtFromTaishoKikan, dr.NFromTaishoKikan, dr.NFromTaishoKikan, dr.FromTaishoKikanKbn)
        Me.m_overWriteControler.Add(Me.txtToTaishoKikan, dr.NToTaishoKikan, dr.NToTaishoKikan, dr.ToTaishoKikanKbn)

        '事業の名称
        Me.txtJigyoName1.DBValue = dr.NJigyoName1
        Me.txtJigyoName2.DBValue = dr.NJigyoName2
        Me.txtJigyoName3.DBValue = dr.NJigyoName3

        ' ShinkokushoYoshikiKbn "4" or "5" selects the Shz10Per header tables; any other value
        ' selects the ShzVR051 tables. Inside each branch IsHonsoku chooses the Ippan table over
        ' the Kani table.
        If "4".Equals(drBase.ShinkokushoYoshikiKbn) OrElse _
           "5".Equals(drBase.ShinkokushoYoshikiKbn) Then
            If Me.IsHonsoku Then

                '---------------------------------------------------------------
                '   本則・一般

                drKomonsakiInfo = Me.CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)
                '課税期間
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, drKomonsakiInfo.NFromKazeiKikan)
                ' The Kazei period is always shown read-only and taken from the selected header
                ' row; SetData never writes it back.
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, drKomonsakiInfo.NToKazeiKikan)

                '届出者の氏名
                If Me.IsHojinKomonsaki() Then
                    ' For a Hojin client, the Yago from the header row is shown only when YagoKbn
                    ' is set; otherwise the name comes from M_CmmKomonsakiInfo. Non-Hojin clients
                    ' follow the same rule with DaihyoshaNameKbn and the Daihyosha name.
                    If drKomonsakiInfo.YagoKbn = True Then
                        Me.txtName.DBValue = drKomonsakiInfo.NYago
                    Else
                        Me.txtName.DBValue = dr_CmmKomonsakiInfo.NKomonsakiName
                    End If
                Else
                    If drKomonsakiInfo.DaihyoshaNameKbn = True Then
                        Me.txtName.DBValue = drKomonsakiInfo.NDaihyoshaName
                    Else
                        Me.txtName.DBValue = dr_CmmKomonsakiInfo.NDaihyoshaName
                    End If
                End If
            Else

                '---------------------------------------------------------------
                '   本則・簡易

                drL001 = Me.CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)
                '課税期間
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, drL001.NFromKazeiKikan)
                ' This branch mirrors the Ippan branch above, reading from the Kani header row
                ' instead.
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, drL001.NToKazeiKikan)

                '届出者の氏名
                If Me.IsHojinKomonsaki() Then
                    If drL001.YagoKbn = True Then
                        Me.txtName.DBValue = drL001.NYago
                    Else
                        Me.txtName.DBValue = dr_CmmKomonsakiInfo.NKomonsakiName
                    End If
                Else
                    If drL001.DaihyoshaNameKbn = True Then
                        Me.txtName.DBValue = drL001.NDaihyoshaName
                    Else
                        Me.txtName.DBValue = dr_CmmKomonsakiInfo.NDaihyoshaName
                    End If
                End If
            End If
        Else
            If Me.IsHonsoku Then

                '---------------------------------------------------------------
                '   地方一般

                drVR051 = Me.CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0)
                '課税期間
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, drVR051.NFromKazeiKikan)
                ' This branch follows the same period and name rules, reading from the ShzVR051
                ' Ippan row.
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, drVR051.NToKazeiKikan)

                '届出者の氏名
                If Me.IsHojinKomonsaki() Then
                    If drVR051.YagoKbn = True Then
                        Me.txtName.DBValue = drVR051.NYago
                    Else
                        Me.txtName.DBValue = dr_CmmKomonsakiInfo.NKomonsakiName
                    End If
                Else
                    If drVR051.DaihyoshaNameKbn = True Then
                        Me.txtName.DBValue = drVR051.NDaihyoshaName
                    Else
                        Me.txtName.DBValue = dr_CmmKomonsakiInfo.NDaihyoshaName
                    End If
                End If
            Else

                '---------------------------------------------------------------
                '   地方簡易

                drVL001 = Me.CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0)
                '課税期間
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, drVL001.NFromKazeiKikan)
                ' This branch follows the same period and name rules, reading from the ShzVR051
                ' Kani row.
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, drVL001.NToKazeiKikan)

                '届出者の氏名
                If Me.IsHojinKomonsaki() Then
                    If drVL001.YagoKbn = True Then
                        Me.txtName.DBValue = drVL001.NYago
                    Else
                        Me.txtName.DBValue = dr_CmmKomonsakiInfo.NKomonsakiName
                    End If
                Else
                    If drVL001.DaihyoshaNameKbn = True Then
                        Me.txtName.DBValue = drVL001.NDaihyoshaName
                    Else
                        Me.txtName.DBValue = dr_CmmKomonsakiInfo.NDaihyoshaName
                    End If
                End If
            End If
        End If

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 画面データセット
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Friend Overrides Sub SetData()

        ' Writes back into the same row 0 that ShowData read, using the same name-to-column
        ' mapping.
        Dim dr As Shz10PerT05x01xData.T_Shz10PerT05x01xRow = _
            DirectCast(MyBase.CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0), Shz10PerT05x01xData.T_Shz10PerT05x01xRow)
        Dim columnName As String

        '結果欄若しくは上書き不能項目
        For Each edit As Framework.UI.JalnorexResultNumericEditor In Me.m_resultNumericEditors
            columnName = edit.Name.Replace("txt", "")    'txtを取り除く
            ' The result editor is read through its JalnorexNumericEditor DBValue, and the
            ' override flag goes into the matching Kbn column so ShowData can restore both.
            dr(columnName) = CType(edit, Framework.UI.JalnorexNumericEditor).DBValue
            dr(String.Format("{0}Kbn", columnName)) = edit.IsOverWrite
        Next

        '金額編集項目
        For Each numberEditor As Framework.UI.JalnorexNumericEditor In Me.m_numericEditors
            ' Read-only numeric editors are skipped, so any value already in the row for them is
            ' kept.
            If numberEditor.ReadOnly = False Then
                dr(numberEditor.Name.Replace("txt", "")) = numberEditor.DBValue
            End If
        Next

        For Each editor2 As Framework.UI.JalnorexDateTimeEditor2 In Me.m_dateTimeEditors2
            ' Dates are written unconditionally, so clearing an editor stores its DBValue, such as
            ' DBNull, over the previous date.
            dr(editor2.Name.Replace("txt", "")) = editor2.DBValue
        Next

        ' The TaishoKikan values are stored with their IsOverWrite flags, which ShowData passes
        ' back to m_overWriteControler.
        dr.NFromTaishoKikan = Me.txtFromTaishoKikan.DBValue
        dr.FromTaishoKikanKbn = Me.txtFromTaishoKikan.IsOverWrite
        dr.NToTaishoKikan = Me.txtToTaishoKikan.DBValue
        dr.ToTaishoKikanKbn = Me.txtToTaishoKikan.IsOverWrite

        '事業の名称
        dr.NJigyoName1 = Me.txtJigyoName1.DBValue
        dr.NJigyoName2 = Me.txtJigyoName2.DBValue
        dr.NJigyoName3 = Me.txtJigyoName3.DBValue


    End Sub

    ''' <summary>
    ''' Clears the form's references to the controller and control arrays when the form is disposed.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, _
                           ByVal e As System.EventArgs) Handles Me.Disposed
        Me.m_overWriteControler = Nothing
        Me.m_numericEditors = Nothing
        Me.m_resultNumericEditors = Nothing
        Me.m_dateTimeEditors2 = Nothing
    End Sub

End Class
