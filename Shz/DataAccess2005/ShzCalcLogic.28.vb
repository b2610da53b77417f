Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005


Partial Public Class ShzCalcLogic


    ''' <summary>
    ''' V272付表2の計算
    ''' </summary>
    Public Function ShzV272Fuhyo2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Without the schedule table, the data set is returned unchanged and no other table is
        ' read.
        If Not ds.Tables.Contains("T_ShzV272Fhyo2Ippan") Then Return ds

        Dim row As DataRow
        Dim rowKomon As DataRow
        Dim rowBase As DataRow

        With ds.Tables("T_ShzV272Fhyo2Ippan")
            ' Each table used here must hold at least one row; only the first row is read or
            ' written.
            row = .Rows(0)
        End With
        With ds.Tables("M_CmmKomonsakiInfo")
            rowKomon = .Rows(0)
        End With
        With ds.Tables("T_ShzBase")
            rowBase = .Rows(0)
        End With
        With row
            If NBool(rowBase.Item("TokuKazeiShiireKbn")) = True Then
                If NBool(.Item("Fhyo2Kingaku11Kbn")) = False Then
                    .Item("Fhyo2Kingaku11") = Math.RoundDown(NDec(.Item("Fhyo2Kingaku10")) * 6.3D / 100, 0)
                End If
            Else
                .Item("Fhyo2Kingaku10") = 0D
                .Item("Fhyo2Kingaku11") = 0D
                .Item("Fhyo2Kingaku11Kbn") = False
            End If

            If NBool(rowKomon.Item("HojinKojinKbn")) = True Then
                If ds.Tables.Contains("T_ShzV272KazeiUriage") AndAlso ds.Tables.Contains("T_ShzV272KazeiShiire") Then
                    Dim rowKazeiUriage As DataRow
                    Dim rowKazeiShiire As DataRow
                    With ds.Tables("T_ShzV272KazeiUriage")
                        rowKazeiUriage = .Rows(0)
                    End With
                    With ds.Tables("T_ShzV272KazeiShiire")
                        rowKazeiShiire = .Rows(0)
                    End With
                    If NBool(.Item("Fhyo2Kingaku1Kbn")) = False Then
                        .Item("Fhyo2Kingaku1") = NDec(rowKazeiUriage.Item("KazeiUriageKingaku17"))
                    End If
                    If NBool(.Item("Fhyo2Kingaku8Kbn")) = False Then
                        .Item("Fhyo2Kingaku8") = NDec(rowKazeiShiire.Item("KazeiShiireKingaku16")) + NDec(rowKazeiShiire.Item("KazeiShiireKaribarai"))
                    End If
                End If
            End If


            .Item("Fhyo2Kingaku4") = NDec(.Item("Fhyo2Kingaku1")) + NDec(.Item("Fhyo2Kingaku2")) + NDec(.Item("Fhyo2Kingaku3"))
            If NDec(.Item("Fhyo2Kingaku4")) < 0 Then
                .Item("Fhyo2Kingaku4") = 0D
            End If
            .Item("Fhyo2Kingaku5") = NDec(.Item("Fhyo2Kingaku4"))
            .Item("Fhyo2Kingaku7") = NDec(.Item("Fhyo2Kingaku5")) + NDec(.Item("Fhyo2Kingaku6"))
            If NDec(.Item("Fhyo2Kingaku7")) < 0 Then
                .Item("Fhyo2Kingaku7") = 0D
            End If
            ' When KazeiUriageRateKbn is set, the stored rate is used as it stands, both for the
            ' 95 test and as the ratio below. It is only truncated and limited at the end.
            If NBool(.Item("KazeiUriageRateKbn")) = False Then
                ' Guards against dividing by zero: the rate becomes 100 when there are taxable
                ' sales and 0 when there are none.
                If NDec(.Item("Fhyo2Kingaku7")) = 0 Then
                    If NDec(.Item("Fhyo2Kingaku4")) = 0 Then
                        .Item("KazeiUriageRate") = 0D
                    Else
                        .Item("KazeiUriageRate") = 100D
                    End If

                Else
                    ' 80,000,000 / 100,000,000 * 100 = 80. The result is then held within 0 to
                    ' 100.
                    .Item("KazeiUriageRate") = NDec(.Item("Fhyo2Kingaku4")) / NDec(.Item("Fhyo2Kingaku7")) * 100

                    If NDec(.Item("KazeiUriageRate")) < 0 Then
                        .Item("KazeiUriageRate") = 0D
                    ElseIf NDec(.Item("KazeiUriageRate")) > 100 Then
                        .Item("KazeiUriageRate") = 100D
                    End If
                End If
            End If

            '課税仕入れに係る消費税額の計算
            If NBool(.Item("Fhyo2Kingaku9Kbn")) = False Then
                ' Takes the tax out of a tax-inclusive amount: 1,080,000 * 6.3 / 108 = 63,000.
                .Item("Fhyo2Kingaku9") = Math.RoundDown(NDec(.Item("Fhyo2Kingaku8")) * 6.3D / 108, 0)
            End If
            .Item("Fhyo2Kingaku14") = NDec(.Item("Fhyo2Kingaku9")) + NDec(.Item("Fhyo2Kingaku11")) + NDec(.Item("Fhyo2Kingaku12")) + NDec(.Item("Fhyo2Kingaku13"))

            Dim Dac As New ShzDacCommon
            Dim isOver5Oku As Boolean = False
            Dim rowShinkokusho As DataRow

            ' Unlike the sales and purchase tables, this table is read without a Contains check,
            ' so it and its first row are required.
            With ds.Tables("T_ShzV272ShinkokushoIppan")
                rowShinkokusho = .Rows(0)
            End With

            isOver5Oku = Dac.Check5OkuOver(userContext, NStr(rowShinkokusho.Item("ShinkokushoKbn")), _
                    rowShinkokusho.Item("FromChukanShinkokuKikan"), rowShinkokusho.Item("ToChukanShinkokuKikan"), _
                    rowShinkokusho.Item("FromKazeiKikan"), rowShinkokusho.Item("ToKazeiKikan"), _
                    NDec(.Item("Fhyo2Kingaku1")), NDec(.Item("Fhyo2Kingaku2")), New Decimal(0))

            Dim shirekojoHoshiki As Integer = 0
            Dim JunzuruWariai As Decimal = NDec(.Item("KazeiUriageRate"))

            ' Full deduction applies only under the 500-million check and at a rate of 95 or more.
            ' Otherwise the advisor's apportionment flag chooses method 1 or 2.
            If isOver5Oku = False AndAlso NDec(.Item("KazeiUriageRate")) >= 95 Then
                '課税売上割合が95%以上の場合
                shirekojoHoshiki = 0
            Else
                If NBool(rowKomon.Item("ShirekojoAnbunKbn")) = True Then
                    shirekojoHoshiki = 1
                    ' A zero substitute ratio means none is set, so the sales rate is kept.
                    If NDec(rowKomon.Item("JunzuruWariai")) <> 0 Then
                        JunzuruWariai = NDec(rowKomon.Item("JunzuruWariai"))
                    End If
                Else
                    shirekojoHoshiki = 2
                End If
            End If

            .Item("Fhyo2Kingaku15") = 0D
            .Item("Fhyo2Kingaku18") = 0D
            .Item("Fhyo2Kingaku19") = 0D
            'shirekojoHoshiki が 1 以外の場合、Fhyo2Kingaku16・17 は0にする
            If shirekojoHoshiki <> 1 Then
                .Item("Fhyo2Kingaku16") = 0D
                .Item("Fhyo2Kingaku17") = 0D
            End If

            If shirekojoHoshiki = 0 Then
                .Item("Fhyo2Kingaku15") = NDec(.Item("Fhyo2Kingaku14"))
            ElseIf shirekojoHoshiki = 1 Then
                .Item("Fhyo2Kingaku18") = Math.RoundDown(NDec(.Item("Fhyo2Kingaku16")) + NDec(.Item("Fhyo2Kingaku17")) * JunzuruWariai / 100, 0)
            Else
                ' For example, 14 = 10,000 at a rate of 33.3333 gives 3,333.333, which is
                ' truncated to 3,333.
                .Item("Fhyo2Kingaku19") = Math.RoundDown(NDec(.Item("Fhyo2Kingaku14")) * JunzuruWariai / 100, 0)
            End If

            ' This local holds the chosen method's deduction for the 22/23 split. It is never
            ' written to the row.
            Dim Fhyo2Kingaku24 As Decimal = 0
            If shirekojoHoshiki = 0 Then
                Fhyo2Kingaku24 = NDec(.Item("Fhyo2Kingaku15"))
            ElseIf shirekojoHoshiki = 1 Then
                Fhyo2Kingaku24 = NDec(.Item("Fhyo2Kingaku18"))
            Else
                Fhyo2Kingaku24 = NDec(.Item("Fhyo2Kingaku19"))
            End If

            If NBool(.Item("Fhyo2Kingaku23Kbn")) = False Then
                .Item("Fhyo2Kingaku23") = 0D
            End If

            If NBool(.Item("Fhyo2Kingaku22Kbn")) = False Then
                .Item("Fhyo2Kingaku22") = Fhyo2Kingaku24 + NDec(.Item("Fhyo2Kingaku20")) + NDec(.Item("Fhyo2Kingaku21"))
                If NBool(.Item("Fhyo2Kingaku23Kbn")) = False Then
                    ' A negative total moves across as a positive figure: -5,000 leaves 22 = 0 and
                    ' 23 = 5,000.
                    If NDec(.Item("Fhyo2Kingaku22")) < 0 Then
                        .Item("Fhyo2Kingaku23") = NDec(.Item("Fhyo2Kingaku22")) * -1
                        .Item("Fhyo2Kingaku22") = 0D

                    End If
                Else
                    .Item("Fhyo2Kingaku22") = 0D
                End If
            End If

            ' The rate is cut to two places only after the deduction has used the full value, so
            ' 33.3333 becomes 33.33.
            .Item("KazeiUriageRate") = Math.RoundDown(NDec(.Item("KazeiUriageRate")), 2)
        End With

        ' The whole schedule table is passed with bounds of plus and minus 99,999,999,999,999. The
        ' rate is then checked again with its own narrower bounds, so that step has to come after
        ' this one.
        ds = DatasetLimitCheck(ds, "T_ShzV272Fhyo2Ippan", 99999999999999D, -99999999999999D)

        With ds.Tables("T_ShzV272Fhyo2Ippan").Rows(0)
            .Item("KazeiUriageRate") = LimitCheck(.Item("KazeiUriageRate"), 999.99D, -999.99D)
        End With

        ' The data set returned is the one given back by DatasetLimitCheck, not necessarily the
        ' instance passed in.
        Return ds

    End Function

End Class
