''' <summary>
''' マイナンバー（個人番号 12 桁）・法人番号（13 桁）のチェック
''' </summary>
Public NotInheritable Class MyNumber

    Private Sub New()
    End Sub

    ''' <summary>
    ''' 番号のチェックデジットを検査します。
    ''' </summary>
    ''' <param name="number">番号（法人番号は先頭の "T" を除いて検査します）</param>
    ''' <param name="isHojin">True のとき法人番号（13 桁、先頭がチェックデジット）、False のとき個人番号（12 桁、末尾がチェックデジット）</param>
    Public Shared Function IsCheckDigitCalcErr(ByVal number As String, ByVal isHojin As Boolean) As FwkConst.CheckDigitKbn
        Dim digits As String = If(number, String.Empty).Trim()
        If isHojin AndAlso digits.StartsWith("T", StringComparison.OrdinalIgnoreCase) Then
            digits = digits.Substring(1)
        End If
        Dim length As Integer = If(isHojin, 13, 12)
        If digits.Length <> length Then Return FwkConst.CheckDigitKbn.FormatError
        For Each c As Char In digits
            If c < "0"c OrElse c > "9"c Then Return FwkConst.CheckDigitKbn.FormatError
        Next

        Dim expected As Integer
        Dim actual As Integer
        If isHojin Then
            ' 法人番号：9 -（下位 12 桁の Pn × Qn の和 を 9 で割った余り）、Qn は n が奇数なら 1、偶数なら 2（n は右から）
            Dim sum As Integer = 0
            For n As Integer = 1 To 12
                Dim p As Integer = AscW(digits(13 - n)) - AscW("0"c)
                sum += p * If(n Mod 2 = 1, 1, 2)
            Next
            expected = 9 - (sum Mod 9)
            actual = AscW(digits(0)) - AscW("0"c)
        Else
            ' 個人番号：11 -（上位 11 桁の Pn × Qn の和 を 11 で割った余り）、余りが 1 以下なら 0
            ' Qn は n が 1～6 なら n + 1、7～11 なら n - 5（n は右から）
            Dim sum As Integer = 0
            For n As Integer = 1 To 11
                Dim p As Integer = AscW(digits(11 - n)) - AscW("0"c)
                sum += p * If(n <= 6, n + 1, n - 5)
            Next
            Dim remainder As Integer = sum Mod 11
            expected = If(remainder <= 1, 0, 11 - remainder)
            actual = AscW(digits(11)) - AscW("0"c)
        End If
        If expected <> actual Then Return FwkConst.CheckDigitKbn.CheckDigitError
        Return FwkConst.CheckDigitKbn.OK
    End Function

End Class
