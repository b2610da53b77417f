Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway.Connect
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShz8PerFuhyo2
    Inherits frmShz8PerTreePageBase

#Region "Friend変数 コントロール"
#End Region

End Class
