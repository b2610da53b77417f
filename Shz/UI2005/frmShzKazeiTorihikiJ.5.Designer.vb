Partial Class frmShzKazeiTorihikiJ
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

End Class
