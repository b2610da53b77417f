Imports Infragistics.Win.Misc
Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

End Class
