' Declares the controls and editor collections of a designer-generated partial form class that
' inherits its page behaviour from frmShz8PerTreePageBase. Labels and numeric editors are grouped
' by the row number in their names (23, 24 and 25), with suffixes naming the column or sub-item.
' Separate arrays and lists sort numeric editors into four groups: input, system-set result,
' manually set result and unused. An overwrite controller is built with the form itself as its
' argument when each instance is constructed.
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Message
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.ServiceGateway2005

''' <summary>
'''  付表２_２
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmShzVR030Fuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    ''' <summary>
    ''' Designer-managed container for the form's components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Row 24 labels; sub-items 6, 8 and 10 each pair a JalnorexLabel (x1) with a
    ''' JalnorexTransparentLabel (x2).
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku24x2 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku24x6x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku24x6x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku24x3 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku24x10x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku24x8x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku24x10x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku24x8x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku24x9 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku24x5 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku24x7 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku24x4 As JalnorexLabel
    ''' <summary>
    ''' Row 25 labels follow the same layout as row 24, including the x1/x2 pairing for sub-items 6,
    ''' 8 and 10.
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku25x2 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x6x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku25x6x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x5 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x3 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x8x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku25x8x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x7 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x10x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku25x10x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x9 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x4 As JalnorexLabel
    ''' <summary>
    ''' Row 23 uses x1/x2 and No1/No2 pairs, with the second label of the No pair transparent.
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku23x2 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku23x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku23No2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku23No1 As JalnorexLabel
    ''' <summary>
    ''' Row 23 is the only row declared here with editable numeric fields: four editors suffixed X,
    ''' C, B and A.
    ''' </summary>
    Friend WithEvents txtFhyo2_2Kingaku23X As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku23C As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku23B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku23A As JalnorexNumericEditor

    ''' <summary>数値項目配列</summary>
    Private m_numericEditors As JalnorexNumericEditor()
    ''' <summary>結果（システム設定）数値項目配列</summary>
    Private m_resultNumericEditors As JalnorexResultNumericEditor()
    ''' <summary>手動結果（システム設定）数値項目配列</summary>
    Private m_syudoResultNumericEditors As List(Of JalnorexResultNumericEditor)
    ''' <summary>使用しない数値項目配列</summary>
    Private m_disabledNumericEditors As List(Of JalnorexNumericEditor)
    ''' <summary>上書き制御クラス</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

End Class
