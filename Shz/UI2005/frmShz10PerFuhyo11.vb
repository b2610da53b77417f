' Declares the controls and form-level state of a designer-generated partial form derived from
' frmShz8PerTreePageBase. The controls are numeric editors for numbered rows and sub-rows, plus
' connecting lines and labels. The editors are WithEvents fields, so Handles clauses can bind to
' their events. The overwrite controller is built with Me during field initialisation, while the
' arrays and the list stay Nothing until other code assigns them.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data.ServiceGateway2005

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmShz10PerFuhyo11
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtFhyo1_1Kingaku1_2F As JalnorexNumericEditor
    Friend WithEvents JalnorexLine52 As JalnorexLine
    Friend WithEvents lblKojoZeigaku As JalnorexTransparentLabel
    Friend WithEvents lblFhyo1_1Kingaku2No As JalnorexLabel
    Friend WithEvents lblFhyo1_1Kingaku5Uchiwake As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine59 As JalnorexLine
    ''' <summary>
    ''' X-suffixed editors exist for rows 1 to 6 and 11 to 15 and for sub-rows 1_1, 1_2, 5_1 and
    ''' 5_2, all typed as plain JalnorexNumericEditor whatever their parent row uses.
    ''' </summary>
    Friend WithEvents txtFhyo1_1Kingaku5_2X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku1_2X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku1_1X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku1X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku5_1X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku5X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku4X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku3X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku2X As JalnorexNumericEditor
    ''' <summary>
    ''' Row 5_1 keeps D and E as plain JalnorexNumericEditor, unlike the result editors of row 5
    ''' above it. Do not assume a sub-row shares the editor type of its parent row.
    ''' </summary>
    Friend WithEvents txtFhyo1_1Kingaku5_1E As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku5_1D As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku6X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku15X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku14X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku13X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku12X As JalnorexNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku11X As JalnorexNumericEditor
    Friend WithEvents JalnorexLine33 As JalnorexLine
    Friend WithEvents JalnorexLine32 As JalnorexLine
    Friend WithEvents txtFhyo1_1Kingaku13E As JalnorexNumericEditor
    Friend WithEvents JalnorexLine36 As JalnorexLine
    Friend WithEvents JalnorexLine34 As JalnorexLine
    ''' <summary>
    ''' The D and E editors of row 1_1 and the E editor of row 1_2 are JalnorexResultNumericEditor,
    ''' matching the element type of m_resultNumericEditors, while row 1_2's F editor stays a plain
    ''' JalnorexNumericEditor.
    ''' </summary>
    Friend WithEvents txtFhyo1_1Kingaku1_1E As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku1_1D As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_1Kingaku1_2E As JalnorexResultNumericEditor

#Region "Declarations"

    'OCR上書き制御
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    '数値入力コントロール配列
    Private m_numericEditors() As JalnorexNumericEditor
    '読取専用の数値入力コントロール配列
    Private m_resultNumericEditors() As JalnorexResultNumericEditor
    '手入力数値入力コントロール
    Private m_syudoResultNumericEditors As List(Of JalnorexResultNumericEditor)

    '軽減税率5_1・軽減税率5_2の判定用
    Private m_KeigenTokurei5_1Kbn As Boolean
    ''' <summary>
    ''' This flag is kept separate from the 5_1 flag so each sub-row is judged on its own, and both
    ''' start False.
    ''' </summary>
    Private m_KeigenTokurei5_2Kbn As Boolean

#End Region

End Class
