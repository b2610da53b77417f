' Result type that adds no members to ResultData, tagged with ClassVersion.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")> _
Public Class ShzZaiInyoLogicResultData
    Inherits ResultData

End Class
