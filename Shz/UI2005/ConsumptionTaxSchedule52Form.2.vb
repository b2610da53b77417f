Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

End Class
