' Holds two typed DataSets in a result object: one for individual notification input and one for
' staff input. Both are created when the object is built, so they start non-Nothing. FindDataset
' lets callers pick a set by its type name given as a string, and returns the same instance, not a
' copy. Dispose releases both, so callers should stop using returned sets once it has run.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
''' <summary> 
''' ShzTodokedeInputResultDataクラス
''' </summary>
''' <remarks>届出書作成の出力データクラス</remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ShzTodokedeInputResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region " メンバ定義 "

    '個別届入力情報データセット
    Private _ShzKomonsakiShohizeiTodokeInfoData As ShzKomonsakiShohizeiTodokeInfoData = New ShzKomonsakiShohizeiTodokeInfoData

    '担当者入力情報データセット
    Private _ShzShokuinInfoData As ShzShokuinInfoData = New ShzShokuinInfoData

#End Region

#Region "プロパティ"

    Public Property ShzKomonsakiShohizeiTodokeInfoData() As ShzKomonsakiShohizeiTodokeInfoData
        Get
            Return Me._ShzKomonsakiShohizeiTodokeInfoData
        End Get
        Set(ByVal Value As ShzKomonsakiShohizeiTodokeInfoData)
            Me._ShzKomonsakiShohizeiTodokeInfoData = Value
        End Set
    End Property

    Public Property ShzShokuinInfoData() As ShzShokuinInfoData
        Get
            Return Me._ShzShokuinInfoData
        End Get
        Set(ByVal Value As ShzShokuinInfoData)
            Me._ShzShokuinInfoData = Value
        End Set
    End Property

#End Region

#Region " メソッド定義 "

    Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
        ' Only the two exact type names match. Any other string returns Nothing, so callers must
        ' check the result before using it.
        Select Case TypeDataSetId
            Case "ShzKomonsakiShohizeiTodokeInfoData"
                Return _ShzKomonsakiShohizeiTodokeInfoData
            Case "ShzShokuinInfoData"
                Return _ShzShokuinInfoData
            Case Else
                Return Nothing
        End Select
    End Function

    Public Sub Dispose()
        ' Disposes whatever the properties hold now, including replacements. Both must be
        ' non-Nothing here, or this line fails.
        _ShzKomonsakiShohizeiTodokeInfoData.Dispose()
        _ShzShokuinInfoData.Dispose()
    End Sub
#End Region

End Class
