' Adds one DataSet of individual transfer data to the framework ResultData so a result can be
' handed back. The DataSet is stored and returned by reference, with no checks.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' TransferKojinLogicフィーチャーの結果返却クラス
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ShzTransferKojinLogicResultData
    Inherits Framework.Data.ResultData

#Region " メンバ定義 "
    '個人電送用のデータセット
    Private m_TransferKojinData As System.Data.DataSet
#End Region

#Region " プロパティ定義 "
    ''' <summary>
    ''' 個人電送用のデータセットのプロパティ
    ''' </summary>
    Public Property TransferKojinData() As DataSet
        Get
            ' Nothing until the setter has been called.
            Return Me.m_TransferKojinData
        End Get
        Set(ByVal Value As DataSet)
            Me.m_TransferKojinData = Value
        End Set
    End Property
#End Region

End Class
