Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 第四号様式 付表㈡－２
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerFuhyo42
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtFhyo4_2Kingaku13B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine36 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo4_2Kingaku1_1C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo4_2Kingaku1_1B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo4_2Kingaku1_1A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

#Region "フィールド"

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>
    ''' These arrays are Nothing until assigned, so a For Each over either one before then
    ''' throws. Because the element types differ, a row's cells can be split across the two
    ''' arrays. For example, row 4's A to C cells fit m_resultNumericEditors, while its X cell
    ''' is declared as JalnorexNumericEditor.
    ''' </summary>
    Private m_numericEditors() As JalnorexNumericEditor
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

#End Region

End Class
