#Region " Option Statements "

Option Explicit On
Option Strict On
Option Infer Off

#End Region

#Region " Imports Statements "

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Control
Imports Jalnorex.Ixvorio.Framework.UI.Utility
Imports Jalnorex.Ixvorio.Framework.Report

Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Common.Data.ClientTransaction
Imports Jalnorex.Ixvorio.Common.Data.DBDefinitions
Imports Jalnorex.Ixvorio.Common.Data.ExceptionManaging
Imports Jalnorex.Ixvorio.Common.ServiceGateway.Utility

Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Utility
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

#End Region

Partial Public Class frmShzKazeiTorihikiN
    Inherits frmShzTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

End Class
