' Binds the single row of the Fhyo2_1 general table in the shared CommonDS to the page's numeric
' editors, loading it in ShowData and writing it back in SetData. Initialize has to run first,
' because it collects the editors bound to the table's columns into plain, result and manually
' corrected result lists. Each editor's column is its control name with "txt" removed, and result
' editors also use a matching "Kbn" column for their overwrite flag. SetEnabledControl runs at the
' end of ShowData and decides which amount rows 9 to 20 can be edited. It records the editors it
' clears and locks in m_disabledNumericEditors, which SetData then reads.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports System.Text.RegularExpressions

Partial Public Class frmShzVR030Fuhyo21
    Inherits frmShz8PerTreePageBase

    Private ReadOnly Property ShzVR030Fhyo21Ippan() As ShzVR030Fhyo2_1IppanData
        Get
            Return CommonDS.ShzVR030Fhyo2_1Ippan
        End Get
    End Property
    Private ReadOnly Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData
        Get
            Return CommonDS.Shz10PerShinkokushoIppan
        End Get
    End Property
    ''' <summary>
    ''' Releases the references to the editor lists and the overwrite controller once the form is
    ''' disposed.
    ''' </summary>
    Private Sub MyDisposed(sender As Object, e As EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_syudoResultNumericEditors = Nothing
        m_disabledNumericEditors = Nothing
    End Sub
    ''' <summary>
    ''' Validate commits pending edits before the page check runs, so the check sees the values just
    ''' typed. On success the panel scrolls back to the top and focus moves to the first amount
    ''' editor. Any exception is shown to the user and the page counts as failed.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        Try
            Me.Validate()

            If PageCheckVR030Fhyo2() Then
                pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)
                Me.txtFhyo2_1Kingaku1D.Focus()
                Return True
            End If
            Return False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Each time the page is selected, the panel is scrolled back to its top-left corner after the
    ''' base handling.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' Editors are found by their binding to this table's columns. The manual result editors
        ' are a subset picked from the result editors, so the result editors must be collected
        ' first.
        Dim table As DataTable = ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        m_syudoResultNumericEditors.AddRange(GetSyudoResultEditors(m_resultNumericEditors, table))
    End Sub

    Friend Overrides Sub ShowData()
        '共通DSからデータ取得
        Dim row As ShzVR030Fhyo2_1IppanData.T_ShzVR030Fhyo2_1IppanRow = ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0)
        Dim name As String

        ' The column name is the control name with "txt" removed, so txtFhyo2_1Kingaku1D reads
        ' column Fhyo2_1Kingaku1D and, as a result editor, its flag from Fhyo2_1Kingaku1DKbn.
        ' Non-manual editors go to the overwrite controller with the stored value and flag, while
        ' manual ones only receive the stored value.
        For Each re As JalnorexResultNumericEditor In m_resultNumericEditors

            'エディタ名に対応する列名を取得。PDFを参考にすること。
            name = re.Name.Replace("txt", "")

            If Not m_syudoResultNumericEditors.Contains(re) Then
                '結果表示フィールドは上書き制御が必要

                '上書き制御項目に追加
                '上書き区分の列があることが前提。
                m_overWriteControler.Add(re, row(name), row(name), row(name & "Kbn"))
            Else
                '修正フィールドは、DB値プロパティを使う
                ShzUICommon.SetValue(re, row(name))
            End If

        Next

        ' Values are loaded before SetEnabledControl runs, so the editors it locks end up cleared
        ' instead of being refilled afterwards.
        Dim ne As JalnorexNumericEditor
        For Each ne In m_numericEditors
            'エディタ名に対応する列名を取得。PDFを参考にすること。
            name = ne.Name.Replace("txt", "")
            ne.DBValue = row(name)
        Next

        '共通不動の制御
        SetEnabledControl()

    End Sub

    ''' <summary>
    ''' Writes the editors back into row 0 of the same table, the reverse of ShowData.
    ''' </summary>
    Friend Overrides Sub SetData()
        '共通DSに画面入力データを設定
        Dim row As ShzVR030Fhyo2_1IppanData.T_ShzVR030Fhyo2_1IppanRow = ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0)
        Dim name As String


        For Each re As JalnorexResultNumericEditor In m_resultNumericEditors

            name = re.Name.Replace("txt", "")

            ' Each result editor is written through its JalnorexNumericEditor DBValue. For
            ' non-manual ones, the Kbn column then records whether the user overwrote the value.
            row(name) = CType(re, JalnorexNumericEditor).DBValue

            If Not m_syudoResultNumericEditors.Contains(re) Then
                row(name & "Kbn") = re.IsOverWrite
            End If

        Next

        Dim ne As JalnorexNumericEditor
        For Each ne In m_numericEditors

            ' A read-only editor keeps its stored value unless SetEnabledControl cleared and
            ' locked it. Those editors are in m_disabledNumericEditors, so their cleared value
            ' replaces the stored one.
            If ne.ReadOnly AndAlso Not m_disabledNumericEditors.Contains(ne) Then
                'ロックされているコントロールは設定しない
                'ただし、disabled状態の場合は設定
                Continue For
            End If

            'エディタ名に対応する列名を取得。PDFを参考にすること。
            name = ne.Name.Replace("txt", "")
            row(name) = ne.DBValue
        Next

    End Sub

    ''' <summary>
    ''' 入力項目、計算項目、計上処理済項目のEnabledを制御
    ''' </summary>
    Private Sub SetEnabledControl()

        Dim RATE As Decimal

        'CF計上_税抜税込共通処理
        Dim cf As New ShzCommonLogicGW()

        '5億円超え判定
        Dim check5oku = cf.Check5OkuOver(Me.UserContext,
                                         Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ShinkokushoKbn,
                                         Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromChukanShinkokuKikan,
                                         Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToChukanShinkokuKikan,
                                         Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromKazeiKikan,
                                         Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToKazeiKikan,
                                         ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku1F,
                                         ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku2F)

        ' RATE is read from the row's KazeiUriageRate column. The test below opens only row 16
        ' when it is 95 or more and check5oku is False, so 95.0 qualifies and 94.9 does not.
        RATE = ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0).KazeiUriageRate

        ' Only editors for rows 16 to 20 take part in this first decision, and every one of them
        ' ends up either enabled or cleared and locked.
        Dim enableEditors As List(Of JalnorexNumericEditor) =
        (From ne As JalnorexNumericEditor In m_numericEditors
         Where IsKingaku16To20Editor(ne)
        ).ToList

        ' Editors in the F list open with black text and those in the X list with no text state.
        ' The result list is used later for rows 9 to 12.
        Dim enableXEditor As List(Of JalnorexNumericEditor) = New List(Of JalnorexNumericEditor)
        Dim enableFEditor As List(Of JalnorexNumericEditor) = New List(Of JalnorexNumericEditor)
        Dim resultEditor As List(Of JalnorexResultNumericEditor) = New List(Of JalnorexResultNumericEditor)

        '一旦クリア
        m_disabledNumericEditors.Clear()

        ' m_disabledNumericEditors has just been emptied, so it is rebuilt on every call. With
        ' check5oku False and RATE 96, only row 16 opens. With RATE 94, or with check5oku True,
        ' the ShirekojoAnbunKbn flag chooses between row 20 alone and rows 17 to 19.
        If Not check5oku AndAlso RATE >= 95 Then
            '16の行のみ入力可能
            enableFEditor = (From ne As JalnorexNumericEditor In enableEditors
                         Where IsKingaku16Editor(ne)
            ).ToList
        Else
            If Not CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
                '分割が行われていない場合は、20の項目を入力可能
                enableFEditor = (From ne As JalnorexNumericEditor In enableEditors
                         Where IsKingaku20Editor(ne)
            ).ToList
            Else
                '分割が行われている場合は、17～19の項目を入力可能

                enableXEditor = (From ne As JalnorexNumericEditor In enableEditors
                         Where IsKingaku1718DeEditor(ne)
            ).ToList

                ' The D and E editors of rows 17 and 18 went to the X list. The F and X editors of
                ' those rows, plus the row 19 editors, open with black text.
                enableFEditor = (From ne As JalnorexNumericEditor In enableEditors
                         Where IsKingaku1718FXOr19Editor(ne)
            ).ToList

            End If
        End If

        Dim ne2 As JalnorexNumericEditor
        ' Editors in neither list are cleared, disabled and recorded, so SetData stores their
        ' empty value.
        For Each ne2 In enableEditors
            '入力可能なフィールド以外がロックされている場合は、無効にする
            If enableFEditor.Contains(ne2) Then
                UIUtil.SetEnable(ne2, True, UIUtil.TextState.Black)
            ElseIf enableXEditor.Contains(ne2) Then
                UIUtil.SetEnable(ne2, True, UIUtil.TextState.None)
            Else
                ne2.Clear()
                UIUtil.SetEnable(ne2, False, UIUtil.TextState.None)
                m_disabledNumericEditors.Add(ne2)
            End If
        Next

        ' The KeigenTokurei5_3Kbn flag of the shared base row decides rows 9 to 14, apart from the
        ' rows 16 to 20 decision above.
        Dim keigenTokurei As Boolean = CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn

        enableFEditor = (From ne As JalnorexNumericEditor In m_numericEditors
                         Where IsKingaku9To14FEditor(ne)
            ).ToList

        enableXEditor = (From ne As JalnorexNumericEditor In m_numericEditors
                        Where IsKingaku9To14DeEditor(ne)
            ).ToList

        ' Only result editors for rows 9 to 12 follow the flag.
        resultEditor = (From ne As JalnorexResultNumericEditor In m_resultNumericEditors
                         Where IsResultKingaku9To12Editor(ne)
            ).ToList

        If Not keigenTokurei Then
            '特例の対象外は編集可能
            Dim ne3 As JalnorexNumericEditor
            For Each ne3 In enableFEditor
                UIUtil.SetEnable(ne3, True, UIUtil.TextState.Black)
            Next

            Dim ne4 As JalnorexNumericEditor
            For Each ne4 In enableXEditor
                UIUtil.SetEnable(ne4, True, UIUtil.TextState.None)
            Next

            Dim ner As JalnorexResultNumericEditor
            For Each ner In resultEditor
                ' Non-manual result editors show red when their Kbn column marks the value as
                ' overwritten and blue otherwise. Manual ones get no text state.
                If Not m_syudoResultNumericEditors.Contains(ner) Then
                    If NullReplace.NBool(ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0).Item(ner.Name.Replace("txt", String.Empty) + "Kbn")) Then
                        UIUtil.SetEnable(ner, True, UIUtil.TextState.Red)
                    Else
                        UIUtil.SetEnable(ner, True, UIUtil.TextState.Blue)
                    End If
                Else
                    UIUtil.SetEnable(ner, True, UIUtil.TextState.None)
                End If

            Next
        ElseIf keigenTokurei Then
            '特例の対象は編集不可
            '事前入力された値は数字部分をクリアして無効とする
            Dim ne5 As JalnorexNumericEditor
            ' Under the reduced-rate special rule, rows 9 to 14 are cleared and locked. They are
            ' added to m_disabledNumericEditors so SetData writes back their cleared value.
            For Each ne5 In enableFEditor
                ne5.Clear()
                UIUtil.SetEnable(ne5, False, UIUtil.TextState.None)
                m_disabledNumericEditors.Add(ne5)
            Next

            Dim ne6 As JalnorexNumericEditor
            For Each ne6 In enableXEditor
                ne6.Clear()
                UIUtil.SetEnable(ne6, False, UIUtil.TextState.None)
                m_disabledNumericEditors.Add(ne6)
            Next

            Dim ner2 As JalnorexResultNumericEditor
            For Each ner2 In resultEditor
                ner2.Clear()
                ' Overwriting is switched off for these result editors. They are not added to
                ' m_disabledNumericEditors because SetData writes every result editor regardless.
                ner2.UseOverWrite = False
                UIUtil.SetEnable(ner2, False, UIUtil.TextState.None)
            Next
        End If

        enableEditors = Nothing
        enableFEditor = Nothing
        enableXEditor = Nothing
        resultEditor = Nothing

    End Sub

    ''' <summary>
    ''' Contains is called with Control as the element type, so the test is whether this same
    ''' control instance is in the result editor list.
    ''' </summary>
    Private Function IsNotResultEditor(ByVal editor As JalnorexNumericEditor) As Boolean
        Return Not Enumerable.Contains(Of Control)(m_resultNumericEditors, editor)
    End Function

    Private Shared Function IsKingaku16To20Editor(ByVal editor As JalnorexNumericEditor) As Boolean
        ' The pattern is anchored only at the end, and the row number must be 16 to 20 followed by
        ' D, E, F or X. For example, txtFhyo2_1Kingaku20X matches, but txtFhyo2_1Kingaku15F and
        ' txtFhyo2_1Kingaku16G do not.
        Return Regex.IsMatch(editor.Name, "txtFhyo2_1Kingaku(1[6-9]|20)([D-F]|X)$")
    End Function

    Private Shared Function IsKingaku16Editor(ByVal editor As JalnorexNumericEditor) As Boolean
        ' This is the same form limited to row 16, so txtFhyo2_1Kingaku16D matches and
        ' txtFhyo2_1Kingaku160D does not.
        Return Regex.IsMatch(editor.Name, "txtFhyo2_1Kingaku16([D-F]|X)$")
    End Function

End Class
