''' <summary>
''' 様式２－７－２　勘定科目内訳書－科目別の表等に記載すべき事業税額の計算明細書（２）
''' </summary>
Partial Public Class frmShzV272KazeiKeisanJigyo
	Inherits frmShz8PerTreePageBase

#Region "  変数定義  "

#End Region

	''' <summary>
	''' 画面の初期化処理を行います。
	''' </summary>
	Protected Overrides Sub Initialize()
		' Both control lists must be filled before ShowData runs, because ShowData and the
		' Enter/Leave wiring below read them; every text editor on pnlMain gets the same pair of
		' handlers.
		Try
			'金額用エリアの設定
			m_KingakuAllList = pnlMain.Controls.OfType(Of Framework.UI.JalnorexNumericEditor)().ToList()
			'科目名制御用エリアの設定
			m_KamokuNameList = pnlMain.Controls.OfType(Of Framework.UI.JalnorexTextEditor)().ToList()

			For Each ctrl As Framework.UI.JalnorexTextEditor In m_KamokuNameList.ToArray()
				AddHandler ctrl.Enter, AddressOf txtJigyoKazeiName_Enter
				AddHandler ctrl.Leave, AddressOf txtJigyoKazeiName_Leave
			Next

			'全項目を画面に表示する
			ShowData()

		Catch ex As Exception
			Throw ex
		End Try
	End Sub


	''' <summary>
	''' 画面に画面項目を表示します。
	''' </summary>
	''' <remarks>このメソッド内でテーブルデータをコントロールに設定してください。(マッピング)</remarks>
	Friend Overrides Sub ShowData()
		Try
			' The screen always maps to the first row of the table, so the table must already hold
			' at least one row or Item(0) fails.
			Dim row As Jalnorex.Ixvorio.Shz.Data2005.ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiRow = m_CommonDS.ShzV272JigyoKazei.T_ShzV272JigyoKazei.Item(0)
			With row

				txtJigyoKazeiName25.DBValue = .NJigyoKazeiName25
				txtJigyoKazeiName26.DBValue = .NJigyoKazeiName26
				txtJigyoKazeiName27.DBValue = .NJigyoKazeiName27
				txtJigyoKazeiName28.DBValue = .NJigyoKazeiName28
				txtJigyoKazeiName29.DBValue = .NJigyoKazeiName29
				txtJigyoKazeiName30.DBValue = .NJigyoKazeiName30

				' On the first set, every name editor starts with IsEqualizeText on, which is the
				' same state the Leave handler restores.
				If m_IsFirstSet Then
					For Each ctrl As Framework.UI.JalnorexTextEditor In m_KamokuNameList.ToArray()
						ctrl.IsEqualizeText = True
					Next
				End If

				'金額項目を表示する
				Call ShowDataToJalnorexNumericEditor(row, m_KingakuAllList.ToArray())

			End With
		Catch ex As Exception
			Throw ex
		End Try
	End Sub

	''' <summary>
	''' 画面項目のデータをデータセットに設定します。
	''' </summary>
	''' <remarks>このメソッド内でコントロールのデータをテーブルに設定してください。(マッピング)</remarks>
	Friend Overrides Sub SetData()
		Try
			' SetData writes to the same first row that ShowData reads, so the six name fields and
			' the amount editors round-trip through one record.
			Dim row As Jalnorex.Ixvorio.Shz.Data2005.ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiRow = m_CommonDS.ShzV272JigyoKazei.T_ShzV272JigyoKazei.Item(0)
			With row
				.NJigyoKazeiName25 = txtJigyoKazeiName25.DBValue
				.NJigyoKazeiName26 = txtJigyoKazeiName26.DBValue
				.NJigyoKazeiName27 = txtJigyoKazeiName27.DBValue
				.NJigyoKazeiName28 = txtJigyoKazeiName28.DBValue
				.NJigyoKazeiName29 = txtJigyoKazeiName29.DBValue
				.NJigyoKazeiName30 = txtJigyoKazeiName30.DBValue

				'金額項目をデータテーブルにセットする
				Call SetDataFromJalnorexNumericEditor(row, m_KingakuAllList.ToArray())

			End With

		Catch ex As Exception
			Throw ex
		End Try
	End Sub

	''' <summary>
	''' 前の項目へ移るイベント処理。
	''' </summary>
	Protected Overrides Function PageBeforeSelect() As Boolean
		' Moving focus to btnAffirmation makes the focused editor raise Leave, so a name box being
		' edited gets IsEqualizeText back on; this is skipped while m_IsPageAfterSelecting is set.
		If m_IsPageAfterSelecting = False Then
			btnAffirmation.Focus()
		End If
		Return MyBase.PageBeforeSelect()
	End Function
	''' <summary>
	''' ノード選択後表示
	''' </summary>
	Protected Overrides Sub PageAfterSelect()
		MyBase.PageAfterSelect()
		' After the base display, the panel scrolls back to its top-left so each visit starts at
		' the first item.
		pnlMain.AutoScrollPosition = New Point(0, 0)
	End Sub
	''' <summary>
	''' 閉じる処理
	''' </summary>
	Friend Overrides Function PageClose() As Boolean
		' Focus moves off any editor before closing so its Leave handler runs first.
		btnAffirmation.Focus()

		Return MyBase.PageClose()
	End Function

	''' <summary>
	''' フォームクローズ時の処理
	''' </summary>
	Private Sub frmShzV272KazeiKeisanJigyo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
		' The lists are emptied and released on dispose; they are created in Initialize.
		m_KingakuAllList.Clear()
		m_KingakuAllList = Nothing

		m_KamokuNameList.Clear()
		m_KamokuNameList = Nothing
	End Sub

	''' <summary>
	''' While a name box has focus, IsEqualizeText is off. Errors are shown as a message rather than
	''' rethrown, because this runs as an event handler.
	''' </summary>
	Private Sub txtJigyoKazeiName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Try
			CType(sender, Framework.UI.JalnorexTextEditor).IsEqualizeText = False
		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub txtJigyoKazeiName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Try
			CType(sender, Framework.UI.JalnorexTextEditor).IsEqualizeText = True
		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, False)
		End Try
	End Sub

End Class
