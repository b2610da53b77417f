Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports System
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Derives the worksheet's computed columns in place on the first row of
    ''' T_Shz8perFudosanKazei, then range-checks the table. The same DataSet is returned.
    ''' </summary>
    Public Function Shz8PerKazeiTorihikiF(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Without this table there is nothing to derive, so the DataSet is returned untouched
        ' and the limit check is skipped.
        If ds.Tables.Contains("T_Shz8perFudosanKazei") = False Then Return ds

        ' Only row 0 is read and written, so the table must hold at least one row. An empty
        ' table throws here.
        With ds.Tables("T_Shz8perFudosanKazei").Rows(0)

            .Item("FudosanKazei1C") = ShzNullReplace.NDec(.Item("FudosanKazei1A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei1B"), False)
            .Item("FudosanKazei2C") = ShzNullReplace.NDec(.Item("FudosanKazei2A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei2B"), False)
            .Item("FudosanKazei3C") = ShzNullReplace.NDec(.Item("FudosanKazei3A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei3B"), False)
            .Item("FudosanKazei5C") = ShzNullReplace.NDec(.Item("FudosanKazei5A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei5B"), False)
            .Item("FudosanKazei7C") = ShzNullReplace.NDec(.Item("FudosanKazei7A"), False)
            .Item("FudosanKazei10C") = ShzNullReplace.NDec(.Item("FudosanKazei10A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei10B"), False)
            .Item("FudosanKazei11C") = ShzNullReplace.NDec(.Item("FudosanKazei11A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei11B"), False)
            .Item("FudosanKazei12C") = ShzNullReplace.NDec(.Item("FudosanKazei12A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei12B"), False)
            .Item("FudosanKazei13C") = ShzNullReplace.NDec(.Item("FudosanKazei13A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei13B"), False)

            .Item("FudosanKazei6B") = ShzNullReplace.NDec(.Item("FudosanKazei6A"), False)
            .Item("FudosanKazei8B") = ShzNullReplace.NDec(.Item("FudosanKazei8A"), False)
            .Item("FudosanKazei9B") = ShzNullReplace.NDec(.Item("FudosanKazei9A"), False)

            ' The rule flag decides which of D and E is entered and which is derived. Either
            ' way D + E = C for each line. For example, with rule "1", C = 1000 and E = 300
            ' give D = 700. The C values above must be written before this block reads them.
            If ShzNullReplace.NStr(.Item("FudosanKazeiZeiTekiyoKbn"), False) = "1" Then
                ' Under rule "1", E is the entered figure and D is the remainder. C must already
                ' hold A minus B from the block above. If E is larger than C, D comes out
                ' negative, and no floor at zero is applied.
                .Item("FudosanKazei1D") = ShzNullReplace.NDec(.Item("FudosanKazei1C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei1E"), False)
                .Item("FudosanKazei2D") = ShzNullReplace.NDec(.Item("FudosanKazei2C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei2E"), False)
                .Item("FudosanKazei3D") = ShzNullReplace.NDec(.Item("FudosanKazei3C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei3E"), False)
                .Item("FudosanKazei5D") = ShzNullReplace.NDec(.Item("FudosanKazei5C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei5E"), False)
                .Item("FudosanKazei7D") = ShzNullReplace.NDec(.Item("FudosanKazei7C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei7E"), False)
                .Item("FudosanKazei10D") = ShzNullReplace.NDec(.Item("FudosanKazei10C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei10E"), False)
                .Item("FudosanKazei11D") = ShzNullReplace.NDec(.Item("FudosanKazei11C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei11E"), False)
                .Item("FudosanKazei12D") = ShzNullReplace.NDec(.Item("FudosanKazei12C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei12E"), False)
                .Item("FudosanKazei13D") = ShzNullReplace.NDec(.Item("FudosanKazei13C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei13E"), False)
            Else
                ' Any flag value other than "1" takes this branch, where D is the entered figure
                ' and E is the remainder. Again, E is negative when D exceeds C.
                .Item("FudosanKazei1E") = ShzNullReplace.NDec(.Item("FudosanKazei1C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei1D"), False)
                .Item("FudosanKazei2E") = ShzNullReplace.NDec(.Item("FudosanKazei2C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei2D"), False)
                .Item("FudosanKazei3E") = ShzNullReplace.NDec(.Item("FudosanKazei3C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei3D"), False)
                .Item("FudosanKazei5E") = ShzNullReplace.NDec(.Item("FudosanKazei5C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei5D"), False)
                .Item("FudosanKazei7E") = ShzNullReplace.NDec(.Item("FudosanKazei7C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei7D"), False)
                .Item("FudosanKazei10E") = ShzNullReplace.NDec(.Item("FudosanKazei10C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei10D"), False)
                .Item("FudosanKazei11E") = ShzNullReplace.NDec(.Item("FudosanKazei11C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei11D"), False)
                .Item("FudosanKazei12E") = ShzNullReplace.NDec(.Item("FudosanKazei12C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei12D"), False)
                .Item("FudosanKazei13E") = ShzNullReplace.NDec(.Item("FudosanKazei13C"), False) - ShzNullReplace.NDec(.Item("FudosanKazei13D"), False)
            End If

            .Item("FudosanKazei4A") = ShzNullReplace.NDec(.Item("FudosanKazei1A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3A"), False)
            .Item("FudosanKazei4B") = ShzNullReplace.NDec(.Item("FudosanKazei1B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3B"), False)
            .Item("FudosanKazei4C") = ShzNullReplace.NDec(.Item("FudosanKazei1C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3C"), False)
            .Item("FudosanKazei4D") = ShzNullReplace.NDec(.Item("FudosanKazei1D"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2D"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3D"), False)
            .Item("FudosanKazei4E") = ShzNullReplace.NDec(.Item("FudosanKazei1E"), False) + ShzNullReplace.NDec(.Item("FudosanKazei2E"), False) + ShzNullReplace.NDec(.Item("FudosanKazei3E"), False)
            .Item("FudosanKazei14A") = ShzNullReplace.NDec(.Item("FudosanKazei5A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei6A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei7A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei8A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei9A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei10A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei11A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei12A"), False) + ShzNullReplace.NDec(.Item("FudosanKazei13A"), False)
            .Item("FudosanKazei14B") = ShzNullReplace.NDec(.Item("FudosanKazei5B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei6B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei8B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei9B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei10B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei11B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei12B"), False) + ShzNullReplace.NDec(.Item("FudosanKazei13B"), False)
            .Item("FudosanKazei14C") = ShzNullReplace.NDec(.Item("FudosanKazei5C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei7C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei10C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei11C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei12C"), False) + ShzNullReplace.NDec(.Item("FudosanKazei13C"), False)
            .Item("FudosanKazei14D") = ShzNullReplace.NDec(.Item("FudosanKazei5D"), False) + ShzNullReplace.NDec(.Item("FudosanKazei7D"), False) + ShzNullReplace.NDec(.Item("FudosanKazei10D"), False) + ShzNullReplace.NDec(.Item("FudosanKazei11D"), False) + ShzNullReplace.NDec(.Item("FudosanKazei12D"), False) + ShzNullReplace.NDec(.Item("FudosanKazei13D"), False)
            .Item("FudosanKazei14E") = ShzNullReplace.NDec(.Item("FudosanKazei5E"), False) + ShzNullReplace.NDec(.Item("FudosanKazei7E"), False) + ShzNullReplace.NDec(.Item("FudosanKazei10E"), False) + ShzNullReplace.NDec(.Item("FudosanKazei11E"), False) + ShzNullReplace.NDec(.Item("FudosanKazei12E"), False) + ShzNullReplace.NDec(.Item("FudosanKazei13E"), False)

            .Item("FudosanKazei15A") = ShzNullReplace.NDec(.Item("FudosanKazei4A"), False) - ShzNullReplace.NDec(.Item("FudosanKazei14A"), False)

        End With

        ' This runs after every column has been written, so derived subtotals and totals are
        ' bounded too, not just entered amounts. The range is ±99,999,999,999,999 (14 digits).
        ds = DatasetLimitCheck(ds, "T_Shz8perFudosanKazei", 99999999999999D, -99999999999999D)

        ' The result is whatever DatasetLimitCheck returned, because ds was reassigned to that
        ' value. Callers should use the return value rather than rely on the DataSet they passed
        ' in.
        Return ds
    End Function

End Class
