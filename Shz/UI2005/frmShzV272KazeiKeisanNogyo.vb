Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Framework.Library.Attribute.ClassVersionAttribute("11.1.2")> _
Partial Public Class frmShzV272KazeiKeisanNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>ポストフィックリスト</summary>
    Private m_KingakuAllList As New List(Of JalnorexNumericEditor)
    ''' <summary>科目名称一覧</summary>
    Private m_KamokuNameList As New List(Of JalnorexTextEditor)
    ''' <summary>初回呼出しフラグ</summary>
    Private m_IsFirstSet As Boolean

End Class
