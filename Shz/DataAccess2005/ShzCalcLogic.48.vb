Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "計算ロジック"

    ''' <summary>
    ''' 純損失の金額の計算メソッドShz10PerKazeiNogyoメソッド（農業所得用）
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>DataSet</returns>
    Public Function Shz10PerKazeiNogyo(ByVal userContext As UserContextData, _
        ByVal ds As DataSet) As DataSet

        '必須パラメータのチェック
        If Not ds.Tables.Contains("T_Shz10PerKazeiNogyo") Then
            ' When the table is absent, the DataSet is returned untouched, and neither the
            ' calculation nor DatasetLimitCheck runs.
            Return ds
        End If

        ' Only Rows(0) is read and written, so the caller must supply at least one row, or the
        ' DataRowCollection indexer throws. Every assignment below goes into this same row, which
        ' is how later formulas see the results of earlier ones.
        With ds.Tables("T_Shz10PerKazeiNogyo").Rows(0)
            '(1)事業所得・・・のうち農業所得
            '第4面
            .Item("NogyoKazei1C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei1A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei1B"), False)
            .Item("NogyoKazei2KajiC") = _
                ShzNullReplace.NDec(.Item("NogyoKazei2KajiA"), False)
            .Item("NogyoKazei2JigyoC") = _
                ShzNullReplace.NDec(.Item("NogyoKazei2JigyoA"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei2JigyoB"), False)
            .Item("NogyoKazei3C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei3A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei3B"), False)
            '第5面
            .Item("NogyoKazei8C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei8A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei8B"), False)
            .Item("NogyoKazei9C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei9A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei9B"), False)
            .Item("NogyoKazei10C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei10A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei10B"), False)
            .Item("NogyoKazei11C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei11A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei11B"), False)
            .Item("NogyoKazei12C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei12A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei12B"), False)
            .Item("NogyoKazei13C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei13A"), False)
            .Item("NogyoKazei14C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei14A"), False)
            .Item("NogyoKazei15C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei15A"), False)
            .Item("NogyoKazei16C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei16A"), False)
            .Item("NogyoKazei17C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei17A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei17B"), False)
            .Item("NogyoKazei18C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei18A"), False)
            '第6面
            .Item("NogyoKazei21C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei21A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei21B"), False)
            .Item("NogyoKazei22C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei22A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei22B"), False)
            .Item("NogyoKazei24C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei24A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei24B"), False)
            .Item("NogyoKazei25C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei25A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei25B"), False)
            .Item("NogyoKazei27C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei27A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei27B"), False)
            .Item("NogyoKazei28C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei28A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei28B"), False)
            .Item("NogyoKazei29C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei29A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei29B"), False)
            .Item("NogyoKazei30C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei30A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei30B"), False)

            '損益通算前の所得金額
            'NogyoKazei19B(第8面)≦NogyoKazei19A
            .Item("NogyoKazei19B") = _
                ShzNullReplace.NDec(.Item("NogyoKazei19A"), False)

            'NogyoKazei20B(第8面)≦NogyoKazei20A
            .Item("NogyoKazei20B") = _
                ShzNullReplace.NDec(.Item("NogyoKazei20A"), False)

            'NogyoKazei23B(第8面)≦NogyoKazei23A
            .Item("NogyoKazei23B") = _
                ShzNullReplace.NDec(.Item("NogyoKazei23A"), False)

            'NogyoKazei26B(第8面)≦NogyoKazei26A
            .Item("NogyoKazei26B") = _
                ShzNullReplace.NDec(.Item("NogyoKazei26A"), False)

            '(1)事業所得・・・のうち農業所得
            '第4面
            .Item("NogyoKazei1F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei1C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei1D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei1E"), False)
            ' Because 2KajiC was just set from 2KajiA, this works out to A − D − E. For example, A
            ' = 200000, D = 30000 and E = 10000 give F = 160000.
            .Item("NogyoKazei2KajiF") = _
                ShzNullReplace.NDec(.Item("NogyoKazei2KajiC"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei2KajiD"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei2KajiE"), False)
            .Item("NogyoKazei2JigyoF") = _
                ShzNullReplace.NDec(.Item("NogyoKazei2JigyoC"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei2JigyoD"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei2JigyoE"), False)
            .Item("NogyoKazei3F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei3C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei3D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei3E"), False)
            ' MiseiC is never computed in this method and is read as it already stands in the row.
            ' MiseiF therefore depends only on the stored C, D and E.
            .Item("NogyoKazeiMiseiF") = _
                ShzNullReplace.NDec(.Item("NogyoKazeiMiseiC"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazeiMiseiD"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazeiMiseiE"), False)

            '第5面
            .Item("NogyoKazei8F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei8C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei8D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei8E"), False)
            ' Every F on this face is C − D − E, e.g. C = 300000, D = 50000 and E = 20000 give F =
            ' 230000. The F values are read back by 31F.
            .Item("NogyoKazei9F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei9C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei9D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei9E"), False)
            .Item("NogyoKazei10F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei10C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei10D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei10E"), False)
            .Item("NogyoKazei11F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei11C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei11D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei11E"), False)
            .Item("NogyoKazei12F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei12C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei12D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei12E"), False)
            .Item("NogyoKazei13F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei13C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei13D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei13E"), False)
            .Item("NogyoKazei14F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei14C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei14D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei14E"), False)
            .Item("NogyoKazei15F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei15C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei15D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei15E"), False)
            .Item("NogyoKazei16F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei16C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei16D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei16E"), False)
            .Item("NogyoKazei17F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei17C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei17D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei17E"), False)
            .Item("NogyoKazei18F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei18C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei18D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei18E"), False)

            '第6面
            .Item("NogyoKazei21F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei21C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei21D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei21E"), False)
            .Item("NogyoKazei22F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei22C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei22D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei22E"), False)
            .Item("NogyoKazei24F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei24C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei24D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei24E"), False)
            .Item("NogyoKazei25F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei25C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei25D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei25E"), False)
            .Item("NogyoKazei27F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei27C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei27D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei27E"), False)
            .Item("NogyoKazei28F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei28C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei28D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei28E"), False)
            .Item("NogyoKazei29F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei29C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei29D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei29E"), False)
            .Item("NogyoKazei30F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei30C"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei30D"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei30E"), False)

            '(4)農業所得(1)の計
            .Item("NogyoKazei4A") = _
              ShzNullReplace.NDec(.Item("NogyoKazei1A"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2KajiA"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2JigyoA"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei3A"), False)
            ' 4B leaves out 2KajiB, since that line has no B deduction. It also leaves out MiseiB,
            ' just as 4A leaves out MiseiA.
            .Item("NogyoKazei4B") = _
              ShzNullReplace.NDec(.Item("NogyoKazei1B"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2JigyoB"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei3B"), False)
            ' Unlike 4A and 4B, the C total includes MiseiC. For example, 1C = 100, 2KajiC = 50,
            ' 2JigyoC = 30, 3C = 20 and MiseiC = 10 give 4C = 210.
            .Item("NogyoKazei4C") = _
              ShzNullReplace.NDec(.Item("NogyoKazei1C"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2KajiC"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2JigyoC"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei3C"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazeiMiseiC"), False)
            ' The D total uses the same five lines as 4C, so 4C − 4D stays comparable line by
            ' line.
            .Item("NogyoKazei4D") = _
              ShzNullReplace.NDec(.Item("NogyoKazei1D"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2KajiD"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2JigyoD"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei3D"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazeiMiseiD"), False)
            ' The E total uses the same five lines as 4C and 4D.
            .Item("NogyoKazei4E") = _
              ShzNullReplace.NDec(.Item("NogyoKazei1E"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2KajiE"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2JigyoE"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei3E"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazeiMiseiE"), False)
            ' Each F is C − D − E over the same five lines, so 4F always equals 4C − 4D − 4E. In
            ' the example, 4C = 210, 4D = 40 and 4E = 20 give 4F = 150.
            .Item("NogyoKazei4F") = _
              ShzNullReplace.NDec(.Item("NogyoKazei1F"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2KajiF"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei2JigyoF"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazei3F"), False) + _
              ShzNullReplace.NDec(.Item("NogyoKazeiMiseiF"), False)

            '(7)雑所得又は一時所得・・・の金額
            .Item("NogyoKazei7A") = _
                ShzNullReplace.NDec(.Item("NogyoKazei4A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei5A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei6A"), False)
            '単純合計不可
            .Item("NogyoKazei31A") = _
                ShzNullReplace.NDec(.Item("NogyoKazei8A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei9A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei10A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei11A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei12A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei13A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei14A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei15A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei16A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei17A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei18A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei19A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei20A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei21A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei22A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei23A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei24A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei25A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei26A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei27A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei28A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei29A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei30A"), False)
            '単純合計不可
            .Item("NogyoKazei31B") = _
                ShzNullReplace.NDec(.Item("NogyoKazei8B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei9B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei10B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei11B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei12B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei17B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei19B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei20B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei21B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei22B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei23B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei24B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei25B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei26B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei27B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei28B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei29B"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei30B"), False)
            '単純合計不可
            .Item("NogyoKazei31C") = _
                ShzNullReplace.NDec(.Item("NogyoKazei8C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei9C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei10C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei11C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei12C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei13C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei14C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei15C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei16C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei17C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei18C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei21C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei22C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei24C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei25C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei27C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei28C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei29C"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei30C"), False)
            '単純合計不可
            .Item("NogyoKazei31D") = _
                ShzNullReplace.NDec(.Item("NogyoKazei8D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei9D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei10D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei11D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei12D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei13D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei14D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei15D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei16D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei17D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei18D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei21D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei22D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei24D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei25D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei27D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei28D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei29D"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei30D"), False)
            '単純合計不可
            .Item("NogyoKazei31E") = _
                ShzNullReplace.NDec(.Item("NogyoKazei8E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei9E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei10E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei11E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei12E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei13E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei14E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei15E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei16E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei17E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei18E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei21E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei22E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei24E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei25E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei27E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei28E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei29E"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei30E"), False)
            '単純合計不可
            .Item("NogyoKazei31F") = _
                ShzNullReplace.NDec(.Item("NogyoKazei8F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei9F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei10F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei11F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei12F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei13F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei14F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei15F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei16F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei17F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei18F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei21F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei22F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei24F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei25F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei27F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei28F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei29F"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei30F"), False)

            '損益通算後の所得金額・・・②の金額
            .Item("NogyoKazei35A") = _
                ShzNullReplace.NDec(.Item("NogyoKazei31A"), False) + _
                ShzNullReplace.NDec(.Item("NogyoKazei32A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei33A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei34A"), False)
            '所得金額の計・・・③の金額
            .Item("NogyoKazei36A") = _
                ShzNullReplace.NDec(.Item("NogyoKazei7A"), False) - _
                ShzNullReplace.NDec(.Item("NogyoKazei35A"), False)
        End With

        '最大桁数チェック
        ds = DatasetLimitCheck(ds, "T_Shz10PerKazeiNogyo", 99999999999999D, -99999999999999D)

        '正常終了
        Return ds
    End Function
#End Region

End Class
