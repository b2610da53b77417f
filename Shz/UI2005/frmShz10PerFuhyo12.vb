Imports Jalnorex.Ixvorio.Framework.Common.Base
Imports Jalnorex.Ixvorio.Framework.Common.Utility
Imports Jalnorex.Ixvorio.Framework.Common.ServiceGateway

Imports Jalnorex.Ixvorio.Shz.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerFuhyo12
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This field is a JalnorexResultNumericEditor, so if Initialize collects it into the result
    ''' array, ShowData passes it to the overwrite controller with its Kbn flag, unless
    ''' GetSyudoResultEditors put it on the manual list, in which case only its value is set.
    ''' </summary>
    Friend WithEvents txtFhyo1_2Kingaku5A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Row 1-1 A is a plain numeric editor, so its ReadOnly setting decides whether SetData writes
    ''' it back.
    ''' </summary>
    Friend WithEvents txtFhyo1_2Kingaku1_1A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo1_2Kingaku1_2No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_2Kingaku1_1No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The x1 and x2 labels are JalnorexLabel controls, so the ShowData and SetData loops never
    ''' read or write them, because those loops walk only the editor arrays.
    ''' </summary>
    Friend WithEvents lblFhyo1_2Kingaku1_2x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_2Kingaku1_2x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_2Kingaku1_1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_2Kingaku1Uchiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine54 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Row 2 mixes editor types. X is a plain numeric editor that SetData stores only while it is
    ''' not read-only, but the value of each result editor in the array is always stored.
    ''' </summary>
    Friend WithEvents txtFhyo1_2Kingaku2X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_2Kingaku2C As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_2Kingaku2B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' For 2A, SetData also writes IsOverWrite to the Fhyo1_2Kingaku2AKbn column unless 2A is on
    ''' the manual list, so that column must exist in the table for it.
    ''' </summary>
    Friend WithEvents txtFhyo1_2Kingaku2A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo1_2Kingaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine53 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo1_2Kingaku1_2X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine52 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKojoZeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo1_2Kingaku2No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_2Kingaku5Uchiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine59 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblTitle3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 13 B and C are plain numeric editors. While ReadOnly is True, SetData skips them, so
    ''' their columns keep the values that were loaded.
    ''' </summary>
    Friend WithEvents txtFhyo1_2Kingaku13C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_2Kingaku13B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine60 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo1_2Kingaku1_1B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Row 1-2 declares only a C cell, as a result, and an X cell, as input. Code that walks every
    ''' column letter for each row must allow for rows with fewer cells.
    ''' </summary>
    Friend WithEvents txtFhyo1_2Kingaku1_2C As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Within row 1-1, only the C cell is a result; the A and B cells take input, so the kind of
    ''' cell varies across a row as well as down a column.
    ''' </summary>
    Friend WithEvents txtFhyo1_2Kingaku1_1C As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

#Region "メンバー定数"


#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' The controller is created once for each form instance and is given the form itself. ShowData
    ''' registers every non-manual result editor with it, and MyDisposed sets it to Nothing, so code
    ''' that runs after Disposed must not use it.
    ''' </summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>課税標準額等の内訳書(兼特別控除額の計算書)　数字入力フィールド</summary>
    Private m_numericEditors As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    ''' <summary>課税標準額等の内訳書(兼特別控除額の計算書)　計算結果フィールド</summary>
    Private m_resultNumericEditors As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
    ''' <summary>手入力の計算結果欄（上書き区分の列がないもの）</summary>
    Private m_syudoResultNumericEditors As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)

#End Region

End Class
