''' <summary>
''' Inherits ResultModel, so a new user reports "00". Unset Boolean flags are False and
''' InternalID is 0. A user built without explicit values therefore has no admin, function,
''' Komonsaki or representative permission. KomonsakiUserKbn is Boolean, unlike the string Kbn
''' values, so keep that type when mapping.
''' </summary>
Public Class UserModel
    Inherits ResultModel
    ''' <summary>
    ''' ユーザID
    ''' </summary>
    ''' <returns></returns>
    Public Property UserID As String
    ''' <summary>
    ''' 内部ID
    ''' </summary>
    ''' <returns></returns>
    Public Property InternalID As Integer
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
    ''' ユーザ名
    ''' </summary>
    ''' <returns></returns>
    Public Property UserName As String
    ''' <summary>
    ''' 納税者代表
    ''' </summary>
    ''' <returns></returns>
    Public Property Represent As Boolean
    ''' <summary>
    ''' 納税者代表権限
    ''' </summary>
    ''' <returns></returns>
    Public Property RepresentPermission As Boolean
    ''' <summary>
    ''' ユーザ名略称
    ''' </summary>
    ''' <returns></returns>
    Public Property UserNameRyakusyo As String
    ''' <summary>
    ''' 管理者フラグ
    ''' </summary>
    ''' <returns></returns>
    Public Property AdminiPermission As Boolean
    ''' <summary>
    ''' 機能権限フラグ
    ''' </summary>
    ''' <returns></returns>
    Public Property FuncPermissionFlg As Boolean
    ''' <summary>
    ''' 小問先権限フラグ
    ''' </summary>
    ''' <returns></returns>
    Public Property KomonsakiPermissionFlg As Boolean
    ''' <summary>
    ''' 小問先利用ユーザ区分
    ''' </summary>
    ''' <returns></returns>
    Public Property KomonsakiUserKbn As Boolean
    ''' <summary>
    ''' 経理システム区分
    ''' </summary>
    ''' <returns></returns>
    Public Property KeiriSystemKbn As String
End Class
