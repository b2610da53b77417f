Partial Public Class frmShz8PerFuhyo52
    Inherits Shz.UI2005.frmShz8PerTreePageBase

End Class
