' Declares the controls of a designer-managed form page derived from frmShz8PerTreePageBase: many
' labels, drawn lines, a header panel and a fix guide, plus an overwrite controller and three
' editor arrays. The constructor builds the controls through InitializeComponent, and Dispose
' releases the component container before handing disposal to the base class. The class is
' Partial, so its other declarations merge into this one type and share these fields.
Imports System.Reflection.MethodBase

Imports Jalnorex.Ixvorio.Common.Data.MySqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Utility
Imports Jalnorex.Ixvorio.Shz.Data2005

Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005


<ClassVersion("11.1.1")>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzV272KazeiUriage
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is a WithEvents field, so Handles clauses in the class can bind to it, and
    ''' assigning a new instance to the field moves those handlers to that instance.
    ''' </summary>
    Friend WithEvents lblKazeiUriageKingaku17_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku15_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku16_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku9_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku10_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku11_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku12_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku13_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku14_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku4_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku5_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku6_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku7_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku8_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku2_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku3_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku1_No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku16 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku15 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku12 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNougyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblEigyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblUriagedaka As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku2_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHeader As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' These line controls hold no data. Their names come from the designer, so renaming one by
    ''' hand would break the designer's references to it.
    ''' </summary>
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents lblKazeiUriageKingaku17_3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku17_2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents lblNougyo1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents lblKazeigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>
    ''' The three editor arrays start as Nothing, and nothing in this declaration sizes or fills
    ''' them, so any code that loops over them must allow for Nothing until they are assigned.
    ''' </summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor
    Private m_numericEditors() As JalnorexNumericEditor
    Private m_textEditors() As JalnorexTextEditor

    ''' <summary>
    ''' InitializeComponent must stay first: until it runs, every control field above is Nothing.
    ''' Field initializers such as m_overWriteControler run before this body, so the controller gets
    ''' the form before its controls exist.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base Dispose still runs when releasing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone. components can also be Nothing when no component was ever added to the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The disposing flag is passed on unchanged so that the base class takes the same
            ' managed or unmanaged branch.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
