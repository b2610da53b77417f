Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmShz10PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Lines and labels are of none of the three editor types that Initialize requests from
    ''' GetBoundEditors, so they are never put in an editor array and ShowData and SetData never
    ''' touch them.
    ''' </summary>
    Friend WithEvents JalnorexLine89 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblDx1x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku1No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku2No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Rows 1 and 2 each have one plain JalnorexNumericEditor for the amount and result editors for
    ''' their D, E and F cells. Being a JalnorexNumericEditor, this control can only be held in
    ''' m_numericEditors, which ShowData fills after the result editors and without the overwrite
    ''' controller.
    ''' </summary>
    Friend WithEvents txtKazeiShiireKingaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiShiireKingaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Result editors go to m_resultNumericEditors, the only array ShowData gives
    ''' m_overWriteControler, unless GetSyudoResultEditors picks them in Initialize. A picked editor
    ''' is removed with Except and appended to m_numericEditors, so it is then shown and saved as a
    ''' plain numeric editor.
    ''' </summary>
    Friend WithEvents txtKazeiShiireKingaku1D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku2D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku1E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku2E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblHeaderJigyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine33 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblHeaderKingaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDx1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiShiireKingaku2F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku1F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKazeiShiireKingaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' For rows 4 to 9 the D and E cells are plain numeric editors. Their declared type fixes which
    ''' array Initialize can place them in, so changing it changes how ShowData loads them.
    ''' </summary>
    Friend WithEvents txtKazeiShiireKingaku6E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku6D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku4E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku4D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku7E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku7D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku9E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku9D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' 4F, 5F, 7F and 8F are result editors, while their D and E neighbours are plain numeric
    ''' editors. Keep each type matched to the array it is placed in.
    ''' </summary>
    Friend WithEvents txtKazeiShiireKingaku4F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku5F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku5E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku5D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Except compares editor references and drops duplicates, so a result editor returned by
    ''' GetSyudoResultEditors never stays in m_resultNumericEditors and is not given the overwrite
    ''' controller.
    ''' </summary>
    Friend WithEvents txtKazeiShiireKingaku7F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku8F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku8E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku8D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

    '上書き時の制御クラス
    Private m_overWriteControler As New ShzOverWriteControler(Me)


#Region "項目ポート作成用"

    ''' <summary>計算結果欄</summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

    ''' <summary>
    ''' The element type is fixed per array. A JalnorexNumericEditor field fits here, but a
    ''' JalnorexResultNumericEditor field fits only if that type derives from JalnorexNumericEditor.
    ''' </summary>
    Private m_numericEditors() As JalnorexNumericEditor
    ''' <summary>
    ''' Filled in Initialize from GetBoundEditors for the target row's table, and passed on last by
    ''' both ShowData and SetData. MyDisposed sets it to Nothing, and neither method checks for that
    ''' before passing it on.
    ''' </summary>
    Private m_textEditors() As JalnorexTextEditor

#End Region

End Class
