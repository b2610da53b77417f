' Fills the derived cells of the single row in table T_ShzVR060KazeiFudosan, which holds a
' real-estate income statement (不動産所得用). Each cell is read through ShzNullReplace.NDec before any
' arithmetic. Steps must run in order: C-column differences first, then F-column results built
' from C, then row 4 and row 14 totals that read both, then 15A from those totals. The updated
' DataSet is then passed through DatasetLimitCheck with symmetric bounds and returned.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class ShzCalcLogic


#Region " 所得税青色申告決算書（不動産所得用）(VR060KazeiFudosan S-VR06_KazeiFudosan.xsd) "

  ''' <summary>
  ''' Works in place on ds. userContext is not read in this method. The caller gets back whatever
  ''' DatasetLimitCheck returns.
  ''' </summary>
  Public Function ShzVR060KazeiFudosan(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
    ' A DataSet without this table is returned untouched, so the method is a no-op for other
    ' forms.
    If Not ds.Tables.Contains("T_ShzVR060KazeiFudosan") Then Return ds
    ' Only the first row is processed. If the table exists but has no rows, Rows(0) throws.
    With ds.Tables("T_ShzVR060KazeiFudosan").Rows(0)
      ''固定資産税_計
      .Item("FudosanKazei1C") = ShzNullReplace.NDec(.Item("FudosanKazei1A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei1B"), False)
      ' Column C is always A minus B; for example, 2A of 120000 and 2B of 20000 give 2C of 100000.
      .Item("FudosanKazei2C") = ShzNullReplace.NDec(.Item("FudosanKazei2A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei2B"), False)
      .Item("FudosanKazei3C") = ShzNullReplace.NDec(.Item("FudosanKazei3A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei3B"), False)
      ''地代家賃 更地のままであれば__
      .Item("FudosanKazei5C") = ShzNullReplace.NDec(.Item("FudosanKazei5A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei5B"), False)
      ''利子割引料_はそのまま
      .Item("FudosanKazei7C") = ShzNullReplace.NDec(.Item("FudosanKazei7A"), False)
      ''租税公課_計
      .Item("FudosanKazei10C") = ShzNullReplace.NDec(.Item("FudosanKazei10A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei10B"), False)
      ' Rows 11 to 13 follow the same A−B rule as row 10. Row 7 has no B and copies A directly.
      .Item("FudosanKazei11C") = ShzNullReplace.NDec(.Item("FudosanKazei11A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei11B"), False)
      .Item("FudosanKazei12C") = ShzNullReplace.NDec(.Item("FudosanKazei12A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei12B"), False)
      .Item("FudosanKazei13C") = ShzNullReplace.NDec(.Item("FudosanKazei13A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei13B"), False)
      ''給料賃金はそのまま
      .Item("FudosanKazei6B") = ShzNullReplace.NDec(.Item("FudosanKazei6A"), False)
      ''修繕費はそのまま
      .Item("FudosanKazei8B") = ShzNullReplace.NDec(.Item("FudosanKazei8A"), False)
      '外注工賃はそのまま
      .Item("FudosanKazei9B") = ShzNullReplace.NDec(.Item("FudosanKazei9A"), False)

      ''家事消費等　少額資産及び中小資産の取得価格の必要経費算入

      ''少額資産　そのままｆ列に設定
      .Item("FudosanKazei1F") = ShzNullReplace.NDec(.Item("FudosanKazei1C"), False)
      ' F must be written after C, because it reads the C value computed above rather than any
      ' stored one.
      .Item("FudosanKazei2F") = ShzNullReplace.NDec(.Item("FudosanKazei2C"), False)
      ''減価償却費 =c-d
      .Item("FudosanKazei3F") = ShzNullReplace.NDec(.Item("FudosanKazei3C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei3D"), False)
      ''利子割引料　その他家事用使用分
      .Item("FudosanKazei5F") = ShzNullReplace.NDec(.Item("FudosanKazei5C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei5G"), False)
      ''租税公課　その他家事用使用分
      .Item("FudosanKazei7F") = ShzNullReplace.NDec(.Item("FudosanKazei7C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei7G"), False)
      ' For rows 5, 7, 10 and 11, F subtracts only the G column from C.
      .Item("FudosanKazei10F") = ShzNullReplace.NDec(.Item("FudosanKazei10C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei10G"), False)
      .Item("FudosanKazei11F") = ShzNullReplace.NDec(.Item("FudosanKazei11C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei11G"), False)
      ' Rows 12 and 13 also take off D and E. For example, C 500000, D 100000, E 50000 and G 30000
      ' give F 320000.
      .Item("FudosanKazei12F") = ShzNullReplace.NDec(.Item("FudosanKazei12C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei12D"), False) - ShzNullReplace.NDec(.Item("FudosanKazei12E"), False) - ShzNullReplace.NDec(.Item("FudosanKazei12G"), False)
      .Item("FudosanKazei13F") = ShzNullReplace.NDec(.Item("FudosanKazei13C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei13D"), False) - ShzNullReplace.NDec(.Item("FudosanKazei13E"), False) - ShzNullReplace.NDec(.Item("FudosanKazei13G"), False)
      ''固定資産税合計

      .Item("FudosanKazei4A") = ShzNullReplace.NDec(.Item("FudosanKazei1A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3A"), False)
      ' The row 4 totals add rows 1 to 3 column by column, so they need the C and F values set
      ' earlier.
      .Item("FudosanKazei4B") = ShzNullReplace.NDec(.Item("FudosanKazei1B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3B"), False)
      .Item("FudosanKazei4C") = ShzNullReplace.NDec(.Item("FudosanKazei1C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3C"), False)
      ' Only row 3 has a D column in this group, so 4D copies 3D rather than summing.
      .Item("FudosanKazei4D") = ShzNullReplace.NDec(.Item("FudosanKazei3D"), False)
      .Item("FudosanKazei4F") = ShzNullReplace.NDec(.Item("FudosanKazei1F"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2F"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3F"), False)
      ''その他　合計金額
      .Item("FudosanKazei14A") = _
          ShzNullReplace.NDec(.Item("FudosanKazei5A"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei6A"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei7A"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei8A"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei9A"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei10A"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei11A"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei12A"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei13A"), False)
      ' 14B skips row 7, which has no B entry, but includes the B values copied from A for rows 6,
      ' 8 and 9.
      .Item("FudosanKazei14B") = _
          ShzNullReplace.NDec(.Item("FudosanKazei5B"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei6B"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei8B"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei9B"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei10B"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei11B"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei12B"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei13B"), False)
      ' 14C, 14F and 14G sum only rows 5, 7 and 10 to 13. Rows 6, 8 and 9 get no C, F or G values
      ' in this method.
      .Item("FudosanKazei14C") = _
          ShzNullReplace.NDec(.Item("FudosanKazei5C"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei7C"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei10C"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei11C"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei12C"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei13C"), False)
      ' D and E exist only for rows 12 and 13, so 14D and 14E add just those two rows.
      .Item("FudosanKazei14D") = _
          ShzNullReplace.NDec(.Item("FudosanKazei12D"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei13D"), False)
      .Item("FudosanKazei14E") = _
          ShzNullReplace.NDec(.Item("FudosanKazei12E"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei13E"), False)
      ' 14F must run after every row-level F above. Otherwise it would sum stale values.
      .Item("FudosanKazei14F") = _
          ShzNullReplace.NDec(.Item("FudosanKazei5F"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei7F"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei10F"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei11F"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei12F"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei13F"), False)
      ' 14G adds the G inputs of the same six rows that feed 14F.
      .Item("FudosanKazei14G") = _
          ShzNullReplace.NDec(.Item("FudosanKazei5G"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei7G"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei10G"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei11G"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei12G"), False) + _
          ShzNullReplace.NDec(.Item("FudosanKazei13G"), False)
      '' 経    費    計(4)のA列 - (14)のA列
      .Item("FudosanKazei15A") = ShzNullReplace.NDec(.Item("FudosanKazei4A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei14A"), False)
    End With

    ' Runs after all cells are written, so the bounds of plus and minus 99999999999999 apply to
    ' computed totals such as 15A. For example, 4A of 300000 and 14A of 180000 give 15A of 120000.
    ds = DatasetLimitCheck(ds, "T_ShzVR060KazeiFudosan", _
                               99999999999999D, _
                               -99999999999999D)
    ' Returns the DataSet from DatasetLimitCheck, which may differ from the one passed in.
    Return ds
  End Function
#End Region

End Class
