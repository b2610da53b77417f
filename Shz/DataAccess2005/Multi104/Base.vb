Namespace Multi104

    ''' <summary>
    ''' ShzCalcLogic の基底クラス。
    ''' 付表の計算で共通に使う、みなし仕入率による控除対象仕入税額の計算を持つ。
    ''' </summary>
    Public Class Base

        ''' <summary>
        ''' 単一事業の控除対象仕入税額（付表5-3 ⑤）を計算する。
        ''' 顧問先の事業区分（JigyoKbn1～6）のみなし仕入率を掛け、円未満を切り捨てる。
        ''' 率の決め方は ShzCalcLogic.MinashiCalcB と同じ。
        ''' </summary>
        ''' <param name="komonsakiRow">M_CmmKomonsakiInfo の行</param>
        ''' <param name="kingaku">課税標準額に対する消費税額（控除対象仕入税額の計算の基礎となる消費税額）</param>
        Protected Function CalcKingaku5F53(ByVal komonsakiRow As DataRow, ByVal kingaku As Object) As Decimal
            Dim minashi As New ShzCalcLogic.MinashiCalcB
            minashi.Row = komonsakiRow
            Return minashi.CalcMinashi(kingaku)
        End Function

    End Class

End Namespace
