Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerT05x01x
	Inherits frmShz8PerTreePageBase

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	Friend WithEvents previousBusiness2Label As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents previousBusiness1Label As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	''' <summary>
	''' txtKazeiUriageRate5_1 to txtKazeiUriageRate5_3 are all result editors, with no plain numeric
	''' editor for the same line. Because of that, the taxable sales ratio has no
	''' JalnorexNumericEditor field at all.
	''' </summary>
	Friend WithEvents txtKazeiUriageRate5_1 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents txtKazeiUriageRate5_3 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents txtKazeiUriageRate5_2 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

    '上書き制御
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    '数値項目配列
    Private m_numericEditors() As JalnorexNumericEditor

    '演算結果数値項目配列
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

    '日付項目配列
    Private m_dateTimeEditors2() As JalnorexDateTimeEditor2

End Class
