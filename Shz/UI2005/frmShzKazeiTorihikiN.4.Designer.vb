Partial Class frmShzKazeiTorihikiN
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

End Class
