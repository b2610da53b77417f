Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 個人事業　課税取引計算(農業所得)の入力を行う画面　確定申告書第二表付表
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("10.1.4")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz8PerKazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblNogyoKazei34x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoKazei34x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine106 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine105 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine104 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

#Region "フィールド"

    ''' <summary>
    ''' These arrays are Nothing until they are assigned, so any loop over them must run after
    ''' they are filled. Their element order is whatever the assignment gives and need not match
    ''' the order of the field declarations above.
    ''' </summary>
    Private m_numericEditors() As JalnorexNumericEditor
    Private m_groupDNumericEditors() As JalnorexNumericEditor
    Private m_groupENumericEditors() As JalnorexNumericEditor
    ''' <summary>
    ''' The only JalnorexTextEditor fields declared in this part of the class are
    ''' txtNogyoKazeiName27, txtNogyoKazeiName28 and txtNogyoKazeiName29. Every other entry
    ''' control is a JalnorexNumericEditor.
    ''' </summary>
    Private m_textEditors() As JalnorexTextEditor

    ''' <summary>
    ''' This flag is False on every new instance of the form, so any check on it sees False
    ''' until code in this class sets it; it is not shared between instances.
    ''' </summary>
    Private m_IsEqualizeTextFirstSet As Boolean

#End Region

End Class
