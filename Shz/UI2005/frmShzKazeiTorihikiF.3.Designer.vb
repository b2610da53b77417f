Partial Class frmShzKazeiTorihikiF
    Inherits frmShzTreePageBase

End Class
