''' <summary>
''' The group's licence state in LoginGroupModel.License. It starts with LicenseOver = None.
''' </summary>
Public Class LicenseModel
    ''' <summary>
    ''' Which licence count the group is over, if any.
    ''' </summary>
    Public Property LicenseOver As LicenseOverEnum = LicenseOverEnum.None
End Class
