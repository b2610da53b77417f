Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data
Imports Jalnorex.Common.UI
Imports Jalnorex.Common.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
<ClassVersion("11.1.1")>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzV272Fuhyo22
    Inherits frmShz8PerTreePageBase

    ''' <summary> 
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' SetEnabledControl enables this box in the Disabled text state when TokuKazeiShiireKbn on the
    ''' first base row is True, and otherwise clears and disables it; unlike 11C, that method never
    ''' sets its UseOverWrite.
    ''' </summary>
    Friend WithEvents txtFhyo22Kingaku11D As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This box follows the same rule as 11D: it is enabled in the Disabled state when
    ''' TokuKazeiShiireKbn is True, and emptied before it is disabled when it is False.
    ''' </summary>
    Friend WithEvents txtFhyo22Kingaku10D As Framework.UI.JalnorexNumericEditor

    ''' <summary>上書き制御</summary>
    Private overWriteController As New ShzOverWriteControler(Me)
#Region "変数"
    '上書き対象区分
    Private overWriteKbn As Boolean

#End Region
End Class
