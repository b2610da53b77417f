Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Class frmShzV272KazeiKeisanNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

End Class
