' Declares two string code constants and the form-wide state fields for this partial form class,
' which inherits frmShzTreePageBase.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShinkokushoKani
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.5.60")> _
Partial Public Class frmShzShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#Region "定数定義"

    ''' <summary>
    ''' Both codes are kept as strings, "0" and "1", rather than numbers.
    ''' </summary>
    Private Const NozeichiAddressInyoMotoKbnNozei As String = "0"
    Private Const NozeichiAddressInyoMotoKbnJigyo As String = "1"

#End Region

#Region "変数定義"

    ''' <summary>
    ''' The initializer passes the form itself, so the controller exists before any constructor body
    ''' code runs.
    ''' </summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

    'ロード中フォームかどうか
    Private isFinishedLoading As Boolean

    ''' <summary>
    ''' A Boolean field starts as False until assigned.
    ''' </summary>
    Private HojinKojinKbn As Boolean


#End Region

End Class
