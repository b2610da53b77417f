Partial Class frmShz8PerTreePageBase

End Class
