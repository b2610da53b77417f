' Binds this page's numeric editors to the first row of the Fhyo5_3Kani and Fhyo4_3Kani tables,
' and decides which editors are input fields, which are computed results and which are disabled.
' Initialize calls DefineForm, which sorts the panel editors into groups by control name and by
' the Fuhyo4-1 and KeigenTokurei flags, then picks one disabled set by JigyobunruiKbn. ShowData
' pushes row values into those groups and SetData writes them back, so both depend on the groups
' fixed at initialization. The minashi shiire-ritsu text is derived from the 5A to 5C editors
' after they are filled.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Partial Public Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

#Region "イベント"

    ''' <summary>
    ''' 画面廃棄時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops the references to the editor groups and the overwrite controller once the page is
        ' disposed.
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_numericEditorsFuhyo4_3 = Nothing
        m_resultNumericEditors = Nothing
        m_resultNumericEditorsFuhyo4_3 = Nothing
        m_currentDisabledControls = Nothing
        m_disabledControlsByJigyoBunruiKubunFalse = Nothing
        m_disabledControlsByJigyoBunruiKubunTrue = Nothing
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' DefineForm must run first because it builds both disabled sets; JigyobunruiKbn True
        ' selects the fixed four-control array, False the list copied to an array.
        DefineForm()
        m_currentDisabledControls = If(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn, m_disabledControlsByJigyoBunruiKubunTrue, m_disabledControlsByJigyoBunruiKubunFalse.ToArray())
    End Sub

    ''' <summary>
    ''' フォーム定義
    ''' </summary>
    Private Sub DefineForm()
        Dim fhyo4_1kbn As String
        ' When holder is Nothing, fhyo4_1kbn stays Nothing, the "1".Equals test below is False,
        ' and the KeigenTokurei branch decides.
        Dim holder As Framework.UI.DataHolder = CType(CType(ParentForm, frmShzTreeInputBase), Framework.UI.FormBase).DataHolder
        If holder IsNot Nothing Then
            fhyo4_1kbn = Convert.ToString(CType(holder, Framework.UI.GeneralDataHolder).GeneralData(0))
        End If

        Dim resultNumericEditors As New List(Of JalnorexResultNumericEditor)
        Dim numericEditors As New List(Of JalnorexNumericEditor)
        For Each panel As JalnorexPanel In pnlBase.Controls.OfType(Of JalnorexPanel).ToArray
            ' In pnlSub1 only rows 1 to 4 of columns A to C are taken, so txtFhyo5_3Kingaku2B
            ' matches while txtFhyo5_3Kingaku5A and txtFhyo5_3Kingaku12B do not.
            If panel.Name = "pnlSub1" Then
                resultNumericEditors.AddRange(panel.Controls.OfType(Of JalnorexResultNumericEditor).ToArray.Where( _
                            Function(c) System.Text.RegularExpressions.Regex.IsMatch(c.Name, "txtFhyo5_3Kingaku([1-4])[A-C]$")).ToArray)

                ' Editors already collected as result editors are filtered out, so a control never
                ' lands in both the input and the result group.
                numericEditors.AddRange(panel.Controls.OfType(Of JalnorexNumericEditor).ToArray.Where( _
                        Function(c) System.Text.RegularExpressions.Regex.IsMatch(c.Name, "txtFhyo5_3Kingaku([1-4])[A-C]$")).Where( _
                        Function(c) Not Enumerable.Contains(Of Control)(resultNumericEditors.ToArray, c)).ToArray)
            Else
                resultNumericEditors.AddRange(panel.Controls.OfType(Of JalnorexResultNumericEditor).ToArray)
                numericEditors.AddRange(panel.Controls.OfType(Of JalnorexNumericEditor).Where( _
                        Function(c) Not Enumerable.Contains(Of Control)(resultNumericEditors.ToArray, c)).ToArray)
            End If
        Next
        m_resultNumericEditors = resultNumericEditors.ToArray
        m_numericEditors = numericEditors.ToArray

        m_KeigenTokurei5_1Kbn = CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn

        ' With Fuhyo4-1 kind "1" and m_HojinKojinKbn set, or with KeigenTokurei5_1Kbn set, only
        ' the C column is input and rows 1_1 and 1 in A and B are results.
        If "1".Equals(fhyo4_1kbn) AndAlso m_HojinKojinKbn Then

            m_numericEditorsFuhyo4_3 = {txtFhyo4_3Kingaku1_1C, txtFhyo4_3Kingaku1C}
            m_resultNumericEditorsFuhyo4_3 = {txtFhyo4_3Kingaku1_1A, txtFhyo4_3Kingaku1_1B _
                                        , txtFhyo4_3Kingaku1A, txtFhyo4_3Kingaku1B}

        Else

            If m_KeigenTokurei5_1Kbn Then

                m_numericEditorsFuhyo4_3 = {txtFhyo4_3Kingaku1_1C, txtFhyo4_3Kingaku1C}
                m_resultNumericEditorsFuhyo4_3 = {txtFhyo4_3Kingaku1_1A, txtFhyo4_3Kingaku1_1B _
                                            , txtFhyo4_3Kingaku1A, txtFhyo4_3Kingaku1B}

            Else

                ' In this branch 1_1A and 1_1B turn into input fields: their state is reset to
                ' Normal, they are formatted, and they join the input group, leaving only 1A and
                ' 1B as results.
                UIUtil.SetResultTextState(txtFhyo4_3Kingaku1_1A, UIUtil.TextState.Normal)
                UIUtil.SetResultTextState(txtFhyo4_3Kingaku1_1B, UIUtil.TextState.Normal)

                SetFormat(txtFhyo4_3Kingaku1_1A, True)
                SetFormat(txtFhyo4_3Kingaku1_1B, True)

                m_numericEditorsFuhyo4_3 = {txtFhyo4_3Kingaku1_1A, txtFhyo4_3Kingaku1_1B _
                                            , txtFhyo4_3Kingaku1_1C, txtFhyo4_3Kingaku1C}
                m_resultNumericEditorsFuhyo4_3 = {txtFhyo4_3Kingaku1A, txtFhyo4_3Kingaku1B}

            End If

        End If

        ' Used when JigyobunruiKbn is True: the minashi shiire-ritsu text and row 5 in columns A
        ' to C.
        m_disabledControlsByJigyoBunruiKubunTrue = {
            txtFhyo5_3MinashiShiireritsu,
            txtFhyo5_3Kingaku5A,
            txtFhyo5_3Kingaku5B,
            txtFhyo5_3Kingaku5C
        }
        ' Rows 6 to 39 in columns A to C: txtFhyo5_3Kingaku6A and txtFhyo5_3Kingaku25C match,
        ' txtFhyo5_3Kingaku5C does not.
        m_disabledControlsByJigyoBunruiKubunFalse.AddRange(m_resultNumericEditors.Where( _
                        Function(c) System.Text.RegularExpressions.Regex.IsMatch(c.Name, "txtFhyo5_3Kingaku([6-9]|[1-3][0-9])[A-C]$")).ToArray)
        ' The CWariai ratio editors of rows 7 to 12, such as txtFhyo5_3Kingaku9CWariai.
        m_disabledControlsByJigyoBunruiKubunFalse.AddRange(m_resultNumericEditors.Where( _
                        Function(c) System.Text.RegularExpressions.Regex.IsMatch(c.Name, "txtFhyo5_3Kingaku([7-9]|1[0-2])CWariai$")).ToArray)
        m_disabledControlsByJigyoBunruiKubunFalse.AddRange(m_numericEditors.Where( _
                        Function(c) System.Text.RegularExpressions.Regex.IsMatch(c.Name, "txtFhyo5_3Kingaku([6-9]|[1-3][0-9])[A-C]$")).ToArray)
        ' The False set is appended to, not replaced, so it gathers whatever these calls add onto
        ' the list's existing contents.
        m_disabledControlsByJigyoBunruiKubunFalse.Add(txtFhyo5_3Keisanshiki37C)
    End Sub

    ''' <summary>
    ''' みなし仕入率を返す
    ''' </summary>
    ''' <param name="komonsakiInfoRow"></param>
    ''' <returns></returns>
    Private Function GetMinashiShiireZeiritsuString(ByVal komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow) As String

        ' Stays empty unless JigyobunruiKbn is False and at least one of 5A, 5B or 5C has a
        ' non-zero calculated value.
        Dim minashiShiireZeiritsuStr As String = String.Empty

        '事業区分が「True」でない　かつ　(1～6の仕入率A～Cのいずれかが変わっている = 著しい変動)　以外
        If komonsakiInfoRow.JigyobunruiKbn = False AndAlso (txtFhyo5_3Kingaku5A.CalculateValue <> Decimal.Zero _
                        OrElse txtFhyo5_3Kingaku5B.CalculateValue <> Decimal.Zero _
                        OrElse txtFhyo5_3Kingaku5C.CalculateValue <> Decimal.Zero) Then

            Dim sikiriNo As Integer

            ' The first of JigyoKbn1 to JigyoKbn6 that reads True gives the name: with only
            ' JigyoKbn3 True, GetName(3) is returned.
            For sikiriNo = 1 To 6

                '事業区分の値がすべてTrueの場合、7のみがTrueになっているので7以上の場合は、その他とする
                If NullReplace.NBool(komonsakiInfoRow(String.Format("JigyoKbn{0}", sikiriNo))) = True Then
                    'その他以外の場合
                    minashiShiireZeiritsuStr = ShzCommon.MinashiKbn.GetName(sikiriNo)

                    Exit For

                End If

            Next

            ' When none of the six is True the loop finishes with sikiriNo at 7, which selects the
            ' name for "2".
            If sikiriNo > 6 Then
                '7(その他の場合)
                minashiShiireZeiritsuStr = ShzCommon.MinashiKbn.GetName("2")
            End If

        End If

        Return minashiShiireZeiritsuStr

    End Function

    ''' <summary>
    ''' フォームのコンテンツが入力エラーの状態かチェックする
    ''' </summary>
    ''' <returns>エラーが存在した場合True、そうでない場合False</returns>
    Protected Overrides Function PageCheck() As Boolean
        ' Validate returns False when validation fails, so negating it gives True on error, as the
        ' return contract requires.
        Return Not Validate()
    End Function

    ''' <summary>
    ''' 画面に仕訳データを表示する
    ''' </summary>
    ''' <remarks>フォームインスタンス生成時に呼ばれ、すべての仕訳データを画面に表示する。</remarks>
    Friend Overrides Sub ShowData()
        Dim row As ShzVR030Fhyo5_3KaniData.T_ShzVR030Fhyo5_3KaniRow = CommonDS.ShzVR030Fhyo5_3Kani.T_ShzVR030Fhyo5_3Kani(0)
        ' Uses the disabled set chosen in Initialize, so the same controls are skipped here and in
        ' SetData.
        ShowDataToJalnorexResultNumericEditor(row, m_resultNumericEditors, m_currentDisabledControls, m_overWriteControler)
        ShowDataToJalnorexNumericEditor(row, m_numericEditors, m_currentDisabledControls)

        ' Must follow the two calls above, because the text is computed from the CalculateValue of
        ' 5A to 5C filled there.
        txtFhyo5_3MinashiShiireritsu.DBValue = GetMinashiShiireZeiritsuString(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0))

        Dim row4_3 As ShzVR030Fhyo4_3KaniData.T_ShzVR030Fhyo4_3KaniRow = CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0)
        ' The Fuhyo4-3 row is shown through the groups chosen by the branch in DefineForm.
        ShowDataToJalnorexNumericEditor(row4_3, m_numericEditorsFuhyo4_3)
        ShowDataToJalnorexResultNumericEditor(row4_3, m_resultNumericEditorsFuhyo4_3, m_overWriteControler)
    End Sub

    ''' <summary>
    ''' フォーム上で編集された結果をデータベースにセットする
    ''' </summary>
    ''' <remarks>フォームインスタンス破棄時に呼ばれ、フォーム上で編集された全結果をデータベースにセットする。</remarks>
    Friend Overrides Sub SetData()
        ' Mirrors ShowData with the same groups and disabled set; the minashi shiire-ritsu text is
        ' not written back.
        Dim row As ShzVR030Fhyo5_3KaniData.T_ShzVR030Fhyo5_3KaniRow = CommonDS.ShzVR030Fhyo5_3Kani.T_ShzVR030Fhyo5_3Kani(0)
        SetDataFromJalnorexResultNumericEditor(row, m_resultNumericEditors, m_currentDisabledControls)
        SetDataFromJalnorexNumericEditor(row, m_numericEditors, m_currentDisabledControls)

        Dim row4_3 As ShzVR030Fhyo4_3KaniData.T_ShzVR030Fhyo4_3KaniRow = CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0)
        SetDataFromJalnorexNumericEditor(row4_3, m_numericEditorsFuhyo4_3)
        SetDataFromJalnorexResultNumericEditor(row4_3, m_resultNumericEditorsFuhyo4_3)
    End Sub

    ''' <summary>
    ''' フォーム表示後
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Scrolls back to the top-left each time the page is selected.
        pnlBase.AutoScrollPosition = New Point(0, 0)
    End Sub

#End Region

End Class
