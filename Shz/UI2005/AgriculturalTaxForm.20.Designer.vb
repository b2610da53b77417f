Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attributes
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Infragistics.Win

Partial Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

End Class
