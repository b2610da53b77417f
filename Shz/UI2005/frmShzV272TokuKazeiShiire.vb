' Designer-side part of a form class built on frmShz8PerTreePageBase, holding its footer panel,
' fix guide, separator lines and a payment-amount label, plus an overwrite-control helper bound to
' this form. Construction builds the controls through InitializeComponent, and Dispose releases
' the designer's component container before handing off to the base class.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.IO
Imports Jalnorex.Ixvorio.Framework.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI2005.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.UI2005.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.1.4")>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmShzV272TokuKazeiShiire
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach to these controls whenever
    ''' they are assigned.
    ''' </summary>
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents pnlFooter As Framework.UI.JalnorexPanel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents lblShiharaiTaika63PerYen As Framework.UI.JalnorexLabel

    ''' <summary>上書き制御</summary>
    Private shzOverWriteCtrl As New ShzOverWriteControler(Me)

    ''' <summary>上書き区分</summary>
    Private overWriteKbn As Integer

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base form still disposes even if disposing the container
        ' throws.
        Try
            ' The container is released only on explicit disposal and only if it was created; on
            ' the finalizer path managed objects are left untouched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
