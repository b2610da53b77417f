Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShzKazeiTorihikiF
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase
End Class
