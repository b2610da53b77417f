''' <summary>
''' StartDate and EndDate are non-nullable Date. An unset value is Date.MinValue rather than
''' Nothing, and LicenseCount defaults to 0.
''' </summary>
Public Class SystemControlModel
    Inherits ResultModel
    ''' <summary>
    ''' SubSystem.SubSystemID
    ''' </summary>
    ''' <returns></returns>
    Public Property SubSystemID As String
    ''' <summary>
    ''' SubSystem.SubSystemName
    ''' </summary>
    ''' <returns></returns>
    Public Property SubSystemName As String
    ''' <summary>
    ''' GroupSubSysRelation.LicenseCount
    ''' </summary>
    ''' <returns></returns>
    Public Property LicenseCount As Integer
    ''' <summary>
    ''' GroupSubSysRelation.StartDate
    ''' </summary>
    ''' <returns></returns>
    Public Property StartDate As Date
    ''' <summary>
    ''' GroupSubSysRelation.EndDate
    ''' </summary>
    ''' <returns></returns>
    Public Property EndDate As Date
    Public Property IsFreeLicense As Boolean
End Class
