Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace
Imports Jalnorex.Ixvorio.Framework.Data
Imports System
Imports System.Data

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Takes the DataSet and returns it; userContext is not read here.
    ''' </summary>
    Public Function Shz10PerKazeiFudosan(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Without the table there is nothing to compute, so the DataSet comes back untouched.
        If ds.Tables.Contains("T_Shz10PerKazeiFudosan") = False Then Return ds
        ' Only row 0 is used, so the table must hold at least one row when it is present.
        Dim dr10 As DataRow = ds.Tables("T_Shz10PerKazeiFudosan").Rows(0)

        '■画面額の導出
        dr10("FudosanKazei1C") = NDec(dr10("FudosanKazei1A"), False) - NDec(dr10("FudosanKazei1B"), False)
        dr10("FudosanKazei2C") = NDec(dr10("FudosanKazei2A"), False) - NDec(dr10("FudosanKazei2B"), False)
        dr10("FudosanKazei3C") = NDec(dr10("FudosanKazei3A"), False) - NDec(dr10("FudosanKazei3B"), False)
        dr10("FudosanKazei5C") = NDec(dr10("FudosanKazei5A"), False) - NDec(dr10("FudosanKazei5B"), False)
        dr10("FudosanKazei7C") = NDec(dr10("FudosanKazei7A"), False)
        dr10("FudosanKazei10C") = NDec(dr10("FudosanKazei10A"), False) - NDec(dr10("FudosanKazei10B"), False)
        dr10("FudosanKazei11C") = NDec(dr10("FudosanKazei11A"), False) - NDec(dr10("FudosanKazei11B"), False)
        dr10("FudosanKazei12C") = NDec(dr10("FudosanKazei12A"), False) - NDec(dr10("FudosanKazei12B"), False)
        dr10("FudosanKazei13C") = NDec(dr10("FudosanKazei13A"), False) - NDec(dr10("FudosanKazei13B"), False)
        dr10("FudosanKazei6B") = NDec(dr10("FudosanKazei6A"), False)
        dr10("FudosanKazei8B") = NDec(dr10("FudosanKazei8A"), False)
        dr10("FudosanKazei9B") = NDec(dr10("FudosanKazei9A"), False)

        ' F needs the C values written above; continuing the example, 1D = 100 and 1E = 50 give 1F
        ' = 700 - 100 - 50 = 550.
        dr10("FudosanKazei1F") = NDec(dr10("FudosanKazei1C"), False) - NDec(dr10("FudosanKazei1D"), False) - NDec(dr10("FudosanKazei1E"), False)
        dr10("FudosanKazei2F") = NDec(dr10("FudosanKazei2C"), False) - NDec(dr10("FudosanKazei2D"), False) - NDec(dr10("FudosanKazei2E"), False)
        dr10("FudosanKazei3F") = NDec(dr10("FudosanKazei3C"), False) - NDec(dr10("FudosanKazei3D"), False) - NDec(dr10("FudosanKazei3E"), False)

        dr10("FudosanKazei5F") = NDec(dr10("FudosanKazei5C"), False) - NDec(dr10("FudosanKazei5D"), False) - NDec(dr10("FudosanKazei5E"), False)
        dr10("FudosanKazei7F") = NDec(dr10("FudosanKazei7C"), False) - NDec(dr10("FudosanKazei7D"), False) - NDec(dr10("FudosanKazei7E"), False)
        dr10("FudosanKazei10F") = NDec(dr10("FudosanKazei10C"), False) - NDec(dr10("FudosanKazei10D"), False) - NDec(dr10("FudosanKazei10E"), False)
        dr10("FudosanKazei11F") = NDec(dr10("FudosanKazei11C"), False) - NDec(dr10("FudosanKazei11D"), False) - NDec(dr10("FudosanKazei11E"), False)
        dr10("FudosanKazei12F") = NDec(dr10("FudosanKazei12C"), False) - NDec(dr10("FudosanKazei12D"), False) - NDec(dr10("FudosanKazei12E"), False)
        dr10("FudosanKazei13F") = NDec(dr10("FudosanKazei13C"), False) - NDec(dr10("FudosanKazei13D"), False) - NDec(dr10("FudosanKazei13E"), False)
        '長期譲渡
        dr10("FudosanKazei4A") = NDec(dr10("FudosanKazei1A"), False) + NDec(dr10("FudosanKazei2A"), False) + NDec(dr10("FudosanKazei3A"), False)
        dr10("FudosanKazei4B") = NDec(dr10("FudosanKazei1B"), False) + NDec(dr10("FudosanKazei2B"), False) + NDec(dr10("FudosanKazei3B"), False)
        dr10("FudosanKazei4C") = NDec(dr10("FudosanKazei1C"), False) + NDec(dr10("FudosanKazei2C"), False) + NDec(dr10("FudosanKazei3C"), False)
        dr10("FudosanKazei4D") = NDec(dr10("FudosanKazei1D"), False) + NDec(dr10("FudosanKazei2D"), False) + NDec(dr10("FudosanKazei3D"), False)
        dr10("FudosanKazei4E") = NDec(dr10("FudosanKazei1E"), False) + NDec(dr10("FudosanKazei2E"), False) + NDec(dr10("FudosanKazei3E"), False)
        dr10("FudosanKazei4F") = NDec(dr10("FudosanKazei1F"), False) + NDec(dr10("FudosanKazei2F"), False) + NDec(dr10("FudosanKazei3F"), False)
        '短期分離譲渡
        dr10("FudosanKazei14A") = NDec(dr10("FudosanKazei5A"), False) _
                                + NDec(dr10("FudosanKazei6A"), False) _
                                + NDec(dr10("FudosanKazei7A"), False) _
                                + NDec(dr10("FudosanKazei8A"), False) _
                                + NDec(dr10("FudosanKazei9A"), False) _
                                + NDec(dr10("FudosanKazei10A"), False) _
                                + NDec(dr10("FudosanKazei11A"), False) _
                                + NDec(dr10("FudosanKazei12A"), False) _
                                + NDec(dr10("FudosanKazei13A"), False)
        dr10("FudosanKazei14B") = NDec(dr10("FudosanKazei5B"), False) _
                                + NDec(dr10("FudosanKazei6B"), False) _
                                + NDec(dr10("FudosanKazei8B"), False) _
                                + NDec(dr10("FudosanKazei9B"), False) _
                                + NDec(dr10("FudosanKazei10B"), False) _
                                + NDec(dr10("FudosanKazei11B"), False) _
                                + NDec(dr10("FudosanKazei12B"), False) _
                                + NDec(dr10("FudosanKazei13B"), False)
        dr10("FudosanKazei14C") = NDec(dr10("FudosanKazei5C"), False) + NDec(dr10("FudosanKazei7C"), False) + NDec(dr10("FudosanKazei10C"), False) + NDec(dr10("FudosanKazei11C"), False) + NDec(dr10("FudosanKazei12C"), False) + NDec(dr10("FudosanKazei13C"), False)
        dr10("FudosanKazei14D") = NDec(dr10("FudosanKazei5D"), False) + NDec(dr10("FudosanKazei7D"), False) + NDec(dr10("FudosanKazei10D"), False) + NDec(dr10("FudosanKazei11D"), False) + NDec(dr10("FudosanKazei12D"), False) + NDec(dr10("FudosanKazei13D"), False)
        dr10("FudosanKazei14E") = NDec(dr10("FudosanKazei5E"), False) + NDec(dr10("FudosanKazei7E"), False) + NDec(dr10("FudosanKazei10E"), False) + NDec(dr10("FudosanKazei11E"), False) + NDec(dr10("FudosanKazei12E"), False) + NDec(dr10("FudosanKazei13E"), False)
        dr10("FudosanKazei14F") = NDec(dr10("FudosanKazei5F"), False) + NDec(dr10("FudosanKazei7F"), False) + NDec(dr10("FudosanKazei10F"), False) + NDec(dr10("FudosanKazei11F"), False) + NDec(dr10("FudosanKazei12F"), False) + NDec(dr10("FudosanKazei13F"), False)

        '合計
        dr10("FudosanKazei15A") = NDec(dr10("FudosanKazei4A"), False) - NDec(dr10("FudosanKazei14A"), False)

        ' The bounds passed are plus and minus 99,999,999,999,999 for this table, and the DataSet
        ' it returns replaces ds.
        ds = DatasetLimitCheck(ds, "T_Shz10PerKazeiFudosan", 99999999999999D, -99999999999999D)

        ' The returned object is the result of DatasetLimitCheck, not necessarily the same
        ' reference that came in.
        Return ds
    End Function
End Class
