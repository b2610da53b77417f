' Declares the input form's on-screen controls and the fixed codes and per-instance state it works
' with, and handles its construction and disposal. The constructor builds the controls through
' InitializeComponent. Dispose releases the form's own component container before handing off to
' the base class's cleanup.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShzNofushoInput
    Inherits frmShzFormBase

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these controls' events; each amount
    ''' field pairs a numeric editor with a line and a label.
    ''' </summary>
    Friend WithEvents JalnorexFunctionControl1 As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
    Friend WithEvents JalnorexHeaderControl1 As Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl
    Friend WithEvents JalnorexStatusBar1 As Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
    Friend WithEvents txtGokeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents linGokeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblGokeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtEntaizei As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents linEntaizei As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblEntaizei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtRisiZei As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents linRisiZei As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblRisizei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSonota As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKettei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKosei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSyusei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakutei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTyukan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYotei2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYotei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlNofusho5 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblJi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNokiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlNofusho4 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents txtJukasanzei As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents linJukasanzei As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linHonzei As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Container that Dispose releases; it can stay Nothing, which is why Dispose checks it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "#0 定数"
    ''' <summary>
    ''' Both codes are held as strings, so they compare as text rather than as numbers.
    ''' </summary>
    Private Const ZeimokuNumberDefault As String = "300"  '「300」固定
    Private Const NofushoNumberDefault As String = "32619"  '「32619」固定
    '納税地住所判断用-納税区分
    Private Const NozeichiAddressInyoMotoKbnNozei As String = "0"
    '納税地住所判断用-事業区分
    Private Const NozeichiAddressInyoMotoKbnJigyo As String = "1"
#End Region

#Region "#0 共有変数"

    '排他チェックパラメータクラス
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Starts False on every new form instance.
    ''' </summary>
    Private IsExclusionError As Boolean = False

    ''' <summary>
    ''' Public, so code outside this form can read or replace the result set directly.
    ''' </summary>
    Public m_ResultDS As ShzNofushoInputResultData 'PG_ID20021陰の呼び出し入力データを保持

    Private m_ShzOverWriteControler As ShzOverWriteControler ' [2015/04/14] Add 

#End Region

    ''' <summary>
    ''' Both start empty rather than Nothing, so string comparisons against them need no null check.
    ''' </summary>
    Private beforeZeimushoName As String = ""
    Private lastZeimushoNo As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Managed parts are released only when disposing is True, since during finalization they may
    ''' already be gone; base cleanup always runs last.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
