Option Strict Off
Option Explicit On

Partial Public Class frmShzVR030Fuhyo21
	Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "
	Friend WithEvents lblTitle2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblTitle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents pnlMain As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
	Friend WithEvents pnlLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
	Friend WithEvents lblFhyo2_1Kingaku16x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku1No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblKomoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine63 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku2No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine62 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku3No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku3x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine61 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine58 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku4No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku5No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku6No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine57 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku7No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblKazeiUriageRate2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblKazeiUriageRate1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine55 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku9No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku10No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine54 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku13No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine53 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku14No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku14x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku14x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine38 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku15No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine19 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku16No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku16x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku16x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine47 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblKobetsuTaiou As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
	Friend WithEvents JalnorexLine52 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	Friend WithEvents lblFhyo2_1Kingaku17No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku18No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku18x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo2_1Kingaku18x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
#End Region
End Class
