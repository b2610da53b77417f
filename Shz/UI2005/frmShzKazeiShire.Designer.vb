Partial Class frmShzKazeiShire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    Friend WithEvents pnlKaribarai As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKaribarai As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKirisute As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents LabelItem As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As System.Windows.Forms.Label
    Friend WithEvents JalnorexLine37 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine

End Class
