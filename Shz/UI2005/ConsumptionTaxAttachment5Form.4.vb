' Moves values between the form's numeric editors and the first row of the Shz6ShuFhyo5Kani table,
' mapping each control to the column named like it minus "txt". DefineForm runs on Load and sorts
' the editors into arrays. Initialize then picks one of two disabled lists from the JigyobunruiKbn
' flag of the first M_CmmKomonsakiInfo row, and ShowData and SetData skip or blank every control
' in that list. PageCheck adds a confirmation when 9-1 to 9-3 are zero but some of 9-13 to 9-19
' are not. After a passing check, m_IsErrorChecked makes later calls return False at once until
' PageAfterSelect clears it.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Common.UI

Partial Public Class frmShz6ShuFuhyo5
    Inherits frmShz8PerTreePageBase

#Region "コントロール定義"

#End Region

#Region "メンバ定義"

#End Region

#Region "フォーム定義"

    ''' <summary>
    ''' Must run before Initialize, ShowData and SetData, because they all read these arrays;
    ''' Initialize picks its list from the two disabled-control arrays filled here.
    ''' </summary>
    Private Sub DefineForm()
        ' 特別な制御が必要な項目
        m_specialCaseResultNumericEditors = New JalnorexResultNumericEditor() {txtFhyo5Kingaku1}
        ' Kingaku1 is shown disabled but is still loaded and saved directly, with no check against
        ' the disabled list.
        For Each editor As JalnorexResultNumericEditor In m_specialCaseResultNumericEditors
            UIUtil.SetResultTextState(editor, UIUtil.TextState.Disabled)
            SetFormat(editor, True)
        Next

        ' 計算結果項目としたいコントロール
        m_resultNumericEditors = New JalnorexResultNumericEditor() {
                      txtFhyo5KazeiUriage6, txtFhyo5UriageRate7, txtFhyo5Shouhizei14, txtFhyo5UriageRate8, _
                      txtFhyo5Shouhizei15, txtFhyo5UriageRate9, txtFhyo5Shouhizei16, txtFhyo5UriageRate10, _
                      txtFhyo5Shouhizei17, txtFhyo5UriageRate11, txtFhyo5Shouhizei18, txtFhyo5UriageRate12, _
                      txtFhyo5Shouhizei19, txtFhyo5Sanshutsu20, txtFhyo5Sanshutsu21, txtFhyo5Sanshutsu22, _
                      txtFhyo5Sanshutsu23, txtFhyo5Sanshutsu24, txtFhyo5Sanshutsu25, txtFhyo5Sanshutsu26, _
                      txtFhyo5Sanshutsu27, txtFhyo5Sanshutsu28, txtFhyo5Sanshutsu29, txtFhyo5Sanshutsu30, _
                      txtFhyo5Sanshutsu31, txtFhyo5Sanshutsu32, txtFhyo5Sanshutsu33, txtFhyo5Sanshutsu34, _
                      txtFhyo5Sanshutsu35, txtFhyo5Sanshutsu36, txtFhyo5Sanshutsu37Select, txtFhyo5Sanshutsu37 _
                                    }
        ' 計算にも入力にも使うコントロール
        m_numericEditors = New JalnorexNumericEditor() {
                txtFhyo5Kingaku2, txtFhyo5Kingaku3, _
                txtFhyo5Kingaku4, txtFhyo5Kingaku5, txtFhyo5Shouhizei13, txtFhyo5KazeiUriage7, txtFhyo5KazeiUriage8, txtFhyo5KazeiUriage9, _
                txtFhyo5KazeiUriage10, txtFhyo5KazeiUriage11, txtFhyo5KazeiUriage12}

        ' 事業の区分が"True"のときに無効化するコントロール
        m_disabledControlsByJigyoBunruiKubunTrue = New Windows.Forms.Control() {txtShiireritsu1, txtFhyo5Kingaku5}

        ' 事業の区分が"False"のときに無効化するコントロール
        m_disabledControlsByJigyoBunruiKubunFalse = New Windows.Forms.Control() {
            txtFhyo5KazeiUriage6, txtFhyo5KazeiUriage7, txtFhyo5UriageRate7, txtFhyo5KazeiUriage8, txtFhyo5UriageRate8, _
            txtFhyo5KazeiUriage9, txtFhyo5UriageRate9, txtFhyo5KazeiUriage10, txtFhyo5UriageRate10, txtFhyo5KazeiUriage11, _
            txtFhyo5UriageRate11, txtFhyo5KazeiUriage12, txtFhyo5UriageRate12, txtFhyo5Shouhizei13, txtFhyo5Shouhizei14, _
            txtFhyo5Shouhizei15, txtFhyo5Shouhizei16, txtFhyo5Shouhizei17, txtFhyo5Shouhizei18, txtFhyo5Shouhizei19, _
            txtFhyo5Sanshutsu20, txtFhyo5Sanshutsu21MinashiKbn, txtFhyo5Sanshutsu21, txtFhyo5Sanshutsu22, txtFhyo5Sanshutsu23, _
            txtFhyo5Sanshutsu24, txtFhyo5Sanshutsu25, txtFhyo5Sanshutsu26, txtFhyo5Sanshutsu27, txtFhyo5Sanshutsu28, _
            txtFhyo5Sanshutsu29, txtFhyo5Sanshutsu30, txtFhyo5Sanshutsu31, txtFhyo5Sanshutsu32, txtFhyo5Sanshutsu33, _
            txtFhyo5Sanshutsu34, txtFhyo5Sanshutsu35, txtFhyo5Sanshutsu36, txtFhyo5Sanshutsu37Select, txtFhyo5Sanshutsu37 _
                                }
        ' 消費税額付近の必須入力項目
        m_checkTargetControls = New Windows.Forms.Control() {
            txtFhyo5KazeiUriage6, txtFhyo5KazeiUriage7, txtFhyo5KazeiUriage8, txtFhyo5KazeiUriage9, _
            txtFhyo5KazeiUriage10, txtFhyo5KazeiUriage11, txtFhyo5KazeiUriage12, txtFhyo5Shouhizei13, txtFhyo5Shouhizei14, _
            txtFhyo5Shouhizei15, txtFhyo5Shouhizei16, txtFhyo5Shouhizei17, txtFhyo5Shouhizei18, txtFhyo5Shouhizei19}
    End Sub

#End Region

#Region "制御"

    ''' <summary>
    ''' 9-13 ~ 9-19のエラーチェックの例外条件を判定する
    ''' </summary>
    ''' <returns>エラーにする場合 False</returns>
    Private Function ValidateShohizeiInput() As Boolean
        ' Starts as True, so a False JigyobunruiKbn, or any nonzero amount in 9-1 to 9-3, passes
        ' without looking at the targets.
        Dim ret As Boolean = True

        ' 大分類の事業区分が3種と4種の場合はチェックから除外する
        If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True Then

            ' 9-1 ~ 9-3がすべてゼロの時は9-13 ~ 9-19をチェックしない
            If txtFhyo5Kingaku1.CalculateValue = 0 AndAlso _
               txtFhyo5Kingaku2.CalculateValue = 0 AndAlso _
               txtFhyo5Kingaku3.CalculateValue = 0 Then

                ' Every entry of m_checkTargetControls is cast to JalnorexNumericEditor here, so
                ' adding any other control type to that array throws InvalidCastException at run
                ' time.
                For Each editor As JalnorexNumericEditor In m_checkTargetControls
                    ' One nonzero target is enough to fail; for example, 9-1 to 9-3 all 0 with
                    ' Shouhizei13 = 500 returns False.
                    If editor.CalculateValue <> 0 Then
                        ret = False
                        Exit For
                    End If
                Next
            End If
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Returns True when control validation fails or the user answers Yes to the zero-amount
    ''' message; only a False result sets m_IsErrorChecked.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        ' Once a check has passed, repeated calls skip validation and the message until
        ' PageAfterSelect resets the flag.
        If m_IsErrorChecked = True Then
            'すでにエラーをチェックしている場合はチェックしない
            Return False
        End If

        ' Validate returns True when validation succeeds, so ret is True only on a validation
        ' failure, and the extra check runs only after it passes.
        Dim ret As Boolean = Not Me.Validate()

        '*********************************************************
        '**** 付表５の９－１～３がすべてゼロの時は９－１３～１９のエラーではない
        If ret = False Then
            If Not ValidateShohizeiInput Then
                ' Only a Yes answer turns the result into True and takes the user back to the top
                ' of the panel at 9-1; any other answer leaves ret False.
                Select Case UIUtil.ShowMessage(UserContext, _
                                              "Shz_Con_Fuhyo5_4RanZeroErr", "Fuhyo", "付表5", "Kbn", "", "", "")
                    Case DialogResult.Yes
                        ret = True
                        pnlTableBody.AutoScrollPosition = New Point(0, 0)
                        txtFhyo5Kingaku1.Focus()
                End Select
            End If
        End If
        '*********************************************************

        If ret = False Then
            'FALSEの場合のみフラグ変更
            m_IsErrorChecked = True
        End If

        Return ret
    End Function

    Protected Overrides Sub PageAfterSelect()
        ' Cleared before the base call so the next PageCheck on this page runs the full check
        ' again.
        m_IsErrorChecked = False

        MyBase.PageAfterSelect()
        pnlTableBody.AutoScrollPosition = New Point(0, 0)

    End Sub

#End Region

#Region "データ制御"

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' JigyobunruiKbn True disables txtShiireritsu1 and Kingaku5; False disables the whole 6 to
        ' 37 block instead. If DefineForm has not run, this picks up Nothing.
        m_currentDisabledControls = If(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn, m_disabledControlsByJigyoBunruiKubunTrue, m_disabledControlsByJigyoBunruiKubunFalse)
    End Sub

    Friend Overrides Sub ShowData()

        ' Only row 0 is read, so the table must already hold at least one row.
        Dim shz6ShuFhyo5KaniRow As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow = CommonDS.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0)

        Dim resultEditor As JalnorexResultNumericEditor
        Dim numericEditor As JalnorexNumericEditor
        Dim columnName As String

        ' 特殊な制御が必要な項目
        For Each resultEditor In m_specialCaseResultNumericEditors
            ' The column name comes from removing every "txt" in the control name; for example,
            ' txtFhyo5Kingaku1 reads column Fhyo5Kingaku1.
            resultEditor.DBValue = DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(resultEditor.Name.Replace("txt", String.Empty))
        Next

        ' コントロール対DB列が１対１の計算結果項目
        For Each resultEditor In m_resultNumericEditors
            columnName = resultEditor.Name.Replace("txt", String.Empty)

            ' 金額計算対象外のコントロールは検索しない
            If Array.IndexOf(m_currentDisabledControls, DirectCast(resultEditor, Windows.Forms.Control)) = -1 Then
                ' Each enabled result editor is registered with its column value, passed twice,
                ' and the matching flag column; Fhyo5Sanshutsu20 pairs with Fhyo5Sanshutsu20Kbn.
                m_overWriteControler.Add(resultEditor, _
                                         DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(columnName), _
                                         DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(columnName), _
                                         DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(String.Format("{0}Kbn", columnName)))

            End If
        Next

        ' 入力可能項目
        For Each numericEditor In m_numericEditors
            ' Disabled input editors keep whatever value they had and are not filled from the row.
            If Array.IndexOf(m_currentDisabledControls, DirectCast(numericEditor, Windows.Forms.Control)) = -1 Then
                ' 金額計算対象外のコントロールは検索しない
                numericEditor.DBValue = DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(numericEditor.Name.Replace("txt", String.Empty))
            End If
        Next

        '2018.10 UPDATE START

        ' "第2種事業"/"第3種事業"/"第4種事業"/"第5種事業" を1つ保持している場合は、そこから取得する。
        txtShiireritsu1.Clear()
        ' Both labels are cleared first so that whichever branch below does not set one stays
        ' empty.
        txtFhyo5Sanshutsu21MinashiKbn.Clear()

        ' 大分類の事業区分が3種と4種の場合は記入不可とする
        If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = False Then
            ' Kingaku5 is enabled in this branch, so it was just loaded above; the label is filled
            ' only when that amount is nonzero.
            If txtFhyo5Kingaku5.CalculateValue <> 0 Then
                Dim i As Integer
                ' The first true JigyoKbn column wins. With JigyoKbn1 and JigyoKbn2 false and
                ' JigyoKbn3 true, GetName(3) is shown and the loop exits with i = 3.
                For i = 1 To 6
                    If NullReplace.NBool(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)(String.Format("JigyoKbn{0}", i))) Then

                        txtShiireritsu1.DBValue = Data2005.ShzCommon.MinashiKbn.GetName(i)
                        Exit For
                    End If
                Next i
                '1つも持っていなかった場合は"第2種事業"とする
                If i > 6 Then
                    ' A completed For loop leaves i at 7, which marks the case where none of the
                    ' six flags was set.
                    txtShiireritsu1.DBValue = Data2005.ShzCommon.MinashiKbn.GetName("2")
                End If
            End If
        Else
            ' In this branch txtShiireritsu1 is disabled, so the stored Fhyo5Sanshutsu21MinashiKbn
            ' code is shown through GetName instead.
            txtFhyo5Sanshutsu21MinashiKbn.DBValue = Data2005.ShzCommon.MinashiKbn.GetName(shz6ShuFhyo5KaniRow.Fhyo5Sanshutsu21MinashiKbn)
        End If
        '2018.10 UPDATE END

    End Sub

    Friend Overrides Sub SetData()

        Dim shz6ShuFhyo5KaniRow As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow = CommonDS.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0)

        Dim resultEditor As JalnorexResultNumericEditor
        Dim normalEditor As JalnorexNumericEditor

        ' フォーマットと表示項目が１対１かつ無効化していないコントロールの処理
        For Each resultEditor In m_specialCaseResultNumericEditors
            ' Saved without any disabled-list check, mirroring how ShowData loads it.
            DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(resultEditor.Name.Replace("txt", String.Empty)) = DirectCast(resultEditor, JalnorexNumericEditor).DBValue
        Next

        Dim dbValue As Object = DBNull.Value
        Dim isOverWrite As Boolean = False
        Dim columnName As String
        ' 計算結果項目の処理
        For Each resultEditor In m_resultNumericEditors
            columnName = resultEditor.Name.Replace("txt", String.Empty)

            ' 無効化している項目の場合
            If Array.IndexOf(m_currentDisabledControls, DirectCast(resultEditor, Windows.Forms.Control)) <> -1 Then
                ' A disabled result column is stored as DBNull with its Kbn flag False, so values
                ' left from the other JigyobunruiKbn mode do not remain in the row.
                dbValue = DBNull.Value
                isOverWrite = False
            Else
                '無効化していない項目の場合
                dbValue = DirectCast(resultEditor, JalnorexNumericEditor).DBValue
                isOverWrite = resultEditor.IsOverWrite
            End If
            ' Every result column and its "{column}Kbn" flag are written on each save, whether the
            ' editor is enabled or not.
            DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(columnName) = dbValue
            DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(String.Format("{0}Kbn", columnName)) = isOverWrite
        Next

        ' 入力可能項目の処理
        For Each normalEditor In m_numericEditors
            ' 読み取り専用の設定の項目と無効になっている項目以外なら
            If normalEditor.ReadOnly = False AndAlso Array.IndexOf(m_currentDisabledControls, DirectCast(normalEditor, Windows.Forms.Control)) = -1 Then
                ' Unlike result columns, disabled or read-only input columns are left as they are
                ' in the row, not nulled.
                DirectCast(shz6ShuFhyo5KaniRow, Data.DataRow)(normalEditor.Name.Replace("txt", String.Empty)) = normalEditor.DBValue
            End If
        Next

    End Sub

#End Region

#Region "フォームイベント"

    Private Sub frmShz6ShuFuhyo5_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Filling the arrays here means Initialize, ShowData and SetData depend on Load having
        ' fired first.
        DefineForm()
    End Sub

    Private Sub MyDisposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        ' Drops the form's references to the control arrays and the overwrite helper once the form
        ' is disposed.
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_specialCaseResultNumericEditors = Nothing
        m_currentDisabledControls = Nothing
        m_disabledControlsByJigyoBunruiKubunTrue = Nothing
        m_disabledControlsByJigyoBunruiKubunFalse = Nothing
        m_checkTargetControls = Nothing
    End Sub

#End Region

End Class
