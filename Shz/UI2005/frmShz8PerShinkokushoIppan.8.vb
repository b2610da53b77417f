' Loads the form by passing the first row of the 8-percent table to Set8PerShinkokushoIppanData,
' and can move focus to one option control.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz8perShinkokushoIppanData

Partial Public Class frmShz8PerShinkokushoIppan

    Inherits frmShz8PerTreePageBase

	Friend Overrides Sub SetData()
		' Only row 0 is read, so the table must already hold at least one row.
		Dim r8 As T_Shz8perShinkokushoIppanRow = CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)

		Set8PerShinkokushoIppanData(r8)
	End Sub

    Friend Sub SetFocusZengakuKojo()
        Me.optKoujoZeigakuCalc3.Focus()
    End Sub

End Class
