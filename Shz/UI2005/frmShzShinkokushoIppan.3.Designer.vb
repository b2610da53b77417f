Partial Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    Friend WithEvents cboYokin As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents pnlShin As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKyu As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKazeiuriageWariai2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogakuKeisan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl95Under As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl95Over As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl5Over95Under3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl5Over95Under1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl5Over95Under2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblIgai As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl5Over95Under As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
