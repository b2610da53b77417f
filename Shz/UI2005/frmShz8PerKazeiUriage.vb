Imports Jalnorex.Ixvorio.Framework.Library.Windows.Form
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Common.Data.Shz.ShzDataSet
Imports Jalnorex.Ixvorio.Framework.UI.Event
Imports Jalnorex.Ixvorio.Shz.Data.Common.Shz.ShzDataSet
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Infragistics
Imports Jalnorex.Ixvorio.Framework.Library.Windows.Common

''' <summary>
''' 所得税青色申告決算書（損益計算書・一般用その１）
''' の課税売上金額(消費税の確定申告書の付表二の①～⑥の計)
''' の作成画面
''' 作成日：2007/07/13
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.2.0")> _
Partial Public Class frmShz8PerKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These labels are declared WithEvents, so handlers in this class can bind to their events
    ''' with Handles clauses, unlike m_shzOverWriteControler.
    ''' </summary>
    Friend WithEvents lblGyomuyoShisanNoShotokuJoto3x4 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto1x5 As Framework.UI.JalnorexLabel

    Friend WithEvents lblShotoku2x4 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto2x6 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku2x4 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto3x3 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto1x4 As Framework.UI.JalnorexLabel

    Friend WithEvents lblShotoku2x3 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto2x5 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku2x3 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto3x2 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto1x3 As Framework.UI.JalnorexLabel

    Friend WithEvents lblShotoku2x2 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto2x2 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku2x2 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto3x1 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto1x2 As Framework.UI.JalnorexLabel

    Friend WithEvents lblShotoku2x1 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto2x1 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku2x1 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto1x1 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku1x8 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku1x7 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku1x6 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku1x5 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku1x4 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku1x3 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku1x2 As Framework.UI.JalnorexLabel

    Friend WithEvents lblFudosanShotoku1x1 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto2x4 As Framework.UI.JalnorexLabel

    Friend WithEvents lblGyomuyoShisanNoShotokuJoto2x3 As Framework.UI.JalnorexLabel

    Friend WithEvents lblShotoku1x5 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' This field is declared without WithEvents, so no Handles clause can bind to its events. Any
    ''' handler on it has to be attached with AddHandler and removed with RemoveHandler.
    ''' </summary>
    Private m_shzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>数値入力欄</summary>
    Private m_numericEditors() As JalnorexNumericEditor

    ''' <summary>
    ''' The element type is JalnorexResultNumericEditor, not the JalnorexNumericEditor used by
    ''' m_numericEditors, so result editors are held in their own array apart from the input
    ''' editors.
    ''' </summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

    ''' <summary>
    ''' The B and C arrays are typed JalnorexNumericEditor, matching the 9B/9C, 12B/12C and 13B/13C
    ''' editors. The 3B/3C and 6B/6C editors are declared as JalnorexResultNumericEditor instead.
    ''' </summary>
    Private m_groupBEditors() As JalnorexNumericEditor

    Private m_groupCEditors() As JalnorexNumericEditor

End Class
