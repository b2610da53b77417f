' Adds one DataSet to the framework ResultData so a result can be handed back. The DataSet is
' stored and returned by reference through a read/write property, with no checks.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' フィーチャーからの結果返却クラス
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ShzTeiOutResultData
    Inherits Framework.Data.ResultData

#Region " メンバ定義 "
    '総額ファイル出力データセット
    Private m_ShzTeiOutData As System.Data.DataSet
#End Region

#Region " プロパティ定義 "
    ''' <summary>
    ''' 総額ファイル出力データセットのプロパティ
    ''' </summary>
    Public Property ShzTeiOutData() As DataSet
        Get
            ' Nothing until the setter has been called.
            Return Me.m_ShzTeiOutData
        End Get
        Set(ByVal Value As DataSet)
            Me.m_ShzTeiOutData = Value
        End Set
    End Property
#End Region

End Class
