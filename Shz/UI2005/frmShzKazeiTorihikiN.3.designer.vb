Partial Class frmShzKazeiTorihikiN
    Inherits frmShzTreePageBase

End Class
