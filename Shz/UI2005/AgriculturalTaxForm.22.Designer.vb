Partial Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

End Class
