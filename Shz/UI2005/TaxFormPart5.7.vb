' Loads one T_Shz8perFhyo5Kani row into groups of numeric editors and writes them back, pairing
' each editor with the column named by its control name with "txt" removed. DefineForm builds the
' editor groups. Initialize then picks which disabled group applies from the JigyobunruiKbn flag
' of the first M_CmmKomonsakiInfo row. ShowData and SetData consult that choice, so both need
' DefineForm and Initialize to have run first. PageCheck combines Validate with a tax-input check
' and caches a passing result in m_IsErrorChecked until PageAfterSelect clears it.
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzCommon
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz8PerFuhyo5
    Inherits frmShz8PerTreePageBase

    Private Sub DefineForm()

        ' This lone editor skips overwrite tracking: ShowData and SetData copy its column
        ' directly, whatever the disabled set is.
        Me.m_specialCaseResultNumericEditors = New Framework.UI.JalnorexResultNumericEditor() _
            {Me.txtFhyo5Kingaku1}
        For Each edit As Framework.UI.JalnorexResultNumericEditor In Me.m_specialCaseResultNumericEditors
            Framework.UI.UIUtil.SetResultTextState(edit, Framework.UI.UIUtil.TextState.Normal)
            SetFormat(edit, True)
        Next edit

        ' Each editor here goes through m_overWriteControler and has a companion "Kbn" column
        ' holding its overwrite flag; for example, txtFhyo5Sanshutsu18 maps to Fhyo5Sanshutsu18
        ' and Fhyo5Sanshutsu18Kbn.
        Me.m_resultNumericEditors = New Framework.UI.JalnorexResultNumericEditor() {
            Me.txtFhyo5KazeiUriage6, Me.txtFhyo5UriageRate7, Me.txtFhyo5Shouhizei13,
            Me.txtFhyo5UriageRate8, Me.txtFhyo5Shouhizei14, Me.txtFhyo5UriageRate9,
            Me.txtFhyo5Shouhizei15, Me.txtFhyo5UriageRate10, Me.txtFhyo5Shouhizei16,
            Me.txtFhyo5UriageRate11, Me.txtFhyo5Shouhizei17, Me.txtFhyo5Sanshutsu18,
            Me.txtFhyo5Sanshutsu19, Me.txtFhyo5Sanshutsu20, Me.txtFhyo5Sanshutsu21,
            Me.txtFhyo5Sanshutsu22, Me.txtFhyo5Sanshutsu23, Me.txtFhyo5Sanshutsu24,
            Me.txtFhyo5Sanshutsu25, Me.txtFhyo5Sanshutsu26, Me.txtFhyo5Sanshutsu27,
            Me.txtFhyo5Sanshutsu28, Me.txtFhyo5Sanshutsu29, Me.txtFhyo5Sanshutsu30Select,
            Me.txtFhyo5Sanshutsu30}

        ' Plain editors map to one column each, with no overwrite flag.
        Me.m_numericEditors = New Framework.UI.JalnorexNumericEditor() _
            {Me.txtFhyo5Kingaku2, Me.txtFhyo5Kingaku3, Me.txtFhyo5Kingaku4 _
            , Me.txtFhyo5Kingaku5, Me.txtFhyo5Shouhizei12 _
            , Me.txtFhyo5KazeiUriage7, Me.txtFhyo5KazeiUriage8, Me.txtFhyo5KazeiUriage9 _
            , Me.txtFhyo5KazeiUriage10, Me.txtFhyo5KazeiUriage11}


        'add start 20110331
        '事業分類区分がTrue(第一種・第三種事業以外)の場合に非活性とするコントロール
        Me.m_disabledControlsByJigyoBunruiKubunTrue = _
                        New Windows.Forms.Control() _
                        {Me.txtShiireritsu1, Me.txtFhyo5Kingaku5}

        '事業分類区分がFalse(第一種・第三種事業の場合)の場合に非活性とするコントロール
        Me.m_disabledControlsByJigyoBunruiKubunFalse = New Windows.Forms.Control() _
                     {Me.txtFhyo5KazeiUriage6, Me.txtFhyo5Shouhizei12, Me.txtFhyo5KazeiUriage7 _
                      , Me.txtFhyo5UriageRate7, Me.txtFhyo5Shouhizei13, Me.txtFhyo5KazeiUriage8 _
                      , Me.txtFhyo5UriageRate8 _
                      , Me.txtFhyo5Shouhizei14, Me.txtFhyo5KazeiUriage9, Me.txtFhyo5UriageRate9 _
                      , Me.txtFhyo5Shouhizei15, Me.txtFhyo5KazeiUriage10, Me.txtFhyo5UriageRate10 _
                      , Me.txtFhyo5Shouhizei16, Me.txtFhyo5KazeiUriage11, Me.txtFhyo5UriageRate11 _
                      , Me.txtFhyo5Shouhizei17, Me.txtFhyo5Sanshutsu18, Me.txtFhyo5Sanshutsu19MinashiKbn _
                      , Me.txtFhyo5Sanshutsu19, Me.txtFhyo5Sanshutsu20, Me.txtFhyo5Sanshutsu21 _
                      , Me.txtFhyo5Sanshutsu22, Me.txtFhyo5Sanshutsu23, Me.txtFhyo5Sanshutsu24 _
                      , Me.txtFhyo5Sanshutsu25, Me.txtFhyo5Sanshutsu26, Me.txtFhyo5Sanshutsu27 _
                      , Me.txtFhyo5Sanshutsu28, Me.txtFhyo5Sanshutsu29, Me.txtFhyo5Sanshutsu30Select _
                      , Me.txtFhyo5Sanshutsu30
                      }

        ' ValidateShohizeiInput scans these editors for any nonzero value.
        Me.m_checkTargetControls = New Windows.Forms.Control() _
                   {Me.txtFhyo5KazeiUriage6, Me.txtFhyo5KazeiUriage7, Me.txtFhyo5KazeiUriage8 _
                      , Me.txtFhyo5KazeiUriage9, Me.txtFhyo5KazeiUriage10, Me.txtFhyo5KazeiUriage11 _
                      , Me.txtFhyo5Shouhizei12, Me.txtFhyo5Shouhizei13 _
                      , Me.txtFhyo5Shouhizei14, Me.txtFhyo5Shouhizei15, Me.txtFhyo5Shouhizei16 _
                      , Me.txtFhyo5Shouhizei17}

        'add end
    End Sub

    ''' <summary>
    ''' Drops every array and the overwrite controller so the disposed form holds no references to
    ''' its controls.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Me.Disposed

        Me.m_overWriteControler = Nothing
        Me.m_numericEditors = Nothing
        Me.m_resultNumericEditors = Nothing
        Me.m_specialCaseResultNumericEditors = Nothing
        Me.m_currentDisabledControls = Nothing
        Me.m_disabledControlsByJigyoBunruiKubunTrue = Nothing
        Me.m_disabledControlsByJigyoBunruiKubunFalse = Nothing
        Me.m_checkTargetControls = Nothing

    End Sub

    ''' <summary>
    ''' 消費税額の入力をチェック
    '''   第１項～第４項について入力があること
    ''' </summary>
    Private Function ValidateShohizeiInput() As Boolean

        ' Starts as passing, so the check can fail only in the one branch below.
        Dim value As Boolean = True

        ' The check applies only when the first M_CmmKomonsakiInfo row's JigyobunruiKbn is True;
        ' otherwise it always passes.
        If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True Then

            ' Example: Kingaku1, 2 and 3 all zero with KazeiUriage6 = 1000 makes the result False;
            ' any nonzero among Kingaku1 to 3 skips the scan and passes.
            If CType(Me.txtFhyo5Kingaku1, JalnorexNumericEditor).CalculateValue = Decimal.Zero AndAlso _
                Me.txtFhyo5Kingaku2.CalculateValue = Decimal.Zero AndAlso _
                Me.txtFhyo5Kingaku3.CalculateValue = Decimal.Zero _
            Then
                Dim targetEditor As JalnorexNumericEditor
                For Each targetControl As Windows.Forms.Control In Me.m_checkTargetControls
                    ' Every entry in m_checkTargetControls must be a JalnorexNumericEditor, or
                    ' this cast throws.
                    targetEditor = CType(targetControl, JalnorexNumericEditor)
                    If targetEditor.CalculateValue <> Decimal.Zero Then
                        value = False
                        Exit For
                    End If
                Next targetControl
            End If
        End If
        Return value

    End Function

    Protected Overloads Overrides Function PageCheck() As Boolean

        ' Once a check has passed, later calls return False at once without revalidating, until
        ' PageAfterSelect resets the flag.
        If Me.m_IsErrorChecked Then
            Return False
        End If

        ' Form.Validate returns True on success, so retVal is False when every control validated.
        Dim retVal As Boolean = Not Me.Validate()

        If retVal = False Then
            ' The tax-input check runs only after ordinary validation succeeded.
            If ValidateShohizeiInput() = False Then

                ' A Yes answer makes the result True and brings the user back to the top of the
                ' panel with txtFhyo5Kingaku1 focused; any other answer leaves retVal False.
                If UIUtil.ShowMessage(Me.UserContext, "Shz_Con_Fuhyo5_4RanZeroErr", "Fuhyo", "付表5", "Kbn", "", "", "") = Windows.Forms.DialogResult.Yes Then

                    retVal = True
                    Me.pnlTableBody.AutoScrollPosition = New Point(0, 0)
                    Me.txtFhyo5Kingaku1.Focus()

                End If

            End If
        End If

        ' Caches only the False outcome, which is what the early return above relies on.
        If retVal = False Then
            Me.m_IsErrorChecked = True
        End If

        Return retVal
    End Function

    Protected Overrides Sub PageAfterSelect()

        ' Cleared before the base call so the check runs afresh each time this page is selected.
        Me.m_IsErrorChecked = False

        MyBase.PageAfterSelect()

        Me.pnlTableBody.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' ShowData and SetData pass this array to Array.IndexOf, which throws
        ' ArgumentNullException if it is Nothing, so this must run after DefineForm and before
        ' either of them.
        m_currentDisabledControls = If(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn, m_disabledControlsByJigyoBunruiKubunTrue, m_disabledControlsByJigyoBunruiKubunFalse)
    End Sub

    Friend Overrides Sub ShowData()

        With Me.CommonDS

            ' Requires the table to hold at least one row; only row 0 is read.
            Dim row As Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow = .Shz8perFhyo5Kani.T_Shz8perFhyo5Kani(0)

            For Each txt As Framework.UI.JalnorexResultNumericEditor In Me.m_specialCaseResultNumericEditors
                ' String.Replace removes every "txt" in the name, not only the prefix.
                txt.DBValue = row(txt.Name.Replace("txt", String.Empty))
            Next txt

            Dim targetItemName As String

            For Each txt As Framework.UI.JalnorexResultNumericEditor In Me.m_resultNumericEditors
                targetItemName = txt.Name.Replace("txt", String.Empty)

                '使用不可の時は予想値をセットしない
                If Array.IndexOf(m_currentDisabledControls, txt) = -1 Then
                    ' Disabled editors are never registered, so they show no value; enabled ones
                    ' get the column value as both arguments plus the stored Kbn flag.
                    Me.m_overWriteControler.Add(txt, row(targetItemName), row(targetItemName), row(String.Format("{0}Kbn", targetItemName)))
                End If

            Next txt

            For Each txt As Framework.UI.JalnorexNumericEditor In Me.m_numericEditors

                '使用不可の時は値をセットしない
                If Array.IndexOf(m_currentDisabledControls, txt) = -1 Then
                    ' Loads Kingaku5 before the test below reads its CalculateValue, so this loop
                    ' must stay ahead of that branch.
                    txt.DBValue = row(txt.Name.Replace("txt", String.Empty))
                End If

            Next txt

            Dim joKbn As Integer

            'クリア
            Me.txtShiireritsu1.Clear()
            ' Both display fields are cleared first, so the one that does not apply to the current
            ' flag stays empty.
            Me.txtFhyo5Sanshutsu19MinashiKbn.Clear()

            If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = False Then

                If Me.txtFhyo5Kingaku5.CalculateValue <> 0 Then

                    ' Uses the first JigyoKbn1 to JigyoKbn5 flag that is True; for example, if
                    ' only JigyoKbn3 is set, the name for 3 is shown.
                    For joKbn = 1 To 5

                        '選択されている条項番号を設定
                        If NullReplace.NBool(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)(String.Format("JigyoKbn{0}", joKbn))) = True Then
                            Me.txtShiireritsu1.DBValue = MinashiKbn.GetName(joKbn)
                            Exit For
                        End If

                    Next

                    ' If no flag is True, the For loop leaves joKbn at 6, so "2" is used.
                    If joKbn > 5 Then
                        Me.txtShiireritsu1.DBValue = MinashiKbn.GetName("2")
                    End If

                End If

            Else
                ' With the flag True, txtShiireritsu1 is in the disabled set, so only the stored
                ' Fhyo5Sanshutsu19MinashiKbn is displayed.
                Me.txtFhyo5Sanshutsu19MinashiKbn.DBValue = MinashiKbn.GetName(row.Fhyo5Sanshutsu19MinashiKbn)
            End If

        End With

    End Sub

    Friend Overrides Sub SetData()

        With Me.CommonDS

            Dim row As Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow = .Shz8perFhyo5Kani.T_Shz8perFhyo5Kani(0)

            Dim targetItemName As String
            Dim dbValue As Object
            Dim kbnValue As Boolean

            For Each txt As Framework.UI.JalnorexResultNumericEditor In Me.m_specialCaseResultNumericEditors
                ' Written back unconditionally, whatever the disabled set is.
                row(txt.Name.Replace("txt", String.Empty)) = CType(txt, Framework.UI.JalnorexNumericEditor).DBValue()
            Next txt

            dbValue = DBNull.Value
            kbnValue = False

            For Each txt As Framework.UI.JalnorexResultNumericEditor In Me.m_resultNumericEditors

                targetItemName = txt.Name.Replace("txt", String.Empty)

                '使用不可の時は値をセットしない
                If Array.IndexOf(m_currentDisabledControls, txt) <> -1 Then
                    ' Disabled result editors overwrite their columns with DBNull and a False
                    ' flag, so values left over from the other mode are erased.
                    dbValue = DBNull.Value
                    kbnValue = False
                Else
                    dbValue = CType(txt, Framework.UI.JalnorexNumericEditor).DBValue()
                    ' IsOverWrite becomes the Kbn column, which ShowData passes back to
                    ' m_overWriteControler on the next load.
                    kbnValue = txt.IsOverWrite
                End If

                row(targetItemName) = dbValue
                row(String.Format("{0}Kbn", targetItemName)) = kbnValue

            Next txt

            For Each txt As Framework.UI.JalnorexNumericEditor In Me.m_numericEditors

                '使用不可の時は値をセットしない
                If txt.ReadOnly = False AndAlso Array.IndexOf(m_currentDisabledControls, txt) = -1 Then
                    row(txt.Name.Replace("txt", String.Empty)) = CType(txt, Framework.UI.JalnorexNumericEditor).DBValue()
                End If

            Next txt

        End With

    End Sub
End Class
