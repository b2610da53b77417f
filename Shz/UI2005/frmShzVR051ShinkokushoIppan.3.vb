' Event handling and input validation for the general return form page, as a partial class.
' Choosing a return type turns the interim period date fields on or off, and the types that turn
' them off also clear them. Leaving the taxable period start date refreshes the
' corporate/individual number display for that date. Ticking either checkbox pushes screen values
' into CommonDS, recalculates and redisplays. PageCheck validates the taxable and interim periods
' in a fixed order and stops at the first failure; only when every check passes does it trim the
' bank name and store it in the first data row.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class frmShzVR051ShinkokushoIppan
  Inherits frmShz8PerTreePageBase

#Region "スコープフィールド"
#End Region

#Region "初期処理"

#End Region

#Region "イベント"

  Private Sub cboShinkokusho_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShinkokushoKbn.SelectedIndexChanged
    Try

      ' Types 1 and 3 disable and blank the interim dates, and 2 and 4 re-enable them. Any other
      ' value leaves the fields as they are. Setting DBNull matters because PageCheck skips the
      ' interim checks only when a date is DBNull.
      If cboShinkokushoKbn.SelectedItem.Value.Equals("1") OrElse cboShinkokushoKbn.SelectedItem.Value.Equals("3") Then
        txtFromChukanShinkokuKikan.Enabled = False
        txtToChukanShinkokuKikan.Enabled = False
        txtFromChukanShinkokuKikan.DBValue = System.DBNull.Value
        txtToChukanShinkokuKikan.DBValue = System.DBNull.Value
      ElseIf cboShinkokushoKbn.SelectedItem.Value.Equals("2") OrElse cboShinkokushoKbn.SelectedItem.Value.Equals("4") Then
        txtFromChukanShinkokuKikan.Enabled = True
        txtToChukanShinkokuKikan.Enabled = True
      End If

    Catch ex As System.Exception
      UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

  Private Sub txtFromKazeiKikan_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromKazeiKikan.Validated
    Try
      ' The taxable period start date is passed in, so the number display follows the period
      ' start. It runs only after the field passes validation.
      ShzUICommon.HojinKojinNumberDisply(UserContext, txtHojinNumber, lblKojinNumberStatus, lblHojinKojinNumberFuyou, CommonDS.ShzKomonsakiInfoData, txtFromKazeiKikan.Value)
    Catch ex As System.Exception
      UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

  Private Sub chkBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKozaDoiKbn.CheckedChanged, _
                                                                                                        chkTsuchiKiboKbn.CheckedChanged
    ' Skipped when no dataset is loaded or while m_IsPageAfterSelecting is set. The order is
    ' screen to data, then calculate, then data to screen; calculating before SetData would work
    ' on stale values.
    If Me.CommonDS IsNot Nothing AndAlso Not Me.m_IsPageAfterSelecting Then
      Me.SetData()
      Me.ExecAutoCalc()
      Me.ShowData()
    End If
  End Sub

#End Region

#Region "ユーザーイベント"
#End Region

#Region "画面チェック"
  ''' <summary>
  ''' 画面チェックを行います。
  ''' </summary>
  ''' <returns>True：エラーあり、False：エラーなし</returns>
  Protected Overrides Function PageCheck() As Boolean
    ' The start date is required and must pass IsJigyoNendoDate. Both failures show the same
    ' message.
    If (txtFromKazeiKikan.DBValue Is DBNull.Value) Then
      UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
      Me.txtFromKazeiKikan.SetError()
      Me.txtFromKazeiKikan.Focus()
      Return True
    ElseIf Not (IsJigyoNendoDate(txtFromKazeiKikan.Value)) Then
      UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
      Me.txtFromKazeiKikan.SetError()
      Me.txtFromKazeiKikan.Focus()
      Return True
    End If

    ' The end date must not be before the start and must be under one year after it. A start of
    ' April 1 accepts March 31 of the next year but rejects April 1, since AddYears(1) <= end.
    If txtToKazeiKikan.DBValue Is DBNull.Value OrElse
      (txtToKazeiKikan.Value < txtFromKazeiKikan.Value OrElse
      txtFromKazeiKikan.Value.AddYears(1) <= txtToKazeiKikan.Value OrElse
      Not IsJigyoNendoDate(txtToKazeiKikan.Value)) Then
      UIUtil.ShowMessage(UserContext, "ERROR_TOKAZEIKIKAN", "", "", "", "", "", "")
      Me.txtToKazeiKikan.SetError()
      Me.txtToKazeiKikan.Focus()
      Return True
    End If

    '中間申告期間（from）チェック
    If txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso Not IsInRange(txtFromChukanShinkokuKikan.Value, txtFromKazeiKikan.Value, txtToKazeiKikan.Value) Then
      UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
      Me.txtFromChukanShinkokuKikan.SetError()
      Me.txtFromChukanShinkokuKikan.Focus()
      Return True
    ElseIf txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso Not IsInRange(txtToChukanShinkokuKikan.Value, txtFromKazeiKikan.Value, txtToKazeiKikan.Value) Then
      UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
      Me.txtToChukanShinkokuKikan.SetError()
      Me.txtToChukanShinkokuKikan.Focus()
      Return True
    End If

    ' The one-year span rule for the taxable period is applied to the interim pair only when both
    ' dates are set.
    If txtFromChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso txtToChukanShinkokuKikan.DBValue IsNot DBNull.Value AndAlso
        (txtToChukanShinkokuKikan.Value < txtFromChukanShinkokuKikan.Value OrElse
        txtFromChukanShinkokuKikan.Value.AddYears(1) <= txtToChukanShinkokuKikan.Value) Then
      UIUtil.ShowMessage(UserContext, "ERROR_Chukankikan", "", "", "", "", "", "")
      Me.txtToChukanShinkokuKikan.SetError()
      Me.txtToChukanShinkokuKikan.Focus()
      Return True
    End If

    '法人税額計算区分　法人税額計算区分(控除所得税額等の加算額)
    If HasKojoCalcError(Me.CommonDS) Then
      Me.optKoujoZeigakuCalc3.Focus()
      Return True
    End If

    ' MidB cuts by bytes, not characters, keeping 20 bytes from position 1. The trimmed text goes
    ' back to the combo so the screen and row 0 match.
    cboBankName.Text = Jalnorex.Ixvorio.Framework.Library.Strings.MidB(cboBankName.Text, 1, 20)
    Me.CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).BankName = cboBankName.Text

    ' False means no error, the reverse of the usual success flag.
    Return False
  End Function
#End Region

End Class
