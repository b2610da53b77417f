' Holds the control fields of a page form derived from frmShzTreePageBase: one multiline text box,
' several labels and several line controls. It also keeps a ShzOverWriteControler built around the
' form. Disposal releases the designer's component container before handing off to the base class.
Partial Public Class frmShzKanpuMeisaiHojin
    Inherits frmShzTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents fields are still Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents txtTokushuJijo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents JalnorexLine80 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKoteiShisan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiiredaka As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine36 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblShiireKojoZeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblNo8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine

    ''' <summary>
    ''' 税金系上書き制御
    ''' </summary>
    ''' <remarks></remarks>
    Private ShzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' The ShzOverWriteControler field initializer runs before this body, so it receives Me while
    ''' the control fields are still unassigned.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container may never have been created, so it is disposed only when it
        ' exists and only on explicit disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every path, so base-class cleanup happens even when components is Nothing
        ' or disposing is False.
        MyBase.Dispose(disposing)
    End Sub
End Class
