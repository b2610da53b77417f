' Converts income data held in the shared result dataset between the two layouts of the
' business-income and farm-income tables: those named with 8per and the plain ones. Each method
' reads row 0 of its source table and builds a new target row field by field. It then stamps that
' row with the calling user's ID and swaps it in for the target table's first row. In the
' 8per-to-plain direction many A columns are rebuilt as the sum of the B and D columns, while the
' plain-to-8per farm direction carries A and B across and moves C into D. The methods work only on
' Me.dataResultDs, so the source table must already hold a row before a method runs.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 8表事業所得用データ取得
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks>8表事業所得用データを事業所得用データへ変換して設定する。<br/>
    ''' 既存の事業所得用データを削除し、変換した事業所得用データを追加する。<br/>
    ''' </remarks>
    Private Sub SetJigyoKazeiDataFrom8PerJigyoKazei(ByVal usercontext As UserContextData)

        ' 8表事業所得用データを取得
        Dim srcRow As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiRow = Me.dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei(0)
        ' Indexing row 0 of the source table on the previous line throws if that table is empty.
        ' NewT_ShzJigyoKazeiRow returns a row with the table's schema that is not yet in its Rows
        ' collection, so the count checked before the removal below does not include it until
        ' AddT_ShzJigyoKazeiRow attaches it.
        Dim newRow As ShzJigyoKazeiData.T_ShzJigyoKazeiRow = _
            DirectCast(Me.dataResultDs.ShzJigyoKazei.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow, ShzJigyoKazeiData.T_ShzJigyoKazeiRow)

        ' Target columns not assigned inside this block keep whatever default their column
        ' defines.
        With srcRow
            newRow.NJimushoID = .NJimushoID
            newRow.NNaibuID = .NNaibuID

            ' Worked example: with JigyoKazei1B = 300000 and JigyoKazei1D = -20000, NJigyoKazei1A
            ' becomes 280000, while NJigyoKazei1B keeps 300000 alone. The sums read the members
            ' without the leading N, whereas the plain copies read the N-prefixed ones.
            newRow.NJigyoKazei1A = .JigyoKazei1B + .JigyoKazei1D  ' 所得金額増減額を含む
            newRow.NJigyoKazei1B = .NJigyoKazei1B
            newRow.NJigyoKazei2A = .NJigyoKazei2A
            newRow.NJigyoKazei3A = .JigyoKazei3B + .JigyoKazei3D  ' 所得金額増減額を含む
            newRow.NJigyoKazei3B = .NJigyoKazei3B
            newRow.NJigyoKazei5A = .NJigyoKazei5A
            newRow.NJigyoKazei8A = .JigyoKazei8B + .JigyoKazei8D  ' 所得金額増減額を含む
            newRow.NJigyoKazei8B = .NJigyoKazei8B
            newRow.NJigyoKazei9A = .JigyoKazei9B + .JigyoKazei9D  ' 所得金額増減額を含む
            newRow.NJigyoKazei9B = .NJigyoKazei9B
            ' Row 10 takes only the D value into A; no B is carried and no sum is formed, unlike
            ' the paired rows around it.
            newRow.NJigyoKazei10A = .NJigyoKazei10D
            newRow.NJigyoKazei11A = .JigyoKazei11B + .JigyoKazei11D  ' 所得金額増減額を含む
            newRow.NJigyoKazei11B = .NJigyoKazei11B
            newRow.NJigyoKazei12A = .JigyoKazei12B + .JigyoKazei12D  ' 所得金額増減額を含む
            newRow.NJigyoKazei12B = .NJigyoKazei12B
            newRow.NJigyoKazei13A = .JigyoKazei13B + .JigyoKazei13D  ' 所得金額増減額を含む
            newRow.NJigyoKazei13B = .NJigyoKazei13B
            newRow.NJigyoKazei14A = .JigyoKazei14B + .JigyoKazei14D  ' 所得金額増減額を含む
            newRow.NJigyoKazei14B = .NJigyoKazei14B
            newRow.NJigyoKazei15A = .NJigyoKazei15A
            ' Rows 16 and 17 likewise move D alone into A.
            newRow.NJigyoKazei16A = .NJigyoKazei16D
            newRow.NJigyoKazei17A = .NJigyoKazei17D
            newRow.NJigyoKazei18A = .NJigyoKazei18A
            newRow.NJigyoKazei19A = .JigyoKazei19B + .JigyoKazei19D  ' 所得金額増減額を含む
            newRow.NJigyoKazei19B = .NJigyoKazei19B
            newRow.NJigyoKazei20A = .JigyoKazei20B + .JigyoKazei20D  ' 所得金額増減額を含む
            newRow.NJigyoKazei20B = .NJigyoKazei20B
            ' 調整後所得金額(住民用)
            newRow.NJigyoKazei21A = .JigyoKazei21B + .JigyoKazei21D  ' 所得金額増減額を含む
            newRow.NJigyoKazei21B = .NJigyoKazei21B
            newRow.NJigyoKazei22A = .NJigyoKazei22A
            ' 分離短期譲渡所得(住民用)
            newRow.NJigyoKazei23A = .JigyoKazei23B + .JigyoKazei23D  ' 所得金額増減額を含む
            newRow.NJigyoKazei23B = .NJigyoKazei23B
            newRow.NJigyoKazei24A = .NJigyoKazei24A
            ' Rows 25 to 30 carry a free name column that is copied verbatim beside their amounts;
            ' row 31 has amounts but no name.
            newRow.NJigyoKazeiName25 = .NJigyoKazeiName25
            newRow.NJigyoKazei25A = .JigyoKazei25B + .JigyoKazei25D  ' 所得金額増減額を含む
            newRow.NJigyoKazei25B = .NJigyoKazei25B
            newRow.NJigyoKazeiName26 = .NJigyoKazeiName26
            newRow.NJigyoKazei26A = .JigyoKazei26B + .JigyoKazei26D  ' 所得金額増減額を含む
            newRow.NJigyoKazei26B = .NJigyoKazei26B
            newRow.NJigyoKazeiName27 = .NJigyoKazeiName27
            newRow.NJigyoKazei27A = .JigyoKazei27B + .JigyoKazei27D  ' 所得金額増減額を含む
            newRow.NJigyoKazei27B = .NJigyoKazei27B
            newRow.NJigyoKazeiName28 = .NJigyoKazeiName28
            newRow.NJigyoKazei28A = .JigyoKazei28B + .JigyoKazei28D  ' 所得金額増減額を含む
            newRow.NJigyoKazei28B = .NJigyoKazei28B
            newRow.NJigyoKazeiName29 = .NJigyoKazeiName29
            newRow.NJigyoKazei29A = .JigyoKazei29B + .JigyoKazei29D  ' 所得金額増減額を含む
            newRow.NJigyoKazei29B = .NJigyoKazei29B
            newRow.NJigyoKazeiName30 = .NJigyoKazeiName30
            newRow.NJigyoKazei30A = .JigyoKazei30B + .JigyoKazei30D  ' 所得金額増減額を含む
            newRow.NJigyoKazei30B = .NJigyoKazei30B
            newRow.NJigyoKazei31A = .JigyoKazei31B + .JigyoKazei31D  ' 所得金額増減額を含む
            newRow.NJigyoKazei31B = .NJigyoKazei31B
            ' The updater is always the user passed in, not a value carried from the source row.
            newRow.NLastUpdateUserID = usercontext.User.UserID
        End With

        ' 既存の事業所得用データを削除
        If Me.dataResultDs.ShzJigyoKazei.T_ShzJigyoKazei.Rows.Count > 0 Then Me.dataResultDs.ShzJigyoKazei.T_ShzJigyoKazei.Rows.RemoveAt(0)

        ' Only the row at index 0 is removed before adding. A table that held one row ends up
        ' holding just the converted row, and an empty table simply gains it. Because source and
        ' target are different tables, the removal cannot touch srcRow.
        Me.dataResultDs.ShzJigyoKazei.T_ShzJigyoKazei.AddT_ShzJigyoKazeiRow(newRow)
    End Sub

    ''' <summary>
    ''' 8表農業所得用の変換
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks>農業所得用データを8表農業所得用データに変換して設定する。<br/>
    ''' 既存の8表農業所得用データを削除し、変換した8表農業所得用データを追加する。<br/></remarks>
    Private Sub Set8PerNogyoKazeiDataFromNogyoKazei(ByVal usercontext As UserContextData)

        ' 農業所得用データを取得
        Dim srcRow As ShzNogyoKazeiData.T_ShzNogyoKazeiRow = Me.dataResultDs.ShzNogyoKazei.T_ShzNogyoKazei(0)
        ' Reading row 0 of T_ShzNogyoKazei throws if that table is empty, so the plain farm data
        ' must be loaded before this runs.
        Dim newRow As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = _
            DirectCast(Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei.NewT_Shz8perNogyoKazeiRow, Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow)

        With srcRow
            newRow.NJimushoID = .NJimushoID
            newRow.NNaibuID = .NNaibuID
            ' This column gets the fixed value "0" whatever the source holds;
            ' SetNogyoKazeiDataFrom8PerNogyoKazei does not read it back.
            newRow.NNogyoKazeiZeiTekiyoKbn = "0"

            ' The layout shift here is C to D: A and B pass through unchanged and each source C
            ' lands in the 8per D column, e.g. NNogyoKazei1C = 50000 gives NNogyoKazei1D = 50000.
            ' Apart from the unsorted amount, no 8per C column is written.
            newRow.NNogyoKazei1A = .NNogyoKazei1A
            newRow.NNogyoKazei1B = .NNogyoKazei1B
            newRow.NNogyoKazei1D = .NNogyoKazei1C
            newRow.NNogyoKazei2KajiA = .NNogyoKazei2KajiA ' 家事分はコピー
            newRow.NNogyoKazei2KajiD = .NNogyoKazei2KajiC ' 家事分はコピー
            newRow.NNogyoKazei2JigyoA = .NNogyoKazei2JigyoA  ' 事業分はコピー
            newRow.NNogyoKazei2JigyoB = .NNogyoKazei2JigyoB  ' 事業分はコピー
            newRow.NNogyoKazei2JigyoD = .NNogyoKazei2JigyoC  ' 事業分はコピー
            newRow.NNogyoKazei3A = .NNogyoKazei3A
            newRow.NNogyoKazei3B = .NNogyoKazei3B
            newRow.NNogyoKazei3D = .NNogyoKazei3C
            ' The unsorted amount is written to both C and D of the 8per row, so both hold the
            ' same figure; the reverse method reads only the D copy.
            newRow.NNogyoKazeiMiseiC = .NNogyoKazeiMiseiC  ' 未整理分はコピー
            newRow.NNogyoKazeiMiseiD = .NNogyoKazeiMiseiC  ' 未整理分はコピー
            ' Rows 5 and 6 have only an A amount and are copied as is.
            newRow.NNogyoKazei5A = .NNogyoKazei5A
            newRow.NNogyoKazei6A = .NNogyoKazei6A
            ' 譲渡所得（所得金額外書の欄）
            newRow.NNogyoKazei8A = .NNogyoKazei8A
            newRow.NNogyoKazei8B = .NNogyoKazei8B
            newRow.NNogyoKazei8D = .NNogyoKazei8C
            ' 配当所得（申告書は「利子所得」・「配当所得」の一部）
            newRow.NNogyoKazei9A = .NNogyoKazei9A
            newRow.NNogyoKazei9B = .NNogyoKazei9B
            newRow.NNogyoKazei9D = .NNogyoKazei9C
            ' 特別控除前合計額（申告書は「特別控除前」）
            newRow.NNogyoKazei10A = .NNogyoKazei10A
            newRow.NNogyoKazei10B = .NNogyoKazei10B
            newRow.NNogyoKazei10D = .NNogyoKazei10C
            ' 特別控除額
            newRow.NNogyoKazei11A = .NNogyoKazei11A
            newRow.NNogyoKazei11B = .NNogyoKazei11B
            newRow.NNogyoKazei11D = .NNogyoKazei11C
            ' 所得計上額（分離長期譲渡所得を除く）
            newRow.NNogyoKazei12A = .NNogyoKazei12A
            newRow.NNogyoKazei12B = .NNogyoKazei12B
            newRow.NNogyoKazei12D = .NNogyoKazei12C
            ' Rows 13 to 16 carry no B amount, so only A and the C-to-D move are done.
            newRow.NNogyoKazei13A = .NNogyoKazei13A
            newRow.NNogyoKazei13D = .NNogyoKazei13C
            newRow.NNogyoKazei14A = .NNogyoKazei14A
            newRow.NNogyoKazei14D = .NNogyoKazei14C
            newRow.NNogyoKazei15A = .NNogyoKazei15A
            newRow.NNogyoKazei15D = .NNogyoKazei15C
            newRow.NNogyoKazei16A = .NNogyoKazei16A
            newRow.NNogyoKazei16D = .NNogyoKazei16C
            ' 所得計上額（分離長期譲渡所得）
            newRow.NNogyoKazei17A = .NNogyoKazei17A
            newRow.NNogyoKazei17B = .NNogyoKazei17B
            newRow.NNogyoKazei17D = .NNogyoKazei17C
            newRow.NNogyoKazei18A = .NNogyoKazei18A
            newRow.NNogyoKazei18D = .NNogyoKazei18C
            ' 分離短期譲渡所得
            newRow.NNogyoKazei19A = .NNogyoKazei19A
            newRow.NNogyoKazei20A = .NNogyoKazei20A
            newRow.NNogyoKazei21A = .NNogyoKazei21A
            newRow.NNogyoKazei21B = .NNogyoKazei21B
            newRow.NNogyoKazei21D = .NNogyoKazei21C
            newRow.NNogyoKazei22A = .NNogyoKazei22A
            newRow.NNogyoKazei22B = .NNogyoKazei22B
            newRow.NNogyoKazei22D = .NNogyoKazei22C
            newRow.NNogyoKazei23A = .NNogyoKazei23A
            ' 山林所得
            newRow.NNogyoKazei24A = .NNogyoKazei24A
            newRow.NNogyoKazei24B = .NNogyoKazei24B
            newRow.NNogyoKazei24D = .NNogyoKazei24C
            newRow.NNogyoKazei25A = .NNogyoKazei25A
            newRow.NNogyoKazei25B = .NNogyoKazei25B
            newRow.NNogyoKazei25D = .NNogyoKazei25C
            newRow.NNogyoKazei26A = .NNogyoKazei26A
            ' The name columns of rows 27 to 29 are copied verbatim alongside their amounts.
            newRow.NNogyoKazeiName27 = .NNogyoKazeiName27
            newRow.NNogyoKazei27A = .NNogyoKazei27A
            newRow.NNogyoKazei27B = .NNogyoKazei27B
            newRow.NNogyoKazei27D = .NNogyoKazei27C
            newRow.NNogyoKazeiName28 = .NNogyoKazeiName28
            newRow.NNogyoKazei28A = .NNogyoKazei28A
            newRow.NNogyoKazei28B = .NNogyoKazei28B
            newRow.NNogyoKazei28D = .NNogyoKazei28C
            newRow.NNogyoKazeiName29 = .NNogyoKazeiName29
            newRow.NNogyoKazei29A = .NNogyoKazei29A
            newRow.NNogyoKazei29B = .NNogyoKazei29B
            newRow.NNogyoKazei29D = .NNogyoKazei29C
            ' 一時所得
            newRow.NNogyoKazei30A = .NNogyoKazei30A
            newRow.NNogyoKazei30B = .NNogyoKazei30B
            newRow.NNogyoKazei30D = .NNogyoKazei30C
            ' 総所得金額
            newRow.NNogyoKazei32A = .NNogyoKazei32A
            newRow.NNogyoKazei33A = .NNogyoKazei33A
            ' 雑所得−公的年金等(住民用)
            newRow.NNogyoKazei34A = .NNogyoKazei34A
            newRow.NLastUpdateUserID = usercontext.User.UserID
        End With

        ' 既存の8表農業所得用データを削除
        If Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei.Rows.Count > 0 Then Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei.Rows.RemoveAt(0)

        ' As in the other methods, only the first existing 8per row is replaced, and the new row
        ' enters the table only here.
        Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei.AddT_Shz8perNogyoKazeiRow(newRow)
    End Sub

    ''' <summary>
    ''' 農業所得用の変換
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks>8表農業所得用データを農業所得用データに変換して設定する。<br/>
    ''' 既存の農業所得用データを削除し、変換した農業所得用データを追加する。<br/></remarks>
    Private Sub SetNogyoKazeiDataFrom8PerNogyoKazei(ByVal usercontext As UserContextData)

        ' 8表農業所得用データを取得
        Dim srcRow As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei(0)
        ' The 8per table must contain a row, as indexing row 0 throws otherwise. Wherever a B plus
        ' D sum is formed below, the 8per row's own A value is not read.
        Dim newRow As ShzNogyoKazeiData.T_ShzNogyoKazeiRow = _
            DirectCast(Me.dataResultDs.ShzNogyoKazei.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow, ShzNogyoKazeiData.T_ShzNogyoKazeiRow)

        ' Apart from MiseiC, no C column is written in this block, so the converted row's C
        ' columns keep their defaults.
        With srcRow
            newRow.NJimushoID = .NJimushoID
            newRow.NNaibuID = .NNaibuID

            ' Round-trip example: a plain row with 1A = 450000, 1B = 400000 and 1C = 50000 becomes
            ' an 8per row with 1A = 450000, 1B = 400000 and 1D = 50000. Converting back gives 1A =
            ' 400000 + 50000 = 450000. If the original 1A differed from B + C, the rebuilt 1A
            ' follows the sum instead.
            newRow.NNogyoKazei1A = .NogyoKazei1B + .NogyoKazei1D
            newRow.NNogyoKazei1B = .NNogyoKazei1B
            ' The household part has no B and no sum; its A comes from the 8per D column, where
            ' Set8PerNogyoKazeiDataFromNogyoKazei stores the original C.
            newRow.NNogyoKazei2KajiA = .NNogyoKazei2KajiD
            newRow.NNogyoKazei2JigyoA = .NogyoKazei2JigyoB + .NogyoKazei2JigyoD
            newRow.NNogyoKazei2JigyoB = .NNogyoKazei2JigyoB
            newRow.NNogyoKazei3A = .NogyoKazei3B + .NogyoKazei3D
            newRow.NNogyoKazei3B = .NNogyoKazei3B
            ' The unsorted amount returns to C from the 8per D column; the 8per C copy is ignored.
            newRow.NNogyoKazeiMiseiC = .NNogyoKazeiMiseiD
            newRow.NNogyoKazei5A = .NNogyoKazei5A
            newRow.NNogyoKazei6A = .NNogyoKazei6A
            ' 譲渡所得（所得金額外書の欄）
            newRow.NNogyoKazei8A = .NogyoKazei8B + .NogyoKazei8D
            newRow.NNogyoKazei8B = .NNogyoKazei8B
            ' 配当所得（申告書は「利子所得」・「配当所得」の一部）
            newRow.NNogyoKazei9A = .NogyoKazei9B + .NogyoKazei9D
            newRow.NNogyoKazei9B = .NNogyoKazei9B
            ' 特別控除前合計額（申告書は「特別控除前」）
            newRow.NNogyoKazei10A = .NogyoKazei10B + .NogyoKazei10D
            newRow.NNogyoKazei10B = .NNogyoKazei10B
            ' 特別控除額
            newRow.NNogyoKazei11A = .NogyoKazei11B + .NogyoKazei11D
            newRow.NNogyoKazei11B = .NNogyoKazei11B
            ' 所得計上額（分離長期譲渡所得を除く）
            newRow.NNogyoKazei12A = .NogyoKazei12B + .NogyoKazei12D  ' 所得金額増減額を含む
            newRow.NNogyoKazei12B = .NNogyoKazei12B    ' 所得金額計算書の額をコピー
            ' Rows 13 to 16 take their A from D alone, with no B to add.
            newRow.NNogyoKazei13A = .NNogyoKazei13D
            newRow.NNogyoKazei14A = .NNogyoKazei14D
            newRow.NNogyoKazei15A = .NNogyoKazei15D
            newRow.NNogyoKazei16A = .NNogyoKazei16D
            ' 所得計上額（分離長期譲渡所得）
            newRow.NNogyoKazei17A = .NogyoKazei17B + .NogyoKazei17D  ' 所得金額増減額を含む
            newRow.NNogyoKazei17B = .NNogyoKazei17B    ' 所得金額計算書の額をコピー
            ' Row 18 follows the same D-only rule as rows 13 to 16.
            newRow.NNogyoKazei18A = .NNogyoKazei18D
            ' 分離短期譲渡所得
            newRow.NNogyoKazei19A = .NNogyoKazei19A
            ' 調整後所得金額(住民用)
            newRow.NNogyoKazei20A = .NNogyoKazei20A
            newRow.NNogyoKazei21A = .NogyoKazei21B + .NogyoKazei21D  ' 所得金額増減額を含む
            newRow.NNogyoKazei21B = .NNogyoKazei21B
            ' 分離短期譲渡所得
            newRow.NNogyoKazei22A = .NogyoKazei22B + .NogyoKazei22D  ' 所得金額増減額を含む
            newRow.NNogyoKazei22B = .NNogyoKazei22B    ' 所得金額計算書の額をコピー
            newRow.NNogyoKazei23A = .NNogyoKazei23A
            ' 山林所得
            newRow.NNogyoKazei24A = .NogyoKazei24B + .NogyoKazei24D
            newRow.NNogyoKazei24B = .NNogyoKazei24B
            ' 分離長期譲渡所得(住民用)
            newRow.NNogyoKazei25A = .NogyoKazei25B + .NogyoKazei25D  ' 所得金額増減額を含む
            newRow.NNogyoKazei25B = .NNogyoKazei25B    ' 所得金額計算書の額をコピー
            newRow.NNogyoKazei26A = .NNogyoKazei26A
            ' その他の所得
            newRow.NNogyoKazeiName27 = .NNogyoKazeiName27
            newRow.NNogyoKazei27A = .NogyoKazei27B + .NogyoKazei27D  ' 所得金額増減額を含む
            newRow.NNogyoKazei27B = .NNogyoKazei27B    ' 所得金額計算書の額をコピー
            ' その他の所得
            newRow.NNogyoKazeiName28 = .NNogyoKazeiName28
            newRow.NNogyoKazei28A = .NogyoKazei28B + .NogyoKazei28D  ' 所得金額増減額を含む
            newRow.NNogyoKazei28B = .NNogyoKazei28B
            ' その他の所得
            newRow.NNogyoKazeiName29 = .NNogyoKazeiName29
            newRow.NNogyoKazei29A = .NogyoKazei29B + .NogyoKazei29D  ' 所得金額増減額を含む
            newRow.NNogyoKazei29B = .NNogyoKazei29B    ' 所得金額計算書の額をコピー
            ' 一時所得
            newRow.NNogyoKazei30A = .NogyoKazei30B + .NogyoKazei30D
            newRow.NNogyoKazei30B = .NNogyoKazei30B
            ' 総所得金額
            newRow.NNogyoKazei32A = .NNogyoKazei32A
            newRow.NNogyoKazei33A = .NNogyoKazei33A
            ' 雑所得−公的年金
            newRow.NNogyoKazei34A = .NNogyoKazei34A
            ' The updater is taken from usercontext, not from the 8per row.
            newRow.NLastUpdateUserID = usercontext.User.UserID
        End With

        ' 既存の農業所得用データを削除
        If Me.dataResultDs.ShzNogyoKazei.T_ShzNogyoKazei.Rows.Count > 0 Then Me.dataResultDs.ShzNogyoKazei.T_ShzNogyoKazei.Rows.RemoveAt(0)

        ' The existing plain farm row at index 0, if any, is removed first, so a one-row table is
        ' left holding only this converted row.
        Me.dataResultDs.ShzNogyoKazei.T_ShzNogyoKazei.AddT_ShzNogyoKazeiRow(newRow)
    End Sub

End Class
