' Copies the values on this page's text boxes into the first row of the table
' T_ShzV272Fhyo2_2Ippan, checks the page before it is left, and scrolls back to the top when the
' page is selected. SetData writes each box's DBValue into the matching column, and for some boxes
' also its IsOverWrite state into the column ending in Kbn. Four of those Kbn columns are written
' only when overWriteKbn is set. PageCheck commits the pending edit and then hands the check to
' PageCheckV272Fuhyo2Fuhyo22. Disposal drops the form's reference to shzOverWriteControler.
Option Strict On
Option Explicit On

Partial Public Class frmShzV272Fuhyo22
    Inherits frmShz8PerTreePageBase

#Region "非公開メンバ"

    '上書き区分


#End Region

    ''' <summary>
    '''データをセットする
    ''' </summary>
    Friend Overrides Sub SetData()
        ' Typed row that receives every value from the page. The values are set on the in-memory
        ' row only; nothing is saved here.
        Dim dtT_ShzV272Fhyo2_2Ippan As Data2005.ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow
        With ShzV272Fhyo22Ippan
            ' Always uses row 0, so the table needs at least one row before this runs; an empty
            ' table makes the index raise an exception.
            dtT_ShzV272Fhyo2_2Ippan = .T_ShzV272Fhyo2_2Ippan.Item(0)

            ' Each DBValue is written to the column with the same line letter and number, so
            ' adding a box to the page also needs its own line here.
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku1A = txtFhyo22Kingaku1A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku1B = txtFhyo22Kingaku1B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku1C = txtFhyo22Kingaku1C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku2D = txtFhyo22Kingaku2D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku3D = txtFhyo22Kingaku3D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku6D = txtFhyo22Kingaku6D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NKazeiUriageRate = txtKazeiUriageRate.DBValue
            ' The override state of the rate box goes to its own column, so the row keeps both the
            ' value and whether the box was overwritten.
            dtT_ShzV272Fhyo2_2Ippan.NKazeiUriageRateKbn = txtKazeiUriageRate.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku8A = txtFhyo22Kingaku8A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku8B = txtFhyo22Kingaku8B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku8C = txtFhyo22Kingaku8C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku9A = txtFhyo22Kingaku9A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku9AKbn = txtFhyo22Kingaku9A.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku9B = txtFhyo22Kingaku9B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku9BKbn = txtFhyo22Kingaku9B.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku9C = txtFhyo22Kingaku9C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku9CKbn = txtFhyo22Kingaku9C.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku10C = txtFhyo22Kingaku10C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku10D = txtFhyo22Kingaku10D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku11C = txtFhyo22Kingaku11C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku11CKbn = txtFhyo22Kingaku11C.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku11D = txtFhyo22Kingaku11D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku12A = txtFhyo22Kingaku12A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku12B = txtFhyo22Kingaku12B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku12C = txtFhyo22Kingaku12C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku13A = txtFhyo22Kingaku13A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku13B = txtFhyo22Kingaku13B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku13C = txtFhyo22Kingaku13C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku15A = txtFhyo22Kingaku15A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku15B = txtFhyo22Kingaku15B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku15C = txtFhyo22Kingaku15C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku15D = txtFhyo22Kingaku15D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku16A = txtFhyo22Kingaku16A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku16B = txtFhyo22Kingaku16B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku16C = txtFhyo22Kingaku16C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku16D = txtFhyo22Kingaku16D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku17A = txtFhyo22Kingaku17A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku17B = txtFhyo22Kingaku17B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku17C = txtFhyo22Kingaku17C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku17D = txtFhyo22Kingaku17D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku18A = txtFhyo22Kingaku18A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku18B = txtFhyo22Kingaku18B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku18C = txtFhyo22Kingaku18C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku18D = txtFhyo22Kingaku18D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku19A = txtFhyo22Kingaku19A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku19B = txtFhyo22Kingaku19B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku19C = txtFhyo22Kingaku19C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku19D = txtFhyo22Kingaku19D.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku20A = txtFhyo22Kingaku20A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku20B = txtFhyo22Kingaku20B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku20C = txtFhyo22Kingaku20C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku21A = txtFhyo22Kingaku21A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku21B = txtFhyo22Kingaku21B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku21C = txtFhyo22Kingaku21C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku22A = txtFhyo22Kingaku22A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku22AKbn = txtFhyo22Kingaku22A.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku22B = txtFhyo22Kingaku22B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku22BKbn = txtFhyo22Kingaku22B.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku22C = txtFhyo22Kingaku22C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku22CKbn = txtFhyo22Kingaku22C.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku23A = txtFhyo22Kingaku23A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku23AKbn = txtFhyo22Kingaku23A.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku23B = txtFhyo22Kingaku23B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku23BKbn = txtFhyo22Kingaku23B.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku23C = txtFhyo22Kingaku23C.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku23CKbn = txtFhyo22Kingaku23C.IsOverWrite
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku24A = txtFhyo22Kingaku24A.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku24B = txtFhyo22Kingaku24B.DBValue
            dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku24C = txtFhyo22Kingaku24C.DBValue
            ' The flags for 1B, 1C, 8B and 8C are written only when overWriteKbn is True. When it
            ' is False, those four columns keep whatever the row already held, even if the boxes
            ' were overwritten.
            If Me.overWriteKbn Then
                dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku1BKbn = txtFhyo22Kingaku1B.IsOverWrite
                dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku1CKbn = txtFhyo22Kingaku1C.IsOverWrite
                dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku8BKbn = txtFhyo22Kingaku8B.IsOverWrite
                dtT_ShzV272Fhyo2_2Ippan.NFhyo2_2Kingaku8CKbn = txtFhyo22Kingaku8C.IsOverWrite
            End If
        End With
    End Sub

    ''' <summary>
    ''' ページのチェック
    ''' </summary>
    ''' <returns>チェック結果</returns>
    Protected Overrides Function PageCheck() As Boolean

        ' Starts as False, so the function also returns False when the Try block throws before rtn
        ' is set.
        Dim rtn As Boolean

        Try

            ' Runs validation on the active control first, so a value still being edited is
            ' committed before the page check reads it.
            Me.Validate()

            ' When the check passes, the page is scrolled to the top-left and focus goes to the
            ' first amount box, 1A. When it fails, nothing is moved and False is returned.
            If PageCheckV272Fuhyo2Fuhyo22() Then
                pnlMain.AutoScrollPosition = New Point(0, 0)
                txtFhyo22Kingaku1A.Focus()
                rtn = True
            Else
                rtn = False
            End If

        Catch ex As Exception
            ' The exception is shown to the user and not rethrown. rtn then stays False, so the
            ' caller treats the page as not passing the check.
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        Return rtn

    End Function

    ''' <summary>
    ''' ツリー選択後処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        ' The base processing runs first. The scroll is reset after it, so the page always opens
        ' at its top-left after a tree selection.
        MyBase.PageAfterSelect()

        pnlMain.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' 後放棄処理
    ''' </summary>
    Private Sub frmShzV272Fuhyo22_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Clears the form's reference to shzOverWriteControler when the form is disposed, so the
        ' disposed form no longer holds that object.
        Me.shzOverWriteControler = Nothing

    End Sub

End Class
