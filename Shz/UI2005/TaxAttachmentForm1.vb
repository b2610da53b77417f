' Declares the per-instance state of a form derived from frmShz8PerTreePageBase: a component
' container, an overwrite controller built with this form, and three editor arrays.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Gemini
Imports Jalnorex.Ixvorio.Apca.Aplus5.Shz
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 機能：８表の１ 消費税額の計算に関する事項
''' </summary>
<ClassVersion("10.1.2")>
Partial Public Class frmShz8PerFuhyo1
    Inherits frmShz8PerTreePageBase

    Private components As System.ComponentModel.IContainer

#Region "コンポーネント定義"

#End Region

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' Like the two arrays below, this stays Nothing until assigned, so indexing it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Private m_numericEditors() As JalnorexNumericEditor

    Private m_resultNumericEditors() As JalnorexResultNumericEditor

    Private m_specialCaseResultNumericEditors() As JalnorexResultNumericEditor

End Class
