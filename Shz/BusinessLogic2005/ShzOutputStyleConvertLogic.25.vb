Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " 別表二(一)農業課税データへの転記 "

    ''' <summary>
    ''' 別表二(一)農業課税データ（ShzV272NogyoKazeiData）を
    ''' 別表二(一)農業課税データ（Shz8perNogyoKazeiData）へ転記します
    ''' </summary>
    Private Sub Set8PerNogyoKazeiDataFromV272NogyoKazei(ByVal usercontext As UserContextData)

        ' The source table must hold at least one row, or Item(0) throws. Only the first row is
        ' converted.
        Dim rowV272 As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiRow = _
            Me.dataResultDs.ShzV272NogyoKazei.T_ShzV272NogyoKazei.Item(0)

        ' The new row stays detached until it is added at the end, so the table never holds a
        ' half-filled row.
        Dim row As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = _
               Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei.NewT_Shz8perNogyoKazeiRow()

        ' Straight copies read the source's N-prefixed properties and write the target's
        ' N-prefixed ones. Any target column not named in this block keeps whatever value the new
        ' row starts with.
        With rowV272
            ' The two IDs are copied unchanged so the replacement keeps the source row's
            ' identifiers.
            row.NJimushoID = .NJimushoID
            row.NNaibuID = .NNaibuID
            ' This is always "1" in this direction, whatever the source holds.
            row.NNogyoKazeiZeiTekiyoKbn = "1"   '農業課税：青色申告決定

            ' Mapping pattern: A and B carry over, and the old C moves to E. Columns C and D in
            ' the 8% layout are always cleared to null.
            row.NNogyoKazei1A = .NNogyoKazei1A
            row.NNogyoKazei1B = .NNogyoKazei1B
            ' C is cleared because the source's C value reappears as E two lines down. For
            ' example, a source 1C of 800 ends as 1C null and 1E = 800.
            row.SetNogyoKazei1CNull()
            row.SetNogyoKazei1DNull()
            row.NNogyoKazei1E = .NNogyoKazei1C

            ' The B column for 2Kaji is never assigned, so it keeps the new row's default.
            row.NNogyoKazei2KajiA = .NNogyoKazei2KajiA
            ' B is never written and C and D are cleared, so only A and E of this line take values
            ' from the source.
            row.SetNogyoKazei2KajiCNull()
            row.SetNogyoKazei2KajiDNull()
            row.NNogyoKazei2KajiE = .NNogyoKazei2KajiC

            ' Unlike 2Kaji just above, 2Jigyo copies B as well, so it follows the full A, B, E
            ' pattern.
            row.NNogyoKazei2JigyoA = .NNogyoKazei2JigyoA
            row.NNogyoKazei2JigyoB = .NNogyoKazei2JigyoB
            row.SetNogyoKazei2JigyoCNull()
            row.SetNogyoKazei2JigyoDNull()
            row.NNogyoKazei2JigyoE = .NNogyoKazei2JigyoC

            row.NNogyoKazei3A = .NNogyoKazei3A
            row.NNogyoKazei3B = .NNogyoKazei3B
            row.SetNogyoKazei3CNull()
            row.SetNogyoKazei3DNull()
            row.NNogyoKazei3E = .NNogyoKazei3C

            ' The Misei line has no A or B. Its old C fills both C and E. For example, C = 1200
            ' gives C = 1200 and E = 1200.
            row.NNogyoKazeiMiseiC = .NNogyoKazeiMiseiC
            row.SetNogyoKazeiMiseiDNull()
            row.NNogyoKazeiMiseiE = .NNogyoKazeiMiseiC

            row.SetNogyoKazei4ANull()
            row.SetNogyoKazei4BNull()
            row.SetNogyoKazei4CNull()
            row.SetNogyoKazei4DNull()
            row.SetNogyoKazei4ENull()

            row.NNogyoKazei5A = .NNogyoKazei5A

            row.NNogyoKazei6A = .NNogyoKazei6A

            row.SetNogyoKazei7ANull()

            row.NNogyoKazei8A = .NNogyoKazei8A
            row.NNogyoKazei8B = .NNogyoKazei8B
            row.SetNogyoKazei8CNull()
            row.SetNogyoKazei8DNull()
            row.NNogyoKazei8E = .NNogyoKazei8C

            row.NNogyoKazei9A = .NNogyoKazei9A
            row.NNogyoKazei9B = .NNogyoKazei9B
            row.SetNogyoKazei9CNull()
            row.SetNogyoKazei9DNull()
            row.NNogyoKazei9E = .NNogyoKazei9C

            row.NNogyoKazei10A = .NNogyoKazei10A
            row.NNogyoKazei10B = .NNogyoKazei10B
            row.SetNogyoKazei10CNull()
            row.SetNogyoKazei10DNull()
            row.NNogyoKazei10E = .NNogyoKazei10C

            row.NNogyoKazei11A = .NNogyoKazei11A
            row.NNogyoKazei11B = .NNogyoKazei11B
            row.SetNogyoKazei11CNull()
            row.SetNogyoKazei11DNull()
            row.NNogyoKazei11E = .NNogyoKazei11C

            row.NNogyoKazei12A = .NNogyoKazei12A
            row.NNogyoKazei12B = .NNogyoKazei12B
            row.SetNogyoKazei12CNull()
            row.SetNogyoKazei12DNull()
            row.NNogyoKazei12E = .NNogyoKazei12C

            row.NNogyoKazei13A = .NNogyoKazei13A
            row.SetNogyoKazei13CNull()
            row.SetNogyoKazei13DNull()
            row.NNogyoKazei13E = .NNogyoKazei13C

            row.NNogyoKazei14A = .NNogyoKazei14A
            row.SetNogyoKazei14CNull()
            row.SetNogyoKazei14DNull()
            row.NNogyoKazei14E = .NNogyoKazei14C

            row.NNogyoKazei15A = .NNogyoKazei15A
            row.SetNogyoKazei15CNull()
            row.SetNogyoKazei15DNull()
            row.NNogyoKazei15E = .NNogyoKazei15C

            row.NNogyoKazei16A = .NNogyoKazei16A
            row.SetNogyoKazei16CNull()
            row.SetNogyoKazei16DNull()
            row.NNogyoKazei16E = .NNogyoKazei16C

            row.NNogyoKazei17A = .NNogyoKazei17A
            row.NNogyoKazei17B = .NNogyoKazei17B
            row.SetNogyoKazei17CNull()
            row.SetNogyoKazei17DNull()
            row.NNogyoKazei17E = .NNogyoKazei17C

            row.NNogyoKazei18A = .NNogyoKazei18A
            row.SetNogyoKazei18CNull()
            row.SetNogyoKazei18DNull()
            row.NNogyoKazei18E = .NNogyoKazei18C

            row.NNogyoKazei19A = .NNogyoKazei19A
            row.SetNogyoKazei19BNull()

            row.NNogyoKazei20A = .NNogyoKazei20A
            row.SetNogyoKazei20BNull()

            row.NNogyoKazei21A = .NNogyoKazei21A
            row.NNogyoKazei21B = .NNogyoKazei21B
            row.SetNogyoKazei21CNull()
            row.SetNogyoKazei21DNull()
            row.NNogyoKazei21E = .NNogyoKazei21C

            row.NNogyoKazei22A = .NNogyoKazei22A
            row.NNogyoKazei22B = .NNogyoKazei22B
            row.SetNogyoKazei22CNull()
            row.SetNogyoKazei22DNull()
            row.NNogyoKazei22E = .NNogyoKazei22C

            row.NNogyoKazei23A = .NNogyoKazei23A
            row.SetNogyoKazei23BNull()

            row.NNogyoKazei24A = .NNogyoKazei24A
            row.NNogyoKazei24B = .NNogyoKazei24B
            row.SetNogyoKazei24CNull()
            row.SetNogyoKazei24DNull()
            row.NNogyoKazei24E = .NNogyoKazei24C

            row.NNogyoKazei25A = .NNogyoKazei25A
            row.NNogyoKazei25B = .NNogyoKazei25B
            row.SetNogyoKazei25CNull()
            row.SetNogyoKazei25DNull()
            row.NNogyoKazei25E = .NNogyoKazei25C

            row.NNogyoKazei26A = .NNogyoKazei26A
            row.SetNogyoKazei26BNull()

            row.NNogyoKazeiName27 = .NNogyoKazeiName27
            row.NNogyoKazei27A = .NNogyoKazei27A
            row.NNogyoKazei27B = .NNogyoKazei27B
            row.SetNogyoKazei27CNull()
            row.SetNogyoKazei27DNull()
            row.NNogyoKazei27E = .NNogyoKazei27C

            row.NNogyoKazeiName28 = .NNogyoKazeiName28
            row.NNogyoKazei28A = .NNogyoKazei28A
            row.NNogyoKazei28B = .NNogyoKazei28B
            row.SetNogyoKazei28CNull()
            row.SetNogyoKazei28DNull()
            row.NNogyoKazei28E = .NNogyoKazei28C

            row.NNogyoKazeiName29 = .NNogyoKazeiName29
            row.NNogyoKazei29A = .NNogyoKazei29A
            row.NNogyoKazei29B = .NNogyoKazei29B
            row.SetNogyoKazei29CNull()
            row.SetNogyoKazei29DNull()
            row.NNogyoKazei29E = .NNogyoKazei29C

            row.NNogyoKazei30A = .NNogyoKazei30A
            row.NNogyoKazei30B = .NNogyoKazei30B
            row.SetNogyoKazei30CNull()
            row.SetNogyoKazei30DNull()
            row.NNogyoKazei30E = .NNogyoKazei30C

            row.SetNogyoKazei31ANull()
            row.SetNogyoKazei31BNull()
            row.SetNogyoKazei31CNull()
            row.SetNogyoKazei31DNull()
            row.SetNogyoKazei31ENull()

            row.NNogyoKazei32A = .NNogyoKazei32A
            row.NNogyoKazei33A = .NNogyoKazei33A
            row.NNogyoKazei34A = .NNogyoKazei34A

            row.SetNogyoKazei35ANull()
            row.SetNogyoKazei36ANull()

            ' The row is stamped with the user running the conversion, not the source row's last
            ' updater.
            row.NLastUpdateUserID = usercontext.User.UserID
        End With

        ' ---------------------------------------------------------
        ' 次に8perNogyoKazeiで１行以上ある場合は削除して差し替える
        ' ---------------------------------------------------------
        If Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei.Rows.Count > 0 Then Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei.Rows.RemoveAt(0)
        ' If exactly one row was present, the replacement ends up at index 0 again.
        Me.dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei.AddT_Shz8perNogyoKazeiRow(row)

    End Sub

#End Region

#Region " 別表二(二)不動産所得課税標準額データへの転記 "

    ''' <summary>
    ''' 別表二(二)不動産所得課税標準額データ（Shz8perFudosanKazeiData）を
    ''' 別表二(二)不動産所得課税標準額データ（ShzV272FudosanKazeiData）へ転記します
    ''' </summary>
    Private Sub SetV272FudosanKazeiDataFrom8PerFudosanKazei(ByVal usercontext As UserContextData)

        ' The 8% table must hold at least one row, or Item(0) throws.
        Dim row8 As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = _
            Me.dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.Item(0)

        ' As with the agricultural row, this row is built detached, so the target table only ever
        ' gains the finished row.
        Dim rowV272 As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow = _
               Me.dataResultDs.ShzV272FudosanKazei.T_ShzV272FudosanKazei.NewT_ShzV272FudosanKazeiRow()

        ' Summed lines read the properties without the N prefix, while straight copies use the
        ' N-prefixed ones. The target columns are written through N-prefixed properties either
        ' way.
        With row8
            rowV272.NJimushoID = .NJimushoID
            rowV272.NNaibuID = .NNaibuID

            ' In the old layout, A is the sum of the 8% B and E. For example, B = 300 and E = 200
            ' give A = 500. The 8% A is not read here, so it is not restored.
            rowV272.NFudosanKazei1A = .FudosanKazei1B + .FudosanKazei1E
            ' B is copied as is, so the 8% E can be recovered as A minus B. With A = 500 and B =
            ' 300, that gives 200.
            rowV272.NFudosanKazei1B = .NFudosanKazei1B
            ' Column C of the old layout is cleared on every summed line.
            rowV272.SetFudosanKazei1CNull()

            rowV272.NFudosanKazei2A = .FudosanKazei2B + .FudosanKazei2E
            rowV272.NFudosanKazei2B = .NFudosanKazei2B
            rowV272.SetFudosanKazei2CNull()

            rowV272.NFudosanKazeiName3 = .NFudosanKazeiName3
            rowV272.NFudosanKazei3A = .FudosanKazei3B + .FudosanKazei3E
            rowV272.NFudosanKazei3B = .NFudosanKazei3B
            rowV272.SetFudosanKazei3CNull()

            rowV272.SetFudosanKazei4ANull()
            rowV272.SetFudosanKazei4BNull()
            rowV272.SetFudosanKazei4CNull()

            rowV272.NFudosanKazei5A = .FudosanKazei5B + .FudosanKazei5E
            rowV272.NFudosanKazei5B = .NFudosanKazei5B
            rowV272.SetFudosanKazei5CNull()

            rowV272.NFudosanKazei6A = .NFudosanKazei6A
            rowV272.SetFudosanKazei6BNull()

            rowV272.NFudosanKazei7A = .NFudosanKazei7E
            rowV272.SetFudosanKazei7CNull()

            rowV272.NFudosanKazei8A = .NFudosanKazei8A
            rowV272.SetFudosanKazei8BNull()

            rowV272.NFudosanKazei9A = .NFudosanKazei9A
            rowV272.SetFudosanKazei9BNull()

            rowV272.NFudosanKazei10A = .FudosanKazei10B + .FudosanKazei10E
            rowV272.NFudosanKazei10B = .NFudosanKazei10B
            rowV272.SetFudosanKazei10CNull()

            rowV272.NFudosanKazei11A = .FudosanKazei11B + .FudosanKazei11E
            rowV272.NFudosanKazei11B = .NFudosanKazei11B
            rowV272.SetFudosanKazei11CNull()

            rowV272.NFudosanKazeiName12 = .NFudosanKazeiName12
            rowV272.NFudosanKazei12A = .FudosanKazei12B + .FudosanKazei12E
            rowV272.NFudosanKazei12B = .NFudosanKazei12B
            rowV272.SetFudosanKazei12CNull()

            rowV272.NFudosanKazei13A = .FudosanKazei13B + .FudosanKazei13E
            rowV272.NFudosanKazei13B = .NFudosanKazei13B
            rowV272.SetFudosanKazei13CNull()

            rowV272.SetFudosanKazei14ANull()
            rowV272.SetFudosanKazei14BNull()
            rowV272.SetFudosanKazei14CNull()

            rowV272.SetFudosanKazei15ANull()

            ' The row is stamped with the user running the conversion.
            rowV272.NLastUpdateUserID = usercontext.User.UserID
        End With

        ' ------------------------------------------------------------
        ' 次にShzV272FudosanKazeiで１行以上ある場合は削除して差し替える
        ' ------------------------------------------------------------
        If Me.dataResultDs.ShzV272FudosanKazei.T_ShzV272FudosanKazei.Rows.Count > 0 Then Me.dataResultDs.ShzV272FudosanKazei.T_ShzV272FudosanKazei.Rows.RemoveAt(0)
        ' Only index 0 is removed. If the table held two or more rows, the old second row shifts
        ' to index 0 and the new row is appended after it, so the next Item(0) read returns that
        ' older row.
        Me.dataResultDs.ShzV272FudosanKazei.T_ShzV272FudosanKazei.AddT_ShzV272FudosanKazeiRow(rowV272)

    End Sub


#End Region

#Region " 別表二(二)不動産所得課税標準額データへの転記 "

    ''' <summary>
    ''' 別表二(二)不動産所得課税標準額データ（ShzV272FudosanKazeiData）を
    ''' 別表二(二)不動産所得課税標準額データ（Shz8perFudosanKazeiData）へ転記します
    ''' </summary>
    Private Sub Set8PerFudosanKazeiDataFromV272FudosanKazei(ByVal usercontext As UserContextData)

        ' The old-layout table must hold at least one row, or Item(0) throws.
        Dim rowV272 As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow = _
            Me.dataResultDs.ShzV272FudosanKazei.T_ShzV272FudosanKazei.Item(0)

        ' The row stays detached until the final add, as in the other two conversions.
        Dim row As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = _
               Me.dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.NewT_Shz8perFudosanKazeiRow()

        ' In this direction every value is a straight copy from an N-prefixed property, and no
        ' sums are computed.
        With rowV272
            row.NJimushoID = .NJimushoID
            row.NNaibuID = .NNaibuID
            ' This is always "1" in this direction. The reverse conversion never sets this column.
            row.NFudosanKazeiZeiTekiyoKbn = "1"   '不動産所得：青色申告決定

            ' This uses the same pattern as the agricultural lines: A and B carry over, the old C
            ' moves to E, and C and D are cleared.
            row.NFudosanKazei1A = .NFudosanKazei1A
            ' A round trip through this method and the reverse one changes A. An old A = 900, B =
            ' 300 and C = 200 becomes 8% A = 900, B = 300 and E = 200, and converting back gives A
            ' = 300 + 200 = 500 with C null.
            row.NFudosanKazei1B = .NFudosanKazei1B
            row.SetFudosanKazei1CNull()
            row.SetFudosanKazei1DNull()
            row.NFudosanKazei1E = .NFudosanKazei1C

            row.NFudosanKazei2A = .NFudosanKazei2A
            row.NFudosanKazei2B = .NFudosanKazei2B
            row.SetFudosanKazei2CNull()
            row.SetFudosanKazei2DNull()
            row.NFudosanKazei2E = .NFudosanKazei2C

            row.NFudosanKazeiName3 = .NFudosanKazeiName3
            row.NFudosanKazei3A = .NFudosanKazei3A
            row.NFudosanKazei3B = .NFudosanKazei3B
            row.SetFudosanKazei3CNull()
            row.SetFudosanKazei3DNull()
            row.NFudosanKazei3E = .NFudosanKazei3C

            row.SetFudosanKazei4ANull()
            row.SetFudosanKazei4BNull()
            row.SetFudosanKazei4CNull()
            row.SetFudosanKazei4DNull()
            row.SetFudosanKazei4ENull()

            row.NFudosanKazei5A = .NFudosanKazei5A
            row.NFudosanKazei5B = .NFudosanKazei5B
            row.SetFudosanKazei5CNull()
            row.SetFudosanKazei5DNull()
            row.NFudosanKazei5E = .NFudosanKazei5C

            row.NFudosanKazei6A = .NFudosanKazei6A
            row.SetFudosanKazei6BNull()

            row.NFudosanKazei7A = .NFudosanKazei7A
            row.SetFudosanKazei7CNull()
            row.SetFudosanKazei7DNull()
            row.NFudosanKazei7E = .NFudosanKazei7C

            row.NFudosanKazei8A = .NFudosanKazei8A
            row.SetFudosanKazei8BNull()

            row.NFudosanKazei9A = .NFudosanKazei9A
            row.SetFudosanKazei9BNull()

            row.NFudosanKazei10A = .NFudosanKazei10A
            row.NFudosanKazei10B = .NFudosanKazei10B
            row.SetFudosanKazei10CNull()
            row.SetFudosanKazei10DNull()
            row.NFudosanKazei10E = .NFudosanKazei10C

            row.NFudosanKazei11A = .NFudosanKazei11A
            row.NFudosanKazei11B = .NFudosanKazei11B
            row.SetFudosanKazei11CNull()
            row.SetFudosanKazei11DNull()
            row.NFudosanKazei11E = .NFudosanKazei11C

            row.NFudosanKazeiName12 = .NFudosanKazeiName12
            row.NFudosanKazei12A = .NFudosanKazei12A
            row.NFudosanKazei12B = .NFudosanKazei12B
            row.SetFudosanKazei12CNull()
            row.SetFudosanKazei12DNull()
            row.NFudosanKazei12E = .NFudosanKazei12C

            row.NFudosanKazei13A = .NFudosanKazei13A
            row.NFudosanKazei13B = .NFudosanKazei13B
            row.SetFudosanKazei13CNull()
            row.SetFudosanKazei13DNull()
            row.NFudosanKazei13E = .NFudosanKazei13C

            row.SetFudosanKazei14ANull()
            row.SetFudosanKazei14BNull()
            row.SetFudosanKazei14CNull()
            row.SetFudosanKazei14DNull()
            row.SetFudosanKazei14ENull()

            row.SetFudosanKazei15ANull()

            ' The row is stamped with the user running the conversion.
            row.NLastUpdateUserID = usercontext.User.UserID
        End With

        ' ---------------------------------------------------------
        ' 次に8perFudosanKazeiで１行以上ある場合は削除して差し替える
        ' ---------------------------------------------------------
        If Me.dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.Rows.Count > 0 Then Me.dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.Rows.RemoveAt(0)
        ' As in the other conversions, only the first existing row is replaced. Any further rows
        ' keep their place ahead of the new row.
        Me.dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.AddT_Shz8perFudosanKazeiRow(row)

    End Sub

#End Region

End Class
