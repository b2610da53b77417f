''' <summary>
''' ログインのパラメータ
''' </summary>
Public Class LoginModel
    Inherits ResultModel
    ''' <summary>
    ''' 認証キー
    ''' </summary>
    ''' <returns></returns>
    Public Property AuthKey As String
    ''' <summary>
    ''' 選択グループID
    ''' </summary>
    ''' <returns></returns>
    Public Property GroupID As String
    ''' <summary>
    ''' 選択グループ区分
    ''' </summary>
    ''' <returns></returns>
    Public Property GroupKbn As String
    ''' <summary>
    ''' 選択可能グループ
    ''' </summary>
    ''' <returns></returns>
    Public Property Groups As New List(Of GroupModel)
End Class
