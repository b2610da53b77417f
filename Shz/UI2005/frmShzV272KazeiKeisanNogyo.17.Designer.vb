Partial Class frmShzV272KazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

End Class
