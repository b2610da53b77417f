Partial Class Shz8perKazeiUriageData

    Partial Public Class T_Shz8perKazeiUriageDataTable
    End Class

End Class

Namespace Shz8perKazeiUriageDataTableAdapters
End Namespace
