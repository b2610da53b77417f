''' <summary>
''' Carries top-menu settings for a login group: its TaniKbn, four menu switches and a list of
''' TopMenuKomonsaki entries. Each entry holds its own group ID, name and reading, and the same four
''' switches. The list starts empty, not Nothing.
''' </summary>
Public Class TopMenuControlModel
    Inherits ResultModel
    Public Property LoginGroupID As String
    Public Property TaniKbn As String
    Public Property UseHojinMenu As Boolean
    Public Property UseKojinMenu As Boolean
    Public Property UseNenmatsuMenu As Boolean
    Public Property UseSozokuMenu As Boolean
    Public Property Komonsakis As New List(Of TopMenuKomonsaki)
End Class
Public Class TopMenuKomonsaki
    Public Property KomonsakiGroupID As String
    Public Property KomonsakiName As String
    Public Property KomonsakiNameRuby As String
    Public Property UseHojinMenu As Boolean
    Public Property UseKojinMenu As Boolean
    Public Property UseNenmatsuMenu As Boolean
    Public Property UseSozokuMenu As Boolean
End Class
