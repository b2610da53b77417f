Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Common.Attribute
Imports Shz.Data2005.DataPorter.Shz
Imports Shz.Data2005.Param.D09.Shz
Imports Shz.Data2005.Service.Shz
Imports Shz.UI2005.DWD09.Shz
Imports Shz.UI2005.ServiceGateway2005.D09.Shz
Imports Common.Data.Base.DA
Imports Common.UI.Const

''' <summary>
''' 76表30号（明細書）
''' </summary>
<ClassVersionAttribute("1.6.0")> _
Partial Public Class frmShzShireKojoMeisai
    Inherits frmShzTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>上書き制御</summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

End Class
