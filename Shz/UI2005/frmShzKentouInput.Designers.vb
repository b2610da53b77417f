Partial Class frmShzKentouInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

End Class
