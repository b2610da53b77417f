Partial Class frmShzFuhyo5
    Inherits frmShzTreePageBase

End Class
