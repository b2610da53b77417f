Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 経理方式（税抜／税込）の判定結果。ShzCommonLogic.GetKeiriHoshiki が返す。
''' </summary>
Public Class ShzKeiriHoshikiResultData
    Inherits ResultData

    ''' <summary>経理方式区分（"0"：未設定、"1"：税抜、"2"：税込）</summary>
    Public Property KeiriHoshikiKbn As String

    ''' <summary>経理方式の表示名（"(税抜)"、"(税込)" または空文字）</summary>
    Public Property KeiriHoshikiName As String

End Class
