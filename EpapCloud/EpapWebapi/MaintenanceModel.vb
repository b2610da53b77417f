''' <summary>
''' Adds maintenance fields to ResultModel: the phase, the start and end dates, and the remaining
''' time in seconds. A new instance has Status None, because None is 0, the enum's default value.
''' </summary>
Public Class MaintenanceModel
    Inherits ResultModel

    ''' <summary>ステータス</summary>
    Public Enum MaintenanceStatus
        ''' <summary>何もなし</summary>
        None = 0
        ''' <summary>前日(案内)</summary>
        PreviousDate = 1
        ''' <summary>実行</summary>
        Execute = 2
    End Enum

    ''' <summary>ステータス</summary>
    Public Property Status As MaintenanceStatus
    ''' <summary>開始日</summary>
    Public Property StartDate As Date
    ''' <summary>終了日</summary>
    Public Property EndDate As Date
    ''' <summary>残り時間(秒)</summary>
    Public Property RemainingTime As Integer

End Class

''' <summary>
''' Holds one user's settings on top of ResultModel. The permission, advisor-client and login flags
''' are Booleans and default to False, so a flag that is never set reads as not granted.
''' </summary>
Public Class UserSetteiModel
    Inherits ResultModel
    ''' <summary>内部ID</summary>
    Public Property InternalID As Integer
    ''' <summary>メンバーID</summary>
    Public Property GroupID As String
    ''' <summary>ログインフラグ</summary>
    Public Property LoginFlg As Boolean
    ''' <summary>ユーザー名</summary>
    Public Property UserName As String
    ''' <summary>ユーザー名略称</summary>
    Public Property UserNameRyakusyo As String
    ''' <summary>管理権限</summary>
    Public Property AdminiPermission As Boolean
    ''' <summary>顧問先ユーザー</summary>
    Public Property KomonsakiUser As Boolean
    ''' <summary>経理区分</summary>
    Public Property KeiriKbn As String
End Class

''' <summary>
''' Users is created with the instance, so it is an empty list rather than Nothing when no users are
''' added, unless a caller assigns Nothing to it.
''' </summary>
Public Class UserSetteiListModel
    Inherits ResultModel
    ''' <summary>LoginGroupID</summary>
    Public Property LoginGroupID As String
    ''' <summary>Userリスト</summary>
    Public Property Users As New List(Of UserSetteiModel)
End Class

''' <summary>
''' Holds trial sign-up input on top of ResultModel, with every value, the password included, kept
''' as a plain String.
''' </summary>
Public Class TrialModel
    Inherits ResultModel
    ''' <summary>メールアドレス</summary>
    Public Property MailAddress As String
    ''' <summary>事務所名</summary>
    Public Property OfficeName As String
    ''' <summary>担当者</summary>
    Public Property TantouName As String
    ''' <summary>ユーザーID</summary>
    Public Property UserID As String
    ''' <summary>パスワード</summary>
    Public Property Password As String
End Class

''' <summary>
''' Carries the values for updating a member and does not inherit ResultModel. Sex and the authority
''' flag are kept as Strings, so no format is enforced here.
''' </summary>
Public Class UpdateUserModel
    ''' <summary>会社ID</summary>
    Public Property GroupID As String
    ''' <summary>ユーザーID</summary>
    Public Property MemberID As String
    ''' <summary>内部ID</summary>
    Public Property InternalID As Integer
    ''' <summary>職員番号</summary>
    Public Property EmployeeNumber As String
    ''' <summary>氏名</summary>
    Public Property MemberName As String
    ''' <summary>氏名(フリガナ)</summary>
    Public Property MemberNameRuby As String
    ''' <summary>性別</summary>
    Public Property Sex As String
    ''' <summary>会員権限</summary>
    Public Property MemberAuthFlg As String
End Class

''' <summary>
''' Historys starts as an empty list, so a result with no entries still holds a list that can be
''' enumerated.
''' </summary>
Public Class LoginHistoryModel
    Inherits ResultModel
    ''' <summary>LoginHistoryリスト</summary>
    Public Property Historys As New List(Of LoginHistory)
End Class

''' <summary>
''' Every String defaults to String.Empty and both times to Date.MinValue. Readers therefore never
''' get Nothing, and must compare with Date.MinValue to tell an unset time.
''' </summary>
Public Class LoginHistory
    ''' <summary>ログイン会社ID</summary>
    Public Property LoginGroupID As String = String.Empty
    ''' <summary>ログイン会社</summary>
    Public Property LoginGroupName As String = String.Empty
    ''' <summary>ログインユーザーID</summary>
    Public Property LoginUserID As String = String.Empty
    ''' <summary>ログインユーザー</summary>
    Public Property LoginUserName As String = String.Empty
    ''' <summary>ログイン開始時間</summary>
    Public Property StartTime As Date = Date.MinValue
    ''' <summary>ログイン終了時間</summary>
    Public Property EndTime As Date = Date.MinValue
    ''' <summary>ユーザー区分</summary>
    Public Property UserType As String = String.Empty
    ''' <summary>顧問先コード</summary>
    Public Property KomonsakiID As String = String.Empty
    ''' <summary>顧問先名</summary>
    Public Property KomonsakiName As String = String.Empty
End Class

''' <summary>
''' ZipCodes starts as an empty list, so a lookup that adds nothing still returns a usable
''' collection.
''' </summary>
Public Class ZipCodeModel
    Inherits ResultModel
    ''' <summary>郵便番号情報</summary>
    Public Property ZipCodes As New List(Of ZipCode)
End Class

Public Class ZipCode
    ''' <summary>郵便番号</summary>
    Public Property ZipCode As String
    ''' <summary>都道府県</summary>
    Public Property Todofuken As String
    ''' <summary>住所</summary>
    Public Property Address As String
    ''' <summary>読み</summary>
    Public Property FuriganaAddress As String
End Class

''' <summary>
''' None is 0, so an unassigned variable of this enum reads as None.
''' </summary>
Public Enum LicenseOverEnum
    ''' <summary>
    ''' License and KomonsakiLicense carry the explicit values 1 and 2.
    ''' </summary>
    None = 0
    License = 1
    ''' <summary>顧問先ライセンス超過</summary>
    KomonsakiLicense = 2
End Enum
