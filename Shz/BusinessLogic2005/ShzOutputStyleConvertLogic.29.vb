Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.DataAccessBase
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzVR051YoshikiSelectResultDataTableAdapters
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzOutputStyleConvertDo
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzVR051YoshikiSelectResultData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzEnums
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzConst
Imports Jalnorex.Ixvorio.Framework.Data.DataBase
Imports Jalnorex.Ixvorio.Framework.Library.Utility.StringUtility
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ' ============================================================
    ' 付表2-2（一般分）　マッピング
    ' ============================================================

#Region " 付表2-2（一般分）     "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 付表2（一般分）のデータを付表2-2（一般分）へセット
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub Set10PerFhyo2_2IppanDataFromV272Fhyo2Ippan()
        With dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)
            ' The two IDs are copied so that the 10Per row carries the same keys as the source row
            ' it was built from.
            .NJimushoID = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NJimushoID
            .NNaibuID = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NNaibuID
            .SetFhyo2_2Kingaku1ANull()
            .Fhyo2_2Kingaku1AKbn = False
            .SetFhyo2_2Kingaku1BNull()
            .Fhyo2_2Kingaku1BKbn = False
            .NFhyo2_2Kingaku1C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku1
            .NFhyo2_2Kingaku1CKbn = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku1Kbn
            .SetFhyo2_2Kingaku1XNull()
            .NFhyo2_2Kingaku4X = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku4
            .NFhyo2_2Kingaku7X = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku7
            ' The rate and its Kbn have no line number, so they copy across under the same names
            ' with no shift.
            .NKazeiUriageRate = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NKazeiUriageRate
            .NKazeiUriageRateKbn = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NKazeiUriageRateKbn
            .SetFhyo2_2Kingaku9ANull()
            .Fhyo2_2Kingaku9AKbn = False
            .SetFhyo2_2Kingaku9BNull()
            .Fhyo2_2Kingaku9BKbn = False
            .NFhyo2_2Kingaku9C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku8
            .NFhyo2_2Kingaku9CKbn = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku8Kbn
            .SetFhyo2_2Kingaku9XNull()
            .SetFhyo2_2Kingaku10ANull()
            .Fhyo2_2Kingaku10AKbn = False
            .SetFhyo2_2Kingaku10BNull()
            .Fhyo2_2Kingaku10BKbn = False
            .NFhyo2_2Kingaku10C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku9
            .NFhyo2_2Kingaku10CKbn = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku9Kbn
            .SetFhyo2_2Kingaku10XNull()
            .NFhyo2_2Kingaku11C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku10
            .SetFhyo2_2Kingaku11XNull()
            .NFhyo2_2Kingaku12C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku11
            .NFhyo2_2Kingaku12CKbn = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku11Kbn
            .SetFhyo2_2Kingaku12XNull()
            .NFhyo2_2Kingaku13C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku12
            .SetFhyo2_2Kingaku13XNull()
            .SetFhyo2_2Kingaku14ANull()
            .SetFhyo2_2Kingaku14BNull()
            .NFhyo2_2Kingaku14C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku13
            .SetFhyo2_2Kingaku14XNull()
            .SetFhyo2_2Kingaku15ANull()
            .SetFhyo2_2Kingaku15BNull()
            .NFhyo2_2Kingaku15C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku14
            .SetFhyo2_2Kingaku15XNull()
            .SetFhyo2_2Kingaku16ANull()
            .SetFhyo2_2Kingaku16BNull()
            .NFhyo2_2Kingaku16C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku15
            .SetFhyo2_2Kingaku16XNull()
            .SetFhyo2_2Kingaku17ANull()
            .SetFhyo2_2Kingaku17BNull()
            .NFhyo2_2Kingaku17C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku16
            .SetFhyo2_2Kingaku17XNull()
            .SetFhyo2_2Kingaku18ANull()
            .SetFhyo2_2Kingaku18BNull()
            .NFhyo2_2Kingaku18C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku17
            .SetFhyo2_2Kingaku18XNull()
            .SetFhyo2_2Kingaku19ANull()
            .SetFhyo2_2Kingaku19BNull()
            .NFhyo2_2Kingaku19C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku18
            .SetFhyo2_2Kingaku19XNull()
            .SetFhyo2_2Kingaku20ANull()
            .SetFhyo2_2Kingaku20BNull()
            .NFhyo2_2Kingaku20C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku19
            .SetFhyo2_2Kingaku20XNull()
            .SetFhyo2_2Kingaku21ANull()
            .SetFhyo2_2Kingaku21BNull()
            .NFhyo2_2Kingaku21C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku20
            .SetFhyo2_2Kingaku21XNull()
            .SetFhyo2_2Kingaku22ANull()
            .SetFhyo2_2Kingaku22BNull()
            .NFhyo2_2Kingaku22C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku21
            .SetFhyo2_2Kingaku22XNull()
            .SetFhyo2_2Kingaku23ANull()
            .Fhyo2_2Kingaku23AKbn = False
            .SetFhyo2_2Kingaku23BNull()
            .Fhyo2_2Kingaku23BKbn = False
            .NFhyo2_2Kingaku23C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku22
            .NFhyo2_2Kingaku23CKbn = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku22Kbn
            .SetFhyo2_2Kingaku23XNull()
            .SetFhyo2_2Kingaku24ANull()
            .Fhyo2_2Kingaku24AKbn = False
            .SetFhyo2_2Kingaku24BNull()
            .Fhyo2_2Kingaku24BKbn = False
            .NFhyo2_2Kingaku24C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku23
            .NFhyo2_2Kingaku24CKbn = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku23Kbn
            .SetFhyo2_2Kingaku24XNull()
            .SetFhyo2_2Kingaku25ANull()
            .SetFhyo2_2Kingaku25BNull()
            .NFhyo2_2Kingaku25C = dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).NFhyo2Kingaku24
            .SetFhyo2_2Kingaku25XNull()

        End With
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 付表2-2（一般分）のデータを付表2（一般分）へセット
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub SetV272Fhyo2IppanDataFrom10PerFhyo2_2Ippan()
        With dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)

            ' Inside this inner With the leading dot binds to the V272 row, so every value read
            ' from the 10Per row is written as a full path. The IDs and rate are read through
            ' accessors without the N prefix, while the first method writes the N-prefixed ones.
            With dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0)
                .NJimushoID = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).JimushoID
                .NNaibuID = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NaibuID
                .NFhyo2Kingaku1 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku1C
                .NFhyo2Kingaku1Kbn = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku1CKbn
                .SetFhyo2Kingaku2Null()
                .SetFhyo2Kingaku3Null()
                .NFhyo2Kingaku4 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku4X
                .SetFhyo2Kingaku5Null()
                .SetFhyo2Kingaku6Null()
                .NFhyo2Kingaku7 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku7X
                .NKazeiUriageRate = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).KazeiUriageRate
                .NKazeiUriageRateKbn = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).KazeiUriageRateKbn
                .NFhyo2Kingaku8 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku9C
                .NFhyo2Kingaku8Kbn = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku9CKbn
                .NFhyo2Kingaku9 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku10C
                .NFhyo2Kingaku9Kbn = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku10CKbn
                .NFhyo2Kingaku10 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku11C
                .NFhyo2Kingaku11 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku12C
                .NFhyo2Kingaku11Kbn = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku12CKbn
                .NFhyo2Kingaku12 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku13C
                .NFhyo2Kingaku13 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku14C
                .NFhyo2Kingaku14 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku15C
                .NFhyo2Kingaku15 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku16C
                .NFhyo2Kingaku16 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku17C
                .NFhyo2Kingaku17 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku18C
                .NFhyo2Kingaku18 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku19C
                .NFhyo2Kingaku19 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku20C
                .NFhyo2Kingaku20 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku21C
                .NFhyo2Kingaku21 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku22C
                .NFhyo2Kingaku22 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku23C
                .NFhyo2Kingaku22Kbn = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku23CKbn
                .NFhyo2Kingaku23 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku24C
                .NFhyo2Kingaku23Kbn = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku24CKbn
                .NFhyo2Kingaku24 = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).NFhyo2_2Kingaku25C

            End With
        End With
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 付表2-2（一般分）の旧データを付表2-2（一般分）へセット
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub Set10PerFhyo2_2IppanDataFromV272Fhyo2_2Ippan()
        ' Fills the 10Per row from the V272 Fhyo2_2Ippan row, which already stores each line in A,
        ' B, C and D columns. Unlike the first method, this one carries over the A and B amounts
        ' and their Kbn flags instead of clearing them, and each D column supplies the matching X
        ' column. Row 0 must exist in both tables.
        With dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)

            .NJimushoID = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NJimushoID
            .NNaibuID = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NNaibuID
            .NFhyo2_2Kingaku1A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku1A
            .NFhyo2_2Kingaku1AKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku1AKbn
            .NFhyo2_2Kingaku1B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku1B
            .NFhyo2_2Kingaku1BKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku1BKbn
            .NFhyo2_2Kingaku1C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku1C
            .NFhyo2_2Kingaku1CKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku1CKbn
            .NFhyo2_2Kingaku1X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku1D
            .NFhyo2_2Kingaku4X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku4D
            .NFhyo2_2Kingaku7X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku7D
            .NKazeiUriageRate = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NKazeiUriageRate
            .NKazeiUriageRateKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NKazeiUriageRateKbn
            .NFhyo2_2Kingaku9A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku8A
            .NFhyo2_2Kingaku9AKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku8AKbn
            .NFhyo2_2Kingaku9B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku8B
            .NFhyo2_2Kingaku9BKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku8BKbn
            .NFhyo2_2Kingaku9C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku8C
            .NFhyo2_2Kingaku9CKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku8CKbn
            .NFhyo2_2Kingaku9X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku8D
            .NFhyo2_2Kingaku10A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku9A
            .NFhyo2_2Kingaku10AKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku9AKbn
            .NFhyo2_2Kingaku10B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku9B
            .NFhyo2_2Kingaku10BKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku9BKbn
            .NFhyo2_2Kingaku10C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku9C
            .NFhyo2_2Kingaku10CKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku9CKbn
            .NFhyo2_2Kingaku10X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku9D
            .NFhyo2_2Kingaku11C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku10C
            .NFhyo2_2Kingaku11X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku10D
            .NFhyo2_2Kingaku12C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku11C
            .NFhyo2_2Kingaku12CKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku11CKbn
            .NFhyo2_2Kingaku12X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku11D
            .NFhyo2_2Kingaku13C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku12C
            .NFhyo2_2Kingaku13X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku12D
            .NFhyo2_2Kingaku14A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku13A
            .NFhyo2_2Kingaku14B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku13B
            .NFhyo2_2Kingaku14C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku13C
            .NFhyo2_2Kingaku14X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku13D
            .NFhyo2_2Kingaku15A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku14A
            .NFhyo2_2Kingaku15B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku14B
            .NFhyo2_2Kingaku15C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku14C
            .NFhyo2_2Kingaku15X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku14D
            .NFhyo2_2Kingaku16A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku15A
            .NFhyo2_2Kingaku16B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku15B
            .NFhyo2_2Kingaku16C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku15C
            .NFhyo2_2Kingaku16X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku15D
            .NFhyo2_2Kingaku17A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku16A
            .NFhyo2_2Kingaku17B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku16B
            .NFhyo2_2Kingaku17C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku16C
            .NFhyo2_2Kingaku17X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku16D
            .NFhyo2_2Kingaku18A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku17A
            .NFhyo2_2Kingaku18B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku17B
            .NFhyo2_2Kingaku18C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku17C
            .NFhyo2_2Kingaku18X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku17D
            .NFhyo2_2Kingaku19A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku18A
            .NFhyo2_2Kingaku19B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku18B
            .NFhyo2_2Kingaku19C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku18C
            .NFhyo2_2Kingaku19X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku18D
            .NFhyo2_2Kingaku20A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku19A
            .NFhyo2_2Kingaku20B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku19B
            .NFhyo2_2Kingaku20C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku19C
            .NFhyo2_2Kingaku20X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku19D
            .NFhyo2_2Kingaku21A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku20A
            .NFhyo2_2Kingaku21B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku20B
            .NFhyo2_2Kingaku21C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku20C
            .NFhyo2_2Kingaku21X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku20D
            .NFhyo2_2Kingaku22A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku21A
            .NFhyo2_2Kingaku22B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku21B
            .NFhyo2_2Kingaku22C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku21C
            .NFhyo2_2Kingaku22X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku21D
            .NFhyo2_2Kingaku23A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku22A
            .NFhyo2_2Kingaku23AKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku22AKbn
            .NFhyo2_2Kingaku23B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku22B
            .NFhyo2_2Kingaku23BKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku22BKbn
            .NFhyo2_2Kingaku23C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku22C
            .NFhyo2_2Kingaku23CKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku22CKbn
            .NFhyo2_2Kingaku23X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku22D
            .NFhyo2_2Kingaku24A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku23A
            .NFhyo2_2Kingaku24AKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku23AKbn
            .NFhyo2_2Kingaku24B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku23B
            .NFhyo2_2Kingaku24BKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku23BKbn
            .NFhyo2_2Kingaku24C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku23C
            .NFhyo2_2Kingaku24CKbn = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku23CKbn
            .NFhyo2_2Kingaku24X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku23D
            .NFhyo2_2Kingaku25A = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku24A
            .NFhyo2_2Kingaku25B = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku24B
            .NFhyo2_2Kingaku25C = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku24C
            .NFhyo2_2Kingaku25X = dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).NFhyo2_2Kingaku24D

        End With
    End Sub

#End Region

End Class
