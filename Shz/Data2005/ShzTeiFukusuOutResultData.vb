' Holds a result for the caller: a list of report IDs and a DataSet of form data, added to the
' framework ResultData. Both are plain fields with read/write properties that do no checks or
' copies.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 消費税　定型出力フィーチャーからの結果返却クラス
''' </summary>
<ClassVersionAttribute("1.7.0")> _
Public Class ShzTeiFukusuOutResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData
#Region " メンバ定義 "
    Private m_reportClassIDList() As String      'レポートID一覧
    Private m_reportData As System.Data.DataSet  '帳票データ
#End Region

#Region " プロパティ定義 "

    Public Property ReportClassIDList() As String()
        Get
            ' Returns the stored array itself, so a caller's edits change this object's list. It
            ' is Nothing until set.
            Return m_reportClassIDList
        End Get
        Set(ByVal Value As String())
            m_reportClassIDList = Value
        End Set
    End Property

    Public Property ReportData() As System.Data.DataSet
        Get
            Return m_reportData
        End Get
        Set(ByVal Value As System.Data.DataSet)
            m_reportData = Value
        End Set
    End Property

#End Region

End Class
