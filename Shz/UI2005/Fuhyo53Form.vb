' Declares the controls and per-instance state of a form page that inherits from
' frmShz8PerTreePageBase and is marked as designer-generated. The controls are labels, plain and
' result numeric editors, and a line, all declared Friend WithEvents so handlers can attach to
' them through Handles clauses. Private fields add editor arrays split by the Fuhyo5_3 and
' Fuhyo4_3 prefixes, control collections tied to the JigyoBunruiKubun value, an overwrite
' controller bound to this form, and a Boolean flag.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR030Fuhyo53
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves its Handles-based
    ''' event handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents lblFhyo5_3Kingaku35x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku35x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku35x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku35x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' In row 36, column C is a JalnorexNumericEditor while columns A and B are
    ''' JalnorexResultNumericEditor, so code written for one type does not reach the other columns.
    ''' </summary>
    Friend WithEvents txtFhyo5_3Kingaku36C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku36B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku36A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo5_3Kingaku36NoMaruKigo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo5_3Kingaku36No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku36x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku36x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku36x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku36x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku36x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSub3x2Comment1x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSub3x2Comment1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_3Kingaku1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 1_1 uses the same type split: column C is a JalnorexNumericEditor and columns A and B
    ''' are result editors.
    ''' </summary>
    Friend WithEvents txtFhyo4_3Kingaku1_1C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine116 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo4_3Kingaku1_1x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_3Kingaku1_1x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_3Kingaku1_1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo4_3Kingaku1_1B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo4_3Kingaku1_1A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>数値入力欄</summary>
    Private m_numericEditors() As JalnorexNumericEditor
    ''' <summary>
    ''' Array fields declared without New start as Nothing, so they must be assigned before they are
    ''' indexed or looped over.
    ''' </summary>
    Private m_numericEditorsFuhyo4_3() As JalnorexNumericEditor
    ''' <summary>
    ''' The result-editor arrays are likewise Nothing until assigned.
    ''' </summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor
    Private m_resultNumericEditorsFuhyo4_3() As JalnorexResultNumericEditor
    ''' <summary>
    ''' Unlike the True-case array, this field starts as an empty List, so items can be added to it
    ''' without sizing it first.
    ''' </summary>
    Private m_disabledControlsByJigyoBunruiKubunFalse As New List(Of Control)
    ''' <summary>事業区分が True のとき使用不可の入力欄</summary>
    Private m_disabledControlsByJigyoBunruiKubunTrue() As Control
    ''' <summary>現在使用不可の入力欄（事業区分による）</summary>
    Private m_currentDisabledControls() As Control
    ''' <summary>
    ''' Defaults to False until it is assigned.
    ''' </summary>
    Private m_KeigenTokurei5_1Kbn As Boolean

End Class
