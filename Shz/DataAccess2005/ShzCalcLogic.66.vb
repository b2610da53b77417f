' Computes the taxable-purchases sheet VR060, held in the first row of T_ShzVR060KazeiShiire, from
' the first rows of the business, agriculture and real-estate tables in the same DataSet. Rows 1
' to 3 copy each D/E/F/G cell from the matching source cell unless that cell's Kbn flag is set.
' Rows 4, 5, 7 and 8 have their F cell reset to the row total minus D, E and G, and rows 6 and 9
' are the column-by-column differences 4−5 and 7−8. Row 10 adds rows 1, 2, 3, 6 and 9 per column,
' and rows 11 to 14 turn the D, F, E and G totals plus their Karibarai amounts into tax amounts.
' Each step reads cells written by earlier steps, so the order of the assignments matters, and the
' result then goes through DatasetLimitCheck with bounds of plus and minus 99999999999999.
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "ShzVR060KazeiShiire"
  '
  ' VR060-課税仕入れ
  '
  Public Function ShzVR060KazeiShiire(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

    ' When the target table is absent, nothing is computed and the caller gets the same DataSet
    ' back. The other three tables are not checked, so once this one exists they must exist too,
    ' and each must hold at least one row, or Rows(0) throws.
    If ds.Tables.Contains("T_ShzVR060KazeiShiire") = False Then Return ds

    'VR060-課税仕入れ
    Dim dr060KazeiJigyo As DataRow = ds.Tables("T_ShzVR060KazeiJigyo").Rows(0)
    ' Only row 0 of each source table is read. Agriculture column 31 feeds row 2 of the target.
    Dim dr060KazeiNogyo As DataRow = ds.Tables("T_ShzVR060KazeiNogyo").Rows(0)
    ' Real-estate column 14 feeds row 3 of the target.
    Dim dr060KazeiFudosan As DataRow = ds.Tables("T_ShzVR060KazeiFudosan").Rows(0)
    ' Every cell read or written below belongs to this one row, so later formulas see the values
    ' that earlier steps set in the same call. For example, if row 4 holds 1000 with 4D 200, 4E
    ' 100 and 4G 50, then 4F becomes 650, and 6F is that 650 minus 5F, not the previously stored
    ' 4F.
    Dim dr060KazeiShiire As DataRow = ds.Tables("T_ShzVR060KazeiShiire").Rows(0)

    'D欄の内数の処理
    If NBool(dr060KazeiShiire("KazeiShiireKingaku1DKbn")) = 0 Then
      '課税仕入れ額１D=事業所得（34D）
      dr060KazeiShiire("KazeiShiireKingaku1D") = NDec(dr060KazeiJigyo("JigyoKazei34D"), False)
    End If
    ' Each of the twelve flagged cells follows the same rule. A flag of 0 pulls the source value,
    ' and any other value leaves the amount already stored in the cell untouched.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku1EKbn")) = 0 Then
      '課税仕入れ額１E=事業所得（34E）
      dr060KazeiShiire("KazeiShiireKingaku1E") = NDec(dr060KazeiJigyo("JigyoKazei34E"), False)
    End If
    ' The F column is copied here for row 1 but is never back-computed for rows 1 to 3, unlike
    ' rows 4, 5, 7 and 8.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku1FKbn")) = 0 Then
      '課税仕入れ額１F=事業所得（34F）
      dr060KazeiShiire("KazeiShiireKingaku1F") = NDec(dr060KazeiJigyo("JigyoKazei34F"), False)
    End If
    ' The G column of row 1 later feeds 10G and, through Zeikomi14, the row 14 amount.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku1GKbn")) = 0 Then
      '課税仕入れ額１G=事業所得（34G）
      dr060KazeiShiire("KazeiShiireKingaku1G") = NDec(dr060KazeiJigyo("JigyoKazei34G"), False)
    End If
    ' Row 2 repeats the same flag rule, this time against the agriculture row.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku2DKbn")) = 0 Then
      '課税仕入れ額２D=農業所得（31D）
      dr060KazeiShiire("KazeiShiireKingaku2D") = NDec(dr060KazeiNogyo("NogyoKazei31D"), False)
    End If
    ' 2E flows into 10E and from there into the row 13 calculation.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku2EKbn")) = 0 Then
      '課税仕入れ額２E=農業所得（31E）
      dr060KazeiShiire("KazeiShiireKingaku2E") = NDec(dr060KazeiNogyo("NogyoKazei31E"), False)
    End If
    ' 2F flows into 10F and from there into the row 12 calculation.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku2FKbn")) = 0 Then
      '課税仕入れ額２F=農業所得（31F）
      dr060KazeiShiire("KazeiShiireKingaku2F") = NDec(dr060KazeiNogyo("NogyoKazei31F"), False)
    End If
    ' 2G flows into 10G and from there into the row 14 calculation.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku2GKbn")) = 0 Then
      '課税仕入れ額２G=農業所得（31G）
      dr060KazeiShiire("KazeiShiireKingaku2G") = NDec(dr060KazeiNogyo("NogyoKazei31G"), False)
    End If
    ' Row 3 repeats the flag rule against the real-estate row.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku3DKbn")) = 0 Then
      '課税仕入れ額３D=不動産所得（14D）
      dr060KazeiShiire("KazeiShiireKingaku3D") = NDec(dr060KazeiFudosan("FudosanKazei14D"), False)
    End If
    ' Row 3 totals are summed only after all twelve flagged cells are settled, so each row total
    ' reflects both copied and kept amounts.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku3EKbn")) = 0 Then
      '課税仕入れ額３E=不動産所得（14E）
      dr060KazeiShiire("KazeiShiireKingaku3E") = NDec(dr060KazeiFudosan("FudosanKazei14E"), False)
    End If
    ' Like the other flagged F cells, 3F is summed as stored and is never recomputed from a row
    ' total.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku3FKbn")) = 0 Then
      '課税仕入れ額３F=不動産所得（14F）
      dr060KazeiShiire("KazeiShiireKingaku3F") = NDec(dr060KazeiFudosan("FudosanKazei14F"), False)
    End If
    ' This is the last flagged cell. From here on, every target cell is overwritten
    ' unconditionally, whatever its Kbn flag holds.
    If NBool(dr060KazeiShiire("KazeiShiireKingaku3GKbn")) = 0 Then
      '課税仕入れ額３G=不動産所得（14G）
      dr060KazeiShiire("KazeiShiireKingaku3G") = NDec(dr060KazeiFudosan("FudosanKazei14G"), False)
    End If

    '課税仕入れに係る支払対価の額　１
    dr060KazeiShiire("KazeiShiireKingaku1") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1D"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1E"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1F"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1G"), False)

    '課税仕入れに係る支払対価の額　２
    dr060KazeiShiire("KazeiShiireKingaku2") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2D"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2E"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2F"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2G"), False)

    '課税仕入れに係る支払対価の額　３
    dr060KazeiShiire("KazeiShiireKingaku3") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3D"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3E"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3F"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3G"), False)

    '課税仕入れに係る支払対価の額　4　計算結果再設定
    dr060KazeiShiire("KazeiShiireKingaku4F") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4D"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4E"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4G"), False)

    '課税仕入れに係る支払対価の額　5　計算結果再設定
    dr060KazeiShiire("KazeiShiireKingaku5F") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5D"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5E"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5G"), False)

    '課税仕入れに係る支払対価の額　6
    dr060KazeiShiire("KazeiShiireKingaku6") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5"), False)

    '課税仕入れに係る支払対価の額　6D
    dr060KazeiShiire("KazeiShiireKingaku6D") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4D"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5D"), False)

    '課税仕入れに係る支払対価の額　6E
    dr060KazeiShiire("KazeiShiireKingaku6E") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4E"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5E"), False)

    '課税仕入れに係る支払対価の額　6F
    dr060KazeiShiire("KazeiShiireKingaku6F") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4F"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5F"), False)

    '課税仕入れに係る支払対価の額　6G
    dr060KazeiShiire("KazeiShiireKingaku6G") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku4G"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku5G"), False)

    '課税仕入れに係る支払対価の額　7F　計算結果再設定
    dr060KazeiShiire("KazeiShiireKingaku7F") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7D"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7E"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7G"), False)

    '課税仕入れに係る支払対価の額　8F　計算結果再設定
    dr060KazeiShiire("KazeiShiireKingaku8F") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8D"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8E"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8G"), False)

    '課税仕入れに係る支払対価の額　9
    dr060KazeiShiire("KazeiShiireKingaku9") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8"), False)

    '課税仕入れに係る支払対価の額　9D
    dr060KazeiShiire("KazeiShiireKingaku9D") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7D"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8D"), False)

    '課税仕入れに係る支払対価の額　9E
    dr060KazeiShiire("KazeiShiireKingaku9E") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7E"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8E"), False)

    '課税仕入れに係る支払対価の額　9F
    dr060KazeiShiire("KazeiShiireKingaku9F") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7F"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8F"), False)

    '課税仕入れに係る支払対価の額　9G
    dr060KazeiShiire("KazeiShiireKingaku9G") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku7G"), False) - _
    NDec(dr060KazeiShiire("KazeiShiireKingaku8G"), False)

    '課税仕入れに係る支払対価の額　10
    dr060KazeiShiire("KazeiShiireKingaku10") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku6"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku9"), False)

    '課税仕入れに係る支払対価の額　10D
    dr060KazeiShiire("KazeiShiireKingaku10D") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1D"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2D"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3D"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku6D"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku9D"), False)

    '課税仕入れに係る支払対価の額　10E
    dr060KazeiShiire("KazeiShiireKingaku10E") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1E"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2E"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3E"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku6E"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku9E"), False)

    '課税仕入れに係る支払対価の額　10F
    dr060KazeiShiire("KazeiShiireKingaku10F") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1F"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2F"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3F"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku6F"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku9F"), False)

    '課税仕入れに係る支払対価の額　10G
    dr060KazeiShiire("KazeiShiireKingaku10G") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku1G"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku2G"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku3G"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku6G"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKingaku9G"), False)

    '6.24％適用分の合計　（Ｄ＋仮払消費税額11）計算結果再設定
    dr060KazeiShiire("KazeiShiireZeikomi11") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku10D"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKaribarai11"), False)

    '課税仕入れに係る支払対価の額（6.24％適用）11
    dr060KazeiShiire("KazeiShiireKingaku11") = _
    Math.RoundDown(NDec(dr060KazeiShiire("KazeiShiireZeikomi11"), False) * 6.24D / 108, 0)

    '7.8％適用分の合計　（Ｆ＋仮払消費税額12）計算結果再設定
    dr060KazeiShiire("KazeiShiireZeikomi12") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku10F"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKaribarai12"), False)

    '課税仕入れに係る支払対価の額（7.8％適用）12
    dr060KazeiShiire("KazeiShiireKingaku12") = Math.RoundDown(NDec(dr060KazeiShiire("KazeiShiireZeikomi12"), False) * 7.8D / 110, 0)

    '6.24％適用分の合計　（Ｅ＋仮払消費税額13）計算結果再設定
    dr060KazeiShiire("KazeiShiireZeikomi13") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku10E"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKaribarai13"), False)

    '課税仕入れに係る支払対価の額（6.24％適用×0.8）13
    dr060KazeiShiire("KazeiShiireKingaku13") = Math.RoundDown(Math.RoundDown(NDec(dr060KazeiShiire("KazeiShiireZeikomi13"), False) * 6.24D / 108, 0) * 0.8D, 0)

    '7.8％適用分の合計　（Ｇ＋仮払消費税額14）計算結果再設定
    dr060KazeiShiire("KazeiShiireZeikomi14") = _
    NDec(dr060KazeiShiire("KazeiShiireKingaku10G"), False) + _
    NDec(dr060KazeiShiire("KazeiShiireKaribarai14"), False)

    '課税仕入れに係る支払対価の額（7.8％適用×0.8）14
    dr060KazeiShiire("KazeiShiireKingaku14") = Math.RoundDown(Math.RoundDown(NDec(dr060KazeiShiire("KazeiShiireZeikomi14"), False) * 7.8D / 110, 0) * 0.8D, 0)

    ' Only the local reference is cleared, and the row keeps every value written above. As worked
    ' numbers, a Zeikomi11 of 10800 gives 10800 × 6.24 / 108 = 624 for row 11, and a Zeikomi12 of
    ' 11000 gives 11000 × 7.8 / 110 = 780 for row 12. Row 13 on 10800 multiplies that already
    ' rounded 624 by 0.8 to get 499.2 before the outer RoundDown. The 0.8 factor is therefore
    ' applied after the first rounding, not to the raw amount.
    dr060KazeiShiire = Nothing

    ''VR060-課税仕入れ
    ds = DatasetLimitCheck( _
    ds, _
    "T_ShzVR060KazeiShiire", _
    99999999999999D, _
    -99999999999999D _
    )

    ' ds now refers to whatever DatasetLimitCheck returned, so callers should use this return
    ' value rather than the instance they passed in.
    Return ds

  End Function

#End Region

End Class
