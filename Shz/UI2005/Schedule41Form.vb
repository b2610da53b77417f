Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data.ShohizeiDataAccess
Imports Jalnorex.Ixvorio.Shz.Data
Imports Jalnorex.Ixvorio.Shz.UI2005.ProgramBase
Imports System.ComponentModel

Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.Function
Imports Jalnorex.Ixvorio.Framework.UI.Component

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerFuhyo41

    Inherits frmShz8PerTreePageBase

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtFhyo4_1Kingaku1_1E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo4_1Kingaku6X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo4_1Kingaku5X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo4_1Kingaku4X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo4_1Kingaku11x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' Declared without a size, this array is Nothing until it is assigned. For Each over it,
    ''' or reading Length, before then throws NullReferenceException. Its element type is
    ''' JalnorexNumericEditor, the type of most txtFhyo4_1Kingaku fields.
    ''' </summary>
    Private m_numericEditors() As JalnorexNumericEditor

    ''' <summary>
    ''' This array is also Nothing until assigned and fails the same way if used first. Its
    ''' element type matches the six JalnorexResultNumericEditor fields, so it is kept separate
    ''' from m_numericEditors rather than merged into it.
    ''' </summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

End Class
