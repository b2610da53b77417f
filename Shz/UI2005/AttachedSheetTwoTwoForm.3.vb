' Handles one page of a form: it copies the page's numeric editors into the first row of a typed
' data table, checks the page before moving on, and resets the scroll position when the page is
' shown. SetData writes amounts, and for some fields a flag taken from IsOverWrite, into that row.
' PageCheck binds pending edits and then runs PageCheck10PerFhyo21. The overwrite controller field
' is built with the form and set to Nothing when the form is disposed.
Imports System.Drawing.Printing
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerFhyo2_2IppanDataTableAdapters
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Partial Public Class frmShz10PerFuhyo22
    Inherits frmShz8PerTreePageBase

    ''' <summary>上書き入力制御クラス</summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)


#Region "全般処理"

    ''' <summary>
    ''' データ設定
    ''' </summary>
    Friend Overrides Sub SetData()
        ' Only the row at index 0 is written, so the table must already hold at least one row
        ' before this runs, or Item(0) throws.
        Dim row As Data2005.Shz10PerFhyo2_2IppanData.T_Shz10PerFhyo2_2IppanRow = Me.Shz10PerFhyo22Ippan.T_Shz10PerFhyo2_2Ippan.Item(0)

        row.NFhyo2_2Kingaku1A = Me.txtFhyo2_2Kingaku1A.DBValue
        row.NFhyo2_2Kingaku1B = Me.txtFhyo2_2Kingaku1B.DBValue
        ' The field is declared as a result editor, so its value is read through the
        ' JalnorexNumericEditor type. Every result field below is read the same way.
        row.NFhyo2_2Kingaku1C = CType(Me.txtFhyo2_2Kingaku1C, JalnorexNumericEditor).DBValue
        ' The overwrite flags for 1C and 9C are stored only when m_isUseOverWrite is set;
        ' otherwise those Kbn columns keep whatever value the row already had.
        If m_isUseOverWrite Then
            row.Fhyo2_2Kingaku1CKbn = Me.txtFhyo2_2Kingaku1C.IsOverWrite
        End If

        row.NFhyo2_2Kingaku9A = Me.txtFhyo2_2Kingaku9A.DBValue
        row.NFhyo2_2Kingaku9B = Me.txtFhyo2_2Kingaku9B.DBValue
        row.NFhyo2_2Kingaku9C = CType(Me.txtFhyo2_2Kingaku9C, JalnorexNumericEditor).DBValue
        If m_isUseOverWrite Then
            row.Fhyo2_2Kingaku9CKbn = Me.txtFhyo2_2Kingaku9C.IsOverWrite
        End If

        ' The flags for the 10, 12, 23 and 24 fields are stored on every call, whatever
        ' m_isUseOverWrite holds.
        row.NFhyo2_2Kingaku10A = CType(Me.txtFhyo2_2Kingaku10A, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku10AKbn = Me.txtFhyo2_2Kingaku10A.IsOverWrite
        row.NFhyo2_2Kingaku10B = CType(Me.txtFhyo2_2Kingaku10B, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku10BKbn = Me.txtFhyo2_2Kingaku10B.IsOverWrite
        row.NFhyo2_2Kingaku10C = CType(Me.txtFhyo2_2Kingaku10C, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku10CKbn = Me.txtFhyo2_2Kingaku10C.IsOverWrite

        ' 11C and 13C are read directly, and no overwrite flag is stored for them, unlike 12C
        ' between them.
        row.NFhyo2_2Kingaku11C = Me.txtFhyo2_2Kingaku11C.DBValue
        row.NFhyo2_2Kingaku12C = CType(Me.txtFhyo2_2Kingaku12C, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku12CKbn = Me.txtFhyo2_2Kingaku12C.IsOverWrite
        row.NFhyo2_2Kingaku13C = Me.txtFhyo2_2Kingaku13C.DBValue

        row.NFhyo2_2Kingaku14A = Me.txtFhyo2_2Kingaku14A.DBValue
        row.NFhyo2_2Kingaku14B = Me.txtFhyo2_2Kingaku14B.DBValue
        row.NFhyo2_2Kingaku14C = Me.txtFhyo2_2Kingaku14C.DBValue

        row.NFhyo2_2Kingaku16A = Me.txtFhyo2_2Kingaku16A.DBValue
        row.NFhyo2_2Kingaku16B = Me.txtFhyo2_2Kingaku16B.DBValue
        row.NFhyo2_2Kingaku16C = Me.txtFhyo2_2Kingaku16C.DBValue
        ' Rows 16 to 20 each also carry an X column beside A, B and C. Rows 21, 22 and 25 have
        ' only A, B and C.
        row.NFhyo2_2Kingaku16X = Me.txtFhyo2_2Kingaku16X.DBValue

        row.NFhyo2_2Kingaku17A = Me.txtFhyo2_2Kingaku17A.DBValue
        row.NFhyo2_2Kingaku17B = Me.txtFhyo2_2Kingaku17B.DBValue
        row.NFhyo2_2Kingaku17C = Me.txtFhyo2_2Kingaku17C.DBValue
        row.NFhyo2_2Kingaku17X = Me.txtFhyo2_2Kingaku17X.DBValue

        row.NFhyo2_2Kingaku18A = Me.txtFhyo2_2Kingaku18A.DBValue
        row.NFhyo2_2Kingaku18B = Me.txtFhyo2_2Kingaku18B.DBValue
        row.NFhyo2_2Kingaku18C = Me.txtFhyo2_2Kingaku18C.DBValue
        row.NFhyo2_2Kingaku18X = Me.txtFhyo2_2Kingaku18X.DBValue

        row.NFhyo2_2Kingaku19A = Me.txtFhyo2_2Kingaku19A.DBValue
        row.NFhyo2_2Kingaku19B = Me.txtFhyo2_2Kingaku19B.DBValue
        row.NFhyo2_2Kingaku19C = Me.txtFhyo2_2Kingaku19C.DBValue
        row.NFhyo2_2Kingaku19X = Me.txtFhyo2_2Kingaku19X.DBValue

        row.NFhyo2_2Kingaku20A = Me.txtFhyo2_2Kingaku20A.DBValue
        row.NFhyo2_2Kingaku20B = Me.txtFhyo2_2Kingaku20B.DBValue
        row.NFhyo2_2Kingaku20C = Me.txtFhyo2_2Kingaku20C.DBValue
        row.NFhyo2_2Kingaku20X = Me.txtFhyo2_2Kingaku20X.DBValue

        row.NFhyo2_2Kingaku21A = Me.txtFhyo2_2Kingaku21A.DBValue
        row.NFhyo2_2Kingaku21B = Me.txtFhyo2_2Kingaku21B.DBValue
        row.NFhyo2_2Kingaku21C = Me.txtFhyo2_2Kingaku21C.DBValue

        row.NFhyo2_2Kingaku22A = Me.txtFhyo2_2Kingaku22A.DBValue
        row.NFhyo2_2Kingaku22B = Me.txtFhyo2_2Kingaku22B.DBValue
        row.NFhyo2_2Kingaku22C = Me.txtFhyo2_2Kingaku22C.DBValue

        row.NFhyo2_2Kingaku23A = CType(Me.txtFhyo2_2Kingaku23A, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku23AKbn = Me.txtFhyo2_2Kingaku23A.IsOverWrite
        row.NFhyo2_2Kingaku23B = CType(Me.txtFhyo2_2Kingaku23B, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku23BKbn = Me.txtFhyo2_2Kingaku23B.IsOverWrite
        row.NFhyo2_2Kingaku23C = CType(Me.txtFhyo2_2Kingaku23C, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku23CKbn = Me.txtFhyo2_2Kingaku23C.IsOverWrite

        row.NFhyo2_2Kingaku24A = CType(Me.txtFhyo2_2Kingaku24A, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku24AKbn = Me.txtFhyo2_2Kingaku24A.IsOverWrite
        row.NFhyo2_2Kingaku24B = CType(Me.txtFhyo2_2Kingaku24B, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku24BKbn = Me.txtFhyo2_2Kingaku24B.IsOverWrite
        row.NFhyo2_2Kingaku24C = CType(Me.txtFhyo2_2Kingaku24C, JalnorexNumericEditor).DBValue
        row.NFhyo2_2Kingaku24CKbn = Me.txtFhyo2_2Kingaku24C.IsOverWrite

        row.NFhyo2_2Kingaku25A = Me.txtFhyo2_2Kingaku25A.DBValue
        row.NFhyo2_2Kingaku25B = Me.txtFhyo2_2Kingaku25B.DBValue
        row.NFhyo2_2Kingaku25C = Me.txtFhyo2_2Kingaku25C.DBValue
    End Sub

    ''' <summary>
    ''' チェック処理実装
    ''' </summary>
    ''' <returns>検証結果</returns>
    Protected Overrides Function PageCheck() As Boolean
        ' Any exception in the binding or the check lands in the Catch below.
        Try
            ' 値をバインド
            Me.Validate()

            '入力チェック
            If Me.PageCheck10PerFhyo21() Then
                'トップにスクロール
                pnlMain.AutoScrollPosition = New Point(0, 0)
                ' On success the panel returns to the top and focus goes to the first amount
                ' field, so the page opens at its start next time.
                txtFhyo2_2Kingaku1A.Focus()
                Return True
            End If

            ' When the check fails, the scroll position and focus are left as they are.
            Return False
        Catch ex As Exception
            ' After the message no Return runs, so the function yields the Boolean default False
            ' and the page counts as not passing.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    Protected Overrides Sub PageAfterSelect()
        ' The base handling runs first, and then the panel is scrolled to the top each time the
        ' page is selected.
        MyBase.PageAfterSelect()
        pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

#End Region

    Private Sub frmShz10PerFuhyo22_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops the form's reference to the overwrite controller that was created with Me when the
        ' form was built.
        shzOverWriteControler = Nothing
    End Sub
End Class
