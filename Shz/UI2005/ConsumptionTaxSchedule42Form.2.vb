' Binds the numeric editors of this schedule page to the single row of the Shz10PerFhyo4_2Kani
' table. DefineForm sorts the editors into two groups: computed-result editors, which carry an
' overwrite flag, and plain numeric editors. ShowData and SetData then walk both arrays and derive
' each column name from the control name. Initialize must run DefineForm before either method,
' since both iterate the arrays it fills.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz10PerFuhyo42
    Inherits frmShz8PerTreePageBase

    '数値エディタ配列

    '数値エディタ（計算結果項目）配列

    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        DefineForm()
    End Sub

    Private Sub DefineForm()
        ' Result editors hold computed amounts that the user may overwrite. Each one maps to a
        ' value column plus a matching Kbn column that records whether it was overwritten.
        Me.m_resultNumericEditors = New JalnorexResultNumericEditor() {Me.txtFhyo4_2Kingaku4A, Me.txtFhyo4_2Kingaku4B, Me.txtFhyo4_2Kingaku4C, _
                Me.txtFhyo4_2Kingaku5A, Me.txtFhyo4_2Kingaku5B, Me.txtFhyo4_2Kingaku5C, Me.txtFhyo4_2Kingaku11B, Me.txtFhyo4_2Kingaku11C, _
                Me.txtFhyo4_2Kingaku12B, Me.txtFhyo4_2Kingaku12C}

        ' Every editor here maps to a column with the same name minus "txt", so renaming a control
        ' breaks the row lookup.
        Me.m_numericEditors = New JalnorexNumericEditor() {Me.txtFhyo4_2Kingaku1A, Me.txtFhyo4_2Kingaku1B, Me.txtFhyo4_2Kingaku1C, Me.txtFhyo4_2Kingaku1X,
                Me.txtFhyo4_2Kingaku1_1A, Me.txtFhyo4_2Kingaku1_1B, Me.txtFhyo4_2Kingaku1_1C, Me.txtFhyo4_2Kingaku1_1X,
                Me.txtFhyo4_2Kingaku2A, Me.txtFhyo4_2Kingaku2B, Me.txtFhyo4_2Kingaku2C, Me.txtFhyo4_2Kingaku2X,
                Me.txtFhyo4_2Kingaku3A, Me.txtFhyo4_2Kingaku3B, Me.txtFhyo4_2Kingaku3C, Me.txtFhyo4_2Kingaku3X,
                Me.txtFhyo4_2Kingaku4X, Me.txtFhyo4_2Kingaku5X,
                Me.txtFhyo4_2Kingaku6A, Me.txtFhyo4_2Kingaku6B, Me.txtFhyo4_2Kingaku6C, Me.txtFhyo4_2Kingaku6X,
                Me.txtFhyo4_2Kingaku7A, Me.txtFhyo4_2Kingaku7B, Me.txtFhyo4_2Kingaku7C, Me.txtFhyo4_2Kingaku7X,
                Me.txtFhyo4_2Kingaku8A, Me.txtFhyo4_2Kingaku8B, Me.txtFhyo4_2Kingaku8C, Me.txtFhyo4_2Kingaku8X,
                Me.txtFhyo4_2Kingaku9A, Me.txtFhyo4_2Kingaku9B, Me.txtFhyo4_2Kingaku9C, Me.txtFhyo4_2Kingaku9X,
                Me.txtFhyo4_2Kingaku11X, Me.txtFhyo4_2Kingaku12X, Me.txtFhyo4_2Kingaku13B, Me.txtFhyo4_2Kingaku13C, Me.txtFhyo4_2Kingaku13X,
                Me.txtFhyo4_2Kingaku14B, Me.txtFhyo4_2Kingaku14C, Me.txtFhyo4_2Kingaku14X, Me.txtFhyo4_2Kingaku15B, Me.txtFhyo4_2Kingaku15C, Me.txtFhyo4_2Kingaku15X}
    End Sub

    ''' <summary>
    ''' 入力チェック処理
    ''' </summary>
    ''' <returns>True：入力エラーあり、False：入力エラーなし</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean

        ' Validate reports success as True, so it is inverted to match this method's contract,
        ' where True means an input error.
        Return Not Me.Validate()

    End Function

    ''' <summary>
    ''' ページ選択直後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Resets the table body scroll to the top-left corner each time the page is selected,
        ' after the base handling has run.
        Me.pnlTableBody.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub


    ''' <summary>
    ''' データを画面表示する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()
        ' Only the first row is used, so the table must already contain at least one row.
        Dim tmpRow As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow = CommonDS.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)
        Dim sFieldName As String

        '数値エディタ配列を回して、OverWriteControlerに追加する
        For Each editor As JalnorexResultNumericEditor In Me.m_resultNumericEditors
            ' For example, txtFhyo4_2Kingaku4A maps to column Fhyo4_2Kingaku4A and to its flag
            ' column Fhyo4_2Kingaku4AKbn.
            sFieldName = editor.Name.Replace("txt", "")
            Me.m_overWriteControler.Add(editor, tmpRow(sFieldName), tmpRow(sFieldName), tmpRow(String.Format("{0}Kbn", sFieldName)))
        Next
        '数値エディタ配列を回して、対応する項目をセットする
        For Each editor As JalnorexNumericEditor In Me.m_numericEditors
            editor.DBValue = tmpRow(editor.Name.Replace("txt", ""))
        Next

    End Sub

    ''' <summary>
    ''' コントロールに入力されている値をデータテーブル行にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()
        Dim tmpRow As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow = CommonDS.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)
        Dim sFieldName As String

        '数値エディタ配列を回して、値と上書き区分をセットする
        For Each editor As JalnorexResultNumericEditor In Me.m_resultNumericEditors
            sFieldName = editor.Name.Replace("txt", "")
            tmpRow(sFieldName) = editor.DBValue
            ' Stores whether the user overwrote the computed value, the same Kbn column that
            ' ShowData passes to the overwrite controller.
            tmpRow(String.Format("{0}Kbn", sFieldName)) = editor.IsOverWrite
        Next
        '数値エディタ配列を回して、対応する項目をセットする
        For Each editor As JalnorexNumericEditor In Me.m_numericEditors
            ' Read-only editors are skipped, so their row values stay untouched.
            If editor.ReadOnly = False Then
                tmpRow(editor.Name.Replace("txt", "")) = editor.DBValue
            End If
        Next
    End Sub
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops the references the form holds once it has been disposed.
        Me.m_overWriteControler = Nothing

        Me.m_numericEditors = Nothing
        Me.m_resultNumericEditors = Nothing
    End Sub

End Class
