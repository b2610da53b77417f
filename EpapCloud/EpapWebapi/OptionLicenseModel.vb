''' <summary>
''' Describes one option license of a subsystem, with two display flags, sort numbers for the
''' subsystem and the option, and a start and end date.
''' </summary>
Public Class OptionLicenseModel
    Inherits ResultModel
    Public Property SubSystemID As String
    Public Property OptionLicenseID As String
    Public Property SubSystemName As String
    Public Property SubSystemSortNumber As Integer
    Public Property OptionLicenseName As String
    Public Property IsVersionInfoDisplay As Boolean
    Public Property IsOptionLiscenseInfoDisplay As Boolean
    Public Property SortNumber As Integer
    Public Property StartDate As Date
    Public Property EndDate As Date
End Class
