' Holds private working structures of decimal amounts and three helper classes that scale a value
' by a rate chosen from six flag columns of a row. It also holds a common class that decides
' whether annualised sales are above 500,000,000 and whether a reduced special case applies.
' Is5OkuOver and Is8Per5OkuOver each read period dates and two sales amounts from row 0 of given
' tables and pass them to Check5OkuOver, which converts the amounts to a twelve-month basis before
' comparing. Option Strict Off is what lets the untyped and Object parameters below be converted
' at run time.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Plain value-type holder of decimal amounts; being a Structure, it is copied on assignment,
    ''' so changing a copy does not change the original.
    ''' </summary>
    Private Structure F5_6ShuCalc
        Dim Kin7 As Decimal
        Dim Kin8 As Decimal
        Dim Kin9 As Decimal
        Dim Kin10 As Decimal
        Dim Kin11 As Decimal
        Dim Kin12 As Decimal
        'Add Start 2020/02/12
        Dim Kin14 As Decimal
        Dim Kin15 As Decimal
        Dim Kin16 As Decimal
        Dim Kin17 As Decimal
        Dim Kin18 As Decimal
        Dim Kin19 As Decimal
        'Add End 2020/02/12
    End Structure

    ''-- F5-8%用  -----------------------------------------------------'
    Private Structure F5_8PerCalc
        Dim Kin7 As Decimal
        Dim Kin8 As Decimal
        Dim Kin9 As Decimal
        Dim Kin10 As Decimal
        Dim Kin11 As Decimal
        'Add Start 2020/02/12
        Dim Kin13 As Decimal
        Dim Kin14 As Decimal
        Dim Kin15 As Decimal
        Dim Kin16 As Decimal
        Dim Kin17 As Decimal
        'End Add 2020/02/12
    End Structure

    ''' <summary>
    ''' Each numbered amount is held in three variants, A, B and C, rather than as a single total.
    ''' </summary>
    Private Structure F52_6ShuCalc
        Dim Kin14A As Decimal
        Dim Kin14B As Decimal
        Dim Kin14C As Decimal

        Dim Kin15A As Decimal
        Dim Kin15B As Decimal
        Dim Kin15C As Decimal

        Dim Kin16A As Decimal
        Dim Kin16B As Decimal
        Dim Kin16C As Decimal

        Dim Kin17A As Decimal
        Dim Kin17B As Decimal
        Dim Kin17C As Decimal

        Dim Kin18A As Decimal
        Dim Kin18B As Decimal
        Dim Kin18C As Decimal

        Dim Kin19A As Decimal
        Dim Kin19B As Decimal
        Dim Kin19C As Decimal
    End Structure

    Private Structure F52_8PerCalc
        Dim Kin13A As Decimal
        Dim Kin13B As Decimal
        Dim Kin13C As Decimal

        Dim Kin14A As Decimal
        Dim Kin14B As Decimal
        Dim Kin14C As Decimal

        Dim Kin15A As Decimal
        Dim Kin15B As Decimal
        Dim Kin15C As Decimal

        Dim Kin16A As Decimal
        Dim Kin16B As Decimal
        Dim Kin16C As Decimal

        Dim Kin17A As Decimal
        Dim Kin17B As Decimal
        Dim Kin17C As Decimal

    End Structure

    ''' <summary>
    ''' Members have explicit values 0 to 2, so a stored integer maps to a member by value, not by
    ''' declaration order.
    ''' </summary>
    Private Enum KeisanHohoKbn
        Zengaku = 0
        Kobetsu = 1
        Ikkatsu = 2
    End Enum

    Partial Friend Class a
        ''' <summary>
        ''' Must be assigned before CalcMinashi is called, since every case reads a column from it.
        ''' </summary>
        Public d As DataRow

        ''' <summary>
        ''' Select Case True takes the first flag that is true, so a lower-numbered JigyoKbn wins
        ''' when several are set. The value is scaled and then rounded down to a whole number. Math
        ''' here is the framework library's Math, since System.Math has no RoundDown. For example,
        ''' 12345 with only JigyoKbn3 set gives 8641.5, which becomes 8641. When no flag is set, the
        ''' result uses the same 0.8 rate as JigyoKbn2.
        ''' </summary>
        Public Function CalcMinashi(ByVal value) As Decimal
            Select Case True
                Case ShzNullReplace.NBool(d("JigyoKbn1")) '90%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.9D, 0)
                Case ShzNullReplace.NBool(d("JigyoKbn2")) '80%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.8D, 0)
                Case ShzNullReplace.NBool(d("JigyoKbn3")) '70%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.7D, 0)
                Case ShzNullReplace.NBool(d("JigyoKbn4")) '60%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.6D, 0)
                Case ShzNullReplace.NBool(d("JigyoKbn5")) '50%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.5D, 0)
                Case ShzNullReplace.NBool(d("JigyoKbn6")) '40%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.4D, 0)
                Case Else
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.8D, 0)
            End Select
        End Function
    End Class

    ''' <summary>
    ''' Same rate selection and rounding as class a, but it reads the public Row field, which must
    ''' be set after construction.
    ''' </summary>
    Friend Class MinashiCalcB
        Public Row As DataRow
        Public Sub New()
        End Sub
        Public Function CalcMinashi(ByVal value) As Decimal
            Select Case True
                Case ShzNullReplace.NBool(Row("JigyoKbn1")) '90%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.9D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn2")) '80%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.8D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn3")) '70%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.7D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn4")) '60%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.6D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn5")) '50%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.5D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn6")) '40%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.4D, 0)
                Case Else
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.8D, 0)
            End Select
        End Function
    End Class

    ''' <summary>
    ''' Identical logic to MinashiCalcB; it keeps its own Row field, which must likewise be set
    ''' before use.
    ''' </summary>
    Friend Class MinashiCalcC
        Public Row As DataRow
        Public Sub New()
        End Sub
        Public Function CalcMinashi(ByVal value) As Decimal
            Select Case True
                Case ShzNullReplace.NBool(Row("JigyoKbn1")) '90%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.9D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn2")) '80%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.8D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn3")) '70%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.7D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn4")) '60%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.6D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn5")) '50%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.5D, 0)
                Case ShzNullReplace.NBool(Row("JigyoKbn6")) '40%
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.4D, 0)
                Case Else
                    Return Math.RoundDown(ShzNullReplace.NDec(value, False) * 0.8D, 0)
            End Select
        End Function
    End Class

End Class

<ClassVersion("11.1.0")> _
Public Class ShzDacCommon

#Region "F48--------------------------------------"

    Public Sub New()
    End Sub

    Public Function Is5OkuOver(ByVal userContext As UserContextData, ByVal shinkokushoData As DataSet, _
                      ByVal fhyo2Data As DataSet) As Boolean

        ' Without the header table there is nothing to check, so the answer is False rather than
        ' an error.
        If Not shinkokushoData.Tables.Contains( _
            "T_ShzShinkokushoIppan") Then

            Return False
        End If

        Dim tempShinkokushoData As New ShzShinkokushoIppanData()
        Dim tempFhyo2Data As ShzFhyo2IppanData

        ' Merging into typed datasets gives typed access to columns such as NFromKazeiKikan; only
        ' row 0 of each table is read afterwards.
        tempShinkokushoData.Merge(shinkokushoData.Tables("T_ShzShinkokushoIppan"))
        tempFhyo2Data = New ShzFhyo2IppanData()
        tempFhyo2Data.Merge(fhyo2Data.Tables("T_ShzFhyo2Ippan"))

        Dim result As Boolean
        ' Finally disposes both temporary datasets even if the check throws; result is declared
        ' outside Try so it can be returned afterwards.
        Try
            result = Check5OkuOver( _
            userContext, _
            tempShinkokushoData.T_ShzShinkokushoIppan(0).ShinkokushoKbn, _
            tempShinkokushoData.T_ShzShinkokushoIppan(0).NFromChukanShinkokuKikan, _
            tempShinkokushoData.T_ShzShinkokushoIppan(0).NToChukanShinkokuKikan, _
            tempShinkokushoData.T_ShzShinkokushoIppan(0).NFromKazeiKikan, _
            tempShinkokushoData.T_ShzShinkokushoIppan(0).NToKazeiKikan, _
            tempFhyo2Data.T_ShzFhyo2Ippan(0).Fhyo2Kingaku1, _
            tempFhyo2Data.T_ShzFhyo2Ippan(0).Fhyo2Kingaku2, _
            0)
        Finally
            tempShinkokushoData.Dispose()
            tempFhyo2Data.Dispose()
        End Try
        Return result
    End Function

#End Region

#Region "F52--------------------------------------"

    Public Function Is8Per5OkuOver(ByVal userContext As UserContextData, ByVal baseData As DataSet, _
                            ByVal shinkokushoIppan8perData As DataSet, ByVal fhyo2Ippan8perData As DataSet, _
                            ByVal fhyo2_2Ippan8perData As DataSet) As Boolean

        If Not shinkokushoIppan8perData.Tables.Contains( _
            "T_Shz8perShinkokushoIppan") Then
            Return False
        End If

        Dim fhyo2Kingaku1 As Decimal
        Dim fhyo2Kingaku2 As Decimal

        ' FuhyoYoshikiKbn "0" takes the amounts from the T_Shz8perFhyo2Ippan table; any other
        ' value takes the D columns of the T_Shz8perFhyo2_2Ippan table.
        If NullReplace.NStr(baseData.Tables("T_ShzBase").Rows(0)("FuhyoYoshikiKbn")) = "0" Then
            With fhyo2Ippan8perData.Tables("T_Shz8perFhyo2Ippan").Rows(0)
                fhyo2Kingaku1 = NullReplace.NDec(.Item("Fhyo2Kingaku1"))
                fhyo2Kingaku2 = NullReplace.NDec(.Item("Fhyo2Kingaku2"))
            End With
        Else
            With fhyo2_2Ippan8perData.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)
                fhyo2Kingaku1 = NullReplace.NDec(.Item("Fhyo2_2Kingaku1D"))
                fhyo2Kingaku2 = NullReplace.NDec(.Item("Fhyo2_2Kingaku2D"))
            End With
        End If

        With shinkokushoIppan8perData.Tables("T_Shz8perShinkokushoIppan").Rows(0)
            ' Dates are passed as raw column objects, so any value that is not a date is handled
            ' by the IsDate tests in Check5OkuOver.
            Return Check5OkuOver( _
            userContext, _
                NullReplace.NStr(.Item("ShinkokushoKbn")), _
                .Item("FromChukanShinkokuKikan"), _
                .Item("ToChukanShinkokuKikan"), _
                .Item("FromKazeiKikan"), _
                .Item("ToKazeiKikan"), _
                fhyo2Kingaku1, _
                fhyo2Kingaku2, _
                0)
        End With

    End Function

    ''' <summary>
    ''' The month count comes from the interim period when shinkokushoKbn is "2" or "4", and
    ''' otherwise from the taxable period. In the "2" or "4" case, invalid interim dates do not fall
    ''' back to the taxable dates; the count then stays 0.
    ''' </summary>
    Public Function Check5OkuOver(ByVal userContext As UserContextData, _
            ByVal shinkokushoKbn As String, _
            ByVal fromChukanShinkokuKikan As Object, _
            ByVal toChukanShinkokuKikan As Object, _
            ByVal fromKazeiKikan As Object, _
            ByVal toKazeiKikan As Object, _
            ByVal kazeiUriage As Decimal, ByVal menzeiUriage As Decimal, ByVal menzeikazeiUriage As Decimal) As Boolean

        ' When the engagement's start date is before the parsed cutoff, nothing below runs and the
        ' function ends without Return, yielding Boolean's default False.
        If userContext.Komonsaki.FromJigyoNendo.Date >= DateTime.Parse("2012/04/01") Then
            Dim tsukisu = 0L
            If shinkokushoKbn = "2" OrElse shinkokushoKbn = "4" Then
                If IsDate(fromChukanShinkokuKikan) AndAlso _
                            IsDate(toChukanShinkokuKikan) Then

                    tsukisu = Jalnorex.Ixvorio.Framework.Library.TsukisuUtil.TsukisuCalcUp( _
                               CDate(fromChukanShinkokuKikan), _
                                      CDate(toChukanShinkokuKikan))
                End If
            ElseIf IsDate(fromKazeiKikan) AndAlso _
                        IsDate(toKazeiKikan) Then

                tsukisu = Jalnorex.Ixvorio.Framework.Library.TsukisuUtil.TsukisuCalcUp( _
                           CDate(fromKazeiKikan), _
                           CDate(toKazeiKikan))
            End If
            ' A count of 0, which means no valid dates, or any count outside 1 to 12 is treated as
            ' a full year. This also keeps the division below from ever using zero.
            If tsukisu < 1 OrElse 12 < tsukisu Then
                tsukisu = 12
            End If

            Dim wUriage As Decimal = kazeiUriage + menzeiUriage + menzeikazeiUriage
            If tsukisu <> 12 Then
                ' Annualises a short period. For example, 300,000,000 over 6 months gives
                ' 300,000,000 × 12 / 6 = 600,000,000, which then exceeds the limit.
                wUriage = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(wUriage * 12 / tsukisu, 0)
            End If

            ' The comparison is strict, so a total of exactly 500,000,000 returns False.
            If wUriage > 500000000 Then
                Return True
            End If

            Return False
        End If

    End Function

    Public Function Check5OkuOver(ByVal userContext As UserContextData, _
            ByVal shinkokushoKbn As String, _
            ByVal fromChukanShinkokuKikan As Object, _
            ByVal toChukanShinkokuKikan As Object, _
            ByVal fromKazeiKikan As Object, _
            ByVal toKazeiKikan As Object, _
            ByVal kazeiUriage As Decimal, ByVal menzeiUriage As Decimal) As Boolean

        ' Convenience overload that supplies 0 for the third sales amount.
        Return Check5OkuOver(userContext, shinkokushoKbn, fromChukanShinkokuKikan, toChukanShinkokuKikan, _
                fromKazeiKikan, toKazeiKikan, kazeiUriage, menzeiUriage, 0)
    End Function

    Public Function CheckKeigenTokurei(ByVal userContext As UserContextData, _
            ByVal kazeiKbn As String, _
            ByVal keigenTokurei5_1Kbn As Boolean, _
            ByVal keigenTokurei5_2Kbn As Boolean, _
            ByVal keigenTokurei5_3Kbn As Boolean, _
            ByVal kazeiUriage As Decimal) As Boolean

        ' For kazeiKbn "2" only the first flag counts. For any other value, any of the three flags
        ' counts. In both cases sales must be strictly above 50,000,000. For example, kazeiKbn "1"
        ' with only the third flag set and 60,000,000 in sales returns True, while kazeiKbn "2"
        ' with the same inputs returns False.
        If kazeiKbn = "2" Then

            If keigenTokurei5_1Kbn And
                    kazeiUriage > 50000000 Then
                Return True
            Else
                Return False
            End If

        ElseIf kazeiKbn <> "2" Then
            ' The ElseIf covers every value not caught above, so one of the two branches always
            ' returns. And/Or evaluate all operands, which is harmless here since they are plain
            ' Booleans.
            If (keigenTokurei5_1Kbn Or keigenTokurei5_2Kbn Or keigenTokurei5_3Kbn) And
                    kazeiUriage > 50000000 Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

#End Region

End Class
