' Binds the first row of the ShzV272Fhyo1Ippan table to this page's numeric editors, for both
' display and saving. Initialize collects the editors bound to that table, and it must run before
' ShowData or SetData, which read the arrays it fills. Each editor's column is its control name
' with "txt" removed. Result editors outside the syudo set also carry a companion "Kbn" column
' that holds their overwrite flag. ShowData pushes row values into the editors, SetData pulls them
' back, and the Disposed handler clears the shared fields.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzV272Fuhyo1
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "定数/変数"

    '1マスUI用上書き制御クラス
    '入力可能NumericEditor
    '結果計算エディタ
    '使用不可の項目
#End Region

#Region "PageBaseでオーバーライドしたメソッドのオーバーライド"


    ''' <summary>
    ''' このページが選択された後
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        MyBase.PageAfterSelect()

        ' Returns the panel to its top-left corner each time the page is selected.
        Me.pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    ''' <summary>
    ''' ページのエラーチェック
    ''' エラーの場合は、Trueを返す
    ''' </summary>
    ''' <returns>
    ''' Trueの場合、エラーあり
    '''  Falseの場合、エラーなし
    ''' </returns>
    ''' <remarks>ページ全体のチェックを行います。
    ''' 入力値のチェックではありません。
    ''' 入力値のチェックはValidatingイベントで行います</remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' Validate returns True when validation succeeds, so negating it makes True mean an error,
        ' as PageCheck expects.
        Return Not Me.Validate()
    End Function

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        ' The syudo editors are a subset of the result editors, so each result editor is handled
        ' one way or the other in ShowData and SetData.
        m_syudoControls = GetSyudoResultEditors(m_resultNumericEditors, table).ToArray()
        m_disabledControls = New Control() {}
    End Sub

    ''' <summary>
    ''' データ表示
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()
        ' Assumes the table already has at least one row, because only index 0 is read or written.
        Dim currRow As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow = CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0)
        Dim basePascalcase As String

        For Each overwriteCtrl As JalnorexResultNumericEditor In m_resultNumericEditors
            ' For example, "txtZeigaku" maps to the column "Zeigaku", and its flag column is
            ' "ZeigakuKbn".
            basePascalcase = overwriteCtrl.Name.Replace("txt", String.Empty)
            '使用不可の項目はスキップ
            If m_disabledControls.Contains(overwriteCtrl) Then Continue For
            ' Syudo editors take only the value, while other editors are registered with the
            ' overwrite controller along with their Kbn flag.
            If m_syudoControls.Contains(overwriteCtrl) Then
                overwriteCtrl.DBValue = currRow(basePascalcase)

            Else
                'それ以外は通常の１マスUI制御の基本的な処理パタン
                m_overWriteControler.Add(overwriteCtrl, currRow(basePascalcase), currRow(basePascalcase), currRow(String.Format("{0}Kbn", basePascalcase)))
            End If

        Next
        Dim currEditor As JalnorexNumericEditor
        For Each currEditor In m_numericEditors
            If Not m_disabledControls.Contains(currEditor) Then
                currEditor.DBValue = currRow(currEditor.Name.Replace("txt", String.Empty))

            End If
        Next

    End Sub

    ''' <summary>
    ''' データDBへセット 
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()
        Dim basePascalcase As String
        Dim currRow As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow = CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0)

        For Each overwriteCtrl As JalnorexResultNumericEditor In m_resultNumericEditors
            basePascalcase = overwriteCtrl.Name.Replace("txt", String.Empty)
            '使用不可の項目はスキップ
            If m_disabledControls.Contains(overwriteCtrl) Then Continue For

            If m_syudoControls.Contains(overwriteCtrl) Then
                '区分はセットしない
                currRow(basePascalcase) = overwriteCtrl.DBValue
            Else
                '通常の項目の場合
                '１マスコントロールの上書き区分
                currRow(basePascalcase) = overwriteCtrl.DBValue
                ' Stores whether the user overwrote the calculated value, so ShowData can restore
                ' that state through the controller.
                currRow(String.Format("{0}Kbn", basePascalcase)) = overwriteCtrl.IsOverWrite
            End If
        Next
        For Each numEditor As JalnorexNumericEditor In m_numericEditors
            ' Read-only editors are shown in ShowData but never written back to the row.
            If numEditor.ReadOnly OrElse _
               m_disabledControls.Contains(numEditor) Then
                Continue For
            End If
            currRow(numEditor.Name.Replace("txt", String.Empty)) = numEditor.DBValue

        Next

    End Sub

#End Region

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_syudoControls = Nothing
        m_disabledControls = Nothing
    End Sub

End Class
