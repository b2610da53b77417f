Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

End Class
