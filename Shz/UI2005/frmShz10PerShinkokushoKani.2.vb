Partial Public Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

End Class
