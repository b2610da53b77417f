''' <summary>
''' データバージョン（DacBase の dataVersion に渡す値）。
''' </summary>
Public Enum TargetDataVersion As Integer
    ''' <summary>2005 版のデータ</summary>
    Vs2005 = 2005
End Enum
