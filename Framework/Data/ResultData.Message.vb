''' <summary>
''' 結果データの処理結果メッセージ（008 ShzZaiInyoLogicDac が引用できなかった理由を入れる）。
''' </summary>
Partial Public Class ResultData

    ''' <summary>処理結果のメッセージ。正常終了時は空。</summary>
    Public Property Message As String = ""

End Class
