Partial Class frmShzShireKojoMeisaiHojin
  Inherits frmShzTreePageBase

End Class
