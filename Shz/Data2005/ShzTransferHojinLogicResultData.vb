' Adds one DataSet of corporate transfer data to the framework ResultData so a result can be
' handed back. The DataSet is stored and returned by reference, with no checks.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' TransferHojinLogicフィーチャーの結果返却クラス
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ShzTransferHojinLogicResultData
    Inherits Framework.Data.ResultData

#Region " メンバ定義 "
    '法人電送用のデータセット
    Private m_TransferHojinData As System.Data.DataSet
#End Region

#Region " プロパティ定義 "
    ''' <summary>
    ''' 法人電送用のデータセットのプロパティ
    ''' </summary>
    Public Property TransferHojinData() As DataSet
        Get
            ' Nothing until the setter has been called.
            Return Me.m_TransferHojinData
        End Get
        Set(ByVal Value As DataSet)
            Me.m_TransferHojinData = Value
        End Set
    End Property
#End Region

End Class
