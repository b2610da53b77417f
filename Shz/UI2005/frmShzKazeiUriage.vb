' Declares the partial part of a page form, derived from frmShzTreePageBase, that holds thirty
' JalnorexLine controls, an overwrite controller bound to the form and the component container.
' Construction runs the base constructor, then the field initializers, then InitializeComponent.
' Disposal releases the container before handing off to the base class.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
<ClassVersionAttribute("1.2.0")> _
Partial Public Class frmShzKazeiUriage
    Inherits frmShzTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents keeps handlers declared with Handles on these fields attached when a field is
    ''' reassigned, since VB unhooks the old instance and hooks the new one.
    ''' </summary>
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine19 As JalnorexLine
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents JalnorexLine21 As JalnorexLine
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents JalnorexLine24 As JalnorexLine
    Friend WithEvents JalnorexLine25 As JalnorexLine
    Friend WithEvents JalnorexLine26 As JalnorexLine
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine28 As JalnorexLine
    Friend WithEvents JalnorexLine29 As JalnorexLine
    Friend WithEvents JalnorexLine30 As JalnorexLine

#Region "変数"
    ''' <summary>
    ''' 上書きコントロール管理クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private overWriteControler As New ShzOverWriteControler(Me)

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' VB runs field initializers right after MyBase.New, so overWriteControler receives Me
        ' before InitializeComponent has created the line controls.
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only on an explicit Dispose call (disposing True) and can be
        ' Nothing when no container was created; the base call below runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
