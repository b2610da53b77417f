''' <summary>
''' Carries what a login returns for a group: the group and login identifiers, first-login and
''' parent flags, database server names and connection credentials, and the group's users, files,
''' license and menu switches. It inherits ReturnCode and ReturnMessage from ResultModel, so the
''' code starts as "00". Every list and the license start as new empty instances, not Nothing.
''' IsPremium starts False and each menu switch starts True.
''' </summary>
Public Class LoginGroupModel
    Inherits ResultModel

    Public Property GroupID As String
    Public Property LoginGroupID As String
    Public Property LoginGroupKbn As String
    Public Property LoginUserID As String
    Public Property HasParent As Boolean
    Public Property IsFirstLogin As Boolean
    Public Property DbServer As String
    Public Property Pap05dbName As String
    Public Property Pap05logdbName As String
    Public Property NMDBName As String
    Public Property NMLogDBName As String
    Public Property ShareDBName As String
    Public Property DbUserID As String
    Public Property DbPassword As String
    Public Property Users As New List(Of UserModel)
    Public Property ApplicationFlles As New List(Of FileModel)
    Public Property Application2Flles As New List(Of FileModel)
    Public Property DssFlles As New List(Of FileModel)
    Public Property HelpFiles As New List(Of FileModel)
    Public Property License As New LicenseModel()
    Public Property IsPremium As Boolean = False
    Public Property UseHojinMenu As Boolean = True
    Public Property UseKojinMenu As Boolean = True
    Public Property UseNenmatsuMenu As Boolean = True
    Public Property UseSozokuMenu As Boolean = True
End Class
