''' <summary>
''' One entry of the file lists in LoginGroupModel (ApplicationFlles, Application2Flles, DssFlles,
''' HelpFiles). No caller reads a member of an entry, so it carries none.
''' </summary>
Public Class FileModel
End Class
