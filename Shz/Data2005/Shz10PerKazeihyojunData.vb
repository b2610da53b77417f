' Adds to this partial class a public constant whose value matches the class name.
Partial Class Shz10PerKazeihyojunData

    Public Const TypeDataSetId As String = "Shz10PerKazeihyojunData"

End Class
