''' <summary>
''' Inherits ResultModel, so each group carries its own result code. ClosingMonth, GroupKbn and
''' EnterpriseKbn are plain strings, and no format or range is checked here.
''' </summary>
Public Class GroupModel
    Inherits ResultModel
    ''' <summary>
    ''' グループID
    ''' </summary>
    ''' <returns></returns>
    Public Property GroupID As String
    ''' <summary>
    ''' グループ区分
    ''' </summary>
    ''' <returns></returns>
    Public Property GroupKbn As String
    ''' <summary>
    ''' グループ名称
    ''' </summary>
    ''' <returns></returns>
    Public Property GroupName As String
    ''' <summary>
    ''' グループ名称カナ
    ''' </summary>
    ''' <returns></returns>
    Public Property GroupNameRuby As String
    ''' <summary>
    ''' 企業区分
    ''' </summary>
    ''' <returns></returns>
    Public Property EnterpriseKbn As String
    ''' <summary>
    ''' 決算月
    ''' </summary>
    ''' <returns></returns>
    Public Property ClosingMonth As String
End Class
