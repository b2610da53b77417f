Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzKazeiUriage
	Inherits frmShzTreePageBase

	Friend WithEvents JalnorexLine40 As JalnorexLine
	Friend WithEvents JalnorexLine41 As JalnorexLine
	Friend WithEvents JalnorexLine42 As JalnorexLine
End Class
