' Edit page for agricultural taxable income figures. Initialize gathers the numeric and text
' editors that sit directly on pnlMain and hooks Enter and Leave on the text editors, then calls
' ShowData. ShowData and SetData copy values between those editors and the first row of the
' CommonDS table, so Initialize must run before either of them. While a text editor has focus its
' IsEqualizeText is off, and it is turned back on when focus leaves.
Partial Public Class frmShz10PerKazeiNogyo
	Inherits frmShz8PerTreePageBase

	'---------------------------------------------------------------------
	' クラス変数宣言
	'---------------------------------------------------------------------

	'---------------------------------------------------------------------
	' 破棄イベント
	'---------------------------------------------------------------------
	Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

		'変数の破棄
		m_numericEditors = Nothing
		m_textEditors = Nothing

	End Sub

	''' <summary>
	''' 農業所得の内容欄のイベント(Enter、Leave)：文字を同じにする
	''' </summary>
	Private Sub txtNogyoKazeiName_Enter(sender As Object, e As EventArgs)

		' Any exception, such as a failed cast, is shown in an error dialog and not rethrown.
		Try

			'「JalnorexTextEditor」の「IsEqualizeText」をオフ
			DirectCast(sender, Framework.UI.JalnorexTextEditor).IsEqualizeText = False

		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

	Private Sub txtNogyoKazeiName_Leave(sender As Object, e As EventArgs)
		Try

			'「JalnorexTextEditor」の「IsEqualizeText」をオン
			DirectCast(sender, Framework.UI.JalnorexTextEditor).IsEqualizeText = True

		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub
	Protected Overrides Sub Initialize()

		'「数値エディット」コレクション作成
		m_numericEditors = pnlMain.Controls.OfType(Of Framework.UI.JalnorexNumericEditor)().ToArray()

		'「文字エディット」コレクション作成
		m_textEditors = pnlMain.Controls.OfType(Of Framework.UI.JalnorexTextEditor)().ToArray()

		'「文字エディット」のイベント割当
		For Each cntrNogyoKazeiName As Framework.UI.JalnorexTextEditor In m_textEditors
			' Only direct children of pnlMain are collected, so editors inside nested containers
			' get neither handlers nor data.
			AddHandler cntrNogyoKazeiName.Enter, AddressOf txtNogyoKazeiName_Enter
			AddHandler cntrNogyoKazeiName.Leave, AddressOf txtNogyoKazeiName_Leave
		Next

		'データ連結部初期表示
		ShowData()

	End Sub

	Friend Overrides Sub ShowData()
		' Indexing with (0) needs the table to already hold a row, and an empty table throws here.
		Dim targetRow As Data2005.Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow = CommonDS.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo(0)


		'「数値エディット」データバインド
		ShowDataToJalnorexNumericEditor(targetRow, m_numericEditors)
		ShowDataToJalnorexTextEditor(targetRow, m_textEditors)

		'「文字エディット」の「IsEqualizeText」をオン
		For Each txt As Framework.UI.JalnorexTextEditor In m_textEditors
			' Newly shown text starts in the same state that the Leave handler restores.
			txt.IsEqualizeText = True
		Next
	End Sub

	Friend Overrides Sub SetData()
		Dim targetRow As Data2005.Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow = CommonDS.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo(0)

		SetDataFromJalnorexNumericEditor(targetRow, m_numericEditors)
		SetDataFromJalnorexTextEditor(targetRow, m_textEditors)

	End Sub

	Protected Overrides Function PageCheck() As Boolean
		' The result is the inverse of the base Validate call.
		Return Not MyBase.Validate
	End Function

	Protected Overrides Function PageBeforeSelect() As Boolean
		If m_IsPageAfterSelecting = False Then
			' Moving focus off the current editor raises its Leave event before the page changes.
			btnAffirmation.Focus()
		End If
		Return MyBase.PageBeforeSelect()
	End Function

	Protected Overrides Sub PageAfterSelect()
		MyBase.PageAfterSelect()
		pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)

	End Sub

	Friend Overrides Function PageClose() As Boolean
		' Focus moves here for the same reason as in PageBeforeSelect, before the base close runs.
		btnAffirmation.Focus()
		Return MyBase.PageClose()
	End Function
End Class
