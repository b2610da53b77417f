' Declares the designer-side fields of a form page derived from frmShz8PerTreePageBase: amount
' editors and labels, a ShzOverWriteControler bound to the form, and two revision-code constants.
' The controls are WithEvents fields, so methods of this partial class can attach to their events
' through Handles clauses, and the controller is created as each form instance is built.
Imports Jalnorex.Libraries.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerKazeihyojun
  Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each amount editor is a JalnorexResultNumericEditor; the number in its name does not follow
    ''' declaration order, so find a field by its name rather than by its position.
    ''' </summary>
    Friend WithEvents txtKingaku14 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku13 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku12 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku23 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku22 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku21 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku19 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku18 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblComment2x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblComment1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblComment2x2 is the only transparent label among the lblComment fields; the others are
    ''' JalnorexLabel.
    ''' </summary>
    Friend WithEvents lblComment2x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblComment2x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblComment2x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisan2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku7x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku20x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku10x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Among the lblKingaku20x5No labels, No1 and No3 are JalnorexTransparentLabel and No2 and No4
    ''' are JalnorexLabel.
    ''' </summary>
    Friend WithEvents lblKingaku20x5No3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku20x5No4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku20x5No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku20x5No2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

#Region "定数"

#Region "フォームコントロール　コントロール名"

  ''' <summary>
  ''' Initialized with Me as the form is constructed, after the base-class constructor returns and
  ''' before the rest of the constructor body runs, so each form instance gets its own controller
  ''' tied to itself.
  ''' </summary>
  Private shzOverWriteControler As New ShzOverWriteControler(Me)

#End Region

#Region "改正"
  ''' <summary>2020年3月31日改正</summary>
  Public Const Reiwa2Kaisei As String = "0"

  ''' <summary>2024年3月31日改正</summary>
  Public Const Reiwa4Kaisei As String = "1"

#End Region

#End Region

End Class
