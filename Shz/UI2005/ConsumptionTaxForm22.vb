Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.Dialog
Imports Jalnorex.Ixvorio.Framework.UI.Forms
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz0901

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.1.2")> _
Partial Public Class frmShz8PerFuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#Region "フィールド"

#Region "上書き制御クラス"

    ''' <summary>上書き制御クラス。</summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>上書きモードのオンオフ制御</summary>
    Private overWriteKbn As Boolean

#End Region

#End Region

End Class
