Partial Class frmShzVR060KazeiNogyo
    Inherits frmShz8PerTreePageBase

End Class
