Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace

Partial Public Class ShzCalcLogic

    ''' <summary>付表2-1・付表2-2の計算</summary>
    ''' <exceptions cref="System.Exception">例外</exceptions>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>DataSet</returns>
    Public Function ShzVR051Fuhyo21_22(ByVal userContext As UserContextData, ByVal ds As DataSet
                                       ) As DataSet

        ' Both form tables are required. If either is missing, the input DataSet is returned
        ' untouched and nothing is computed.
        If (ds.Tables.Contains("T_ShzVR051Fhyo2_1Ippan") = False OrElse
            ds.Tables.Contains("T_ShzVR051Fhyo2_2Ippan") = False) Then
            Return ds
        End If

        '------------------------------------------------------------------------
        ' データの取得
        '------------------------------------------------------------------------
        Dim r21 As DataRow = ds.Tables("T_ShzVR051Fhyo2_1Ippan").Rows(0)
        ' Only row 0 of each table is used. M_CmmKomonsakiInfo and T_ShzBase are not tested with
        ' Contains, so the caller must supply both with at least one row, or the lookups here
        ' fail.
        Dim r22 As DataRow = ds.Tables("T_ShzVR051Fhyo2_2Ippan").Rows(0)
        Dim rKomonsaki As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim rShzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)

        ' These four rows are assigned only inside the prefill branch below and are read only
        ' there.
        Dim rVR060KazeiUriage As DataRow
        Dim rVR060KazeiShiire As DataRow
        Dim rShz10PerT05x01x As DataRow
        Dim rShz10PerT05x02x As DataRow

        '------------------------------------------------------------------------
        ' 流し込み項目設定
        '------------------------------------------------------------------------
        If (NBool(rKomonsaki.Item("HojinKojinKbn")) = True AndAlso
            ds.Tables.Contains("T_ShzVR060KazeiUriage") = True AndAlso
            ds.Tables.Contains("T_ShzVR060KazeiShiire") = True) Then

            ' The prefill runs when HojinKojinKbn is true and both VR060 tables exist. The two
            ' T_Shz10PerT05x tables are read without a Contains check, so they must also be
            ' present whenever this branch runs.
            rVR060KazeiUriage = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)
            rVR060KazeiShiire = ds.Tables("T_ShzVR060KazeiShiire").Rows(0)
            rShz10PerT05x01x = ds.Tables("T_Shz10PerT05x01x").Rows(0)
            rShz10PerT05x02x = ds.Tables("T_Shz10PerT05x02x").Rows(0)

            ' When 1DKbn is false, 1D comes from T_Shz10PerT05x01x if KeigenTokurei5_1Kbn is set,
            ' else from T_Shz10PerT05x02x if KeigenTokurei5_2Kbn is set, else from the VR060 sales
            ' row. If both special flags are true, the 5_1 source wins.
            If NBool(r21.Item("Fhyo2_1Kingaku1DKbn")) = False Then
                If (NBool(rShzBase.Item("KeigenTokurei5_1Kbn")) = True) Then
                    r21.Item("Fhyo2_1Kingaku1D") = NDec(rShz10PerT05x01x.Item("Kingaku10"), False)
                ElseIf (NBool(rShzBase.Item("KeigenTokurei5_2Kbn")) = True) Then
                    r21.Item("Fhyo2_1Kingaku1D") = NDec(rShz10PerT05x02x.Item("Kingaku12"), False)
                Else
                    r21.Item("Fhyo2_1Kingaku1D") = NDec(rVR060KazeiUriage.Item("KazeiUriageKingaku11"), False)
                End If
            End If

            ' 1E makes the same three-way choice as 1D, reading Kingaku11, Kingaku13 or
            ' KazeiUriageKingaku12 respectively.
            If NBool(r21.Item("Fhyo2_1Kingaku1EKbn")) = False Then
                If (NBool(rShzBase.Item("KeigenTokurei5_1Kbn")) = True) Then
                    r21.Item("Fhyo2_1Kingaku1E") = NDec(rShz10PerT05x01x.Item("Kingaku11"), False)
                ElseIf (NBool(rShzBase.Item("KeigenTokurei5_2Kbn")) = True) Then
                    r21.Item("Fhyo2_1Kingaku1E") = NDec(rShz10PerT05x02x.Item("Kingaku13"), False)
                Else
                    r21.Item("Fhyo2_1Kingaku1E") = NDec(rVR060KazeiUriage.Item("KazeiUriageKingaku12"), False)
                End If
            End If

            If NBool(r21.Item("Fhyo2_1Kingaku9DKbn")) = False Then
                r21.Item("Fhyo2_1Kingaku9D") = NDec(rVR060KazeiShiire.Item("KazeiShiireZeikomi11"), False)
            End If

            If NBool(r21.Item("Fhyo2_1Kingaku9EKbn")) = False Then
                r21.Item("Fhyo2_1Kingaku9E") = NDec(rVR060KazeiShiire.Item("KazeiShiireZeikomi12"), False)
            End If

            If NBool(r21.Item("Fhyo2_1Kingaku11DKbn")) = False Then
                r21.Item("Fhyo2_1Kingaku11D") = NDec(rVR060KazeiShiire.Item("KazeiShiireZeikomi13"), False)
            End If

            If NBool(r21.Item("Fhyo2_1Kingaku11EKbn")) = False Then
                r21.Item("Fhyo2_1Kingaku11E") = NDec(rVR060KazeiShiire.Item("KazeiShiireZeikomi14"), False)
            End If

        End If

        ' (X) (A)+(B)+(C)
        r22.Item("Fhyo2_2Kingaku1X") =
            NDec(r22.Item("Fhyo2_2Kingaku1A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku1B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku1C"), False)

        ' r22 holds the A/B/C breakdown, while r21 shows only their sum in X. The r22 X therefore
        ' has to be computed first and then copied, and 1F below reads this copy.
        r21.Item("Fhyo2_1Kingaku1X") =
            NDec(r22.Item("Fhyo2_2Kingaku1X"), False)

        ' (F) (X)+(D)+(E)
        r21.Item("Fhyo2_1Kingaku1F") =
            NDec(r21.Item("Fhyo2_1Kingaku1X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku1D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku1E"), False)

        ' 4F is 1F + 2F + 3F, floored at zero by the check below. For example, 1F=100, 2F=-50 and
        ' 3F=-80 give -30, which is stored as 0.
        r21.Item("Fhyo2_1Kingaku4F") =
            NDec(r21.Item("Fhyo2_1Kingaku1F"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku2F"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku3F"), False)
        If (NDec(r21.Item("Fhyo2_1Kingaku4F"), False) < 0) Then
            r21.Item("Fhyo2_1Kingaku4F") = 0D
        End If

        ' Here the copy runs the other way: r22's 4X mirrors the clamped r21 4F, and columns 4A to
        ' 4C are never summed.
        r22.Item("Fhyo2_2Kingaku4X") =
            NDec(r21.Item("Fhyo2_1Kingaku4F"), False)

        ' This takes the clamped 4F, so a negative total of 1F to 3F does not lower 5F or 7F.
        r21.Item("Fhyo2_1Kingaku5F") =
            NDec(r21.Item("Fhyo2_1Kingaku4F"), False)
        ' 7F is 5F + 6F and is also floored at zero. r22's 7X then copies the clamped value.
        r21.Item("Fhyo2_1Kingaku7F") =
            NDec(r21.Item("Fhyo2_1Kingaku5F"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku6F"), False)
        If (NDec(r21.Item("Fhyo2_1Kingaku7F"), False) < 0) Then
            r21.Item("Fhyo2_1Kingaku7F") = 0D
        End If

        r22.Item("Fhyo2_2Kingaku7X") =
            NDec(r21.Item("Fhyo2_1Kingaku7F"), False)


        If NBool(r21.Item("KazeiUriageRateKbn")) = False Then

            ' 課税売上割合
            If (NDec(r21.Item("Fhyo2_1Kingaku7F"), False) = 0) Then
                ' This guards the zero denominator. With 7F=0 the rate is 0 if 4F is also 0, and
                ' 100 otherwise. Both values are non-negative because of the clamps above.
                If (NDec(r21.Item("Fhyo2_1Kingaku4F"), False) = 0) Then
                    r21.Item("KazeiUriageRate") = 0D
                Else
                    r21.Item("KazeiUriageRate") = 100D
                End If
            Else
                ' For example, 4F=950000 and 7F=1000000 give 95. The quotient passes through
                ' RoundFrom0To100 before it is stored, and it is truncated to two decimals near
                ' the end of the method.
                r21.Item("KazeiUriageRate") =
                NDec(r21.Item("Fhyo2_1Kingaku4F"), False) /
                NDec(r21.Item("Fhyo2_1Kingaku7F"), False) * 100
                r21.Item("KazeiUriageRate") =
                    RoundFrom0To100(NDec(r21.Item("KazeiUriageRate"), False))

            End If

        End If


        r22.Item("Fhyo2_2Kingaku9X") =
            NDec(r22.Item("Fhyo2_2Kingaku9A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku9B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku9C"), False)

        r21.Item("Fhyo2_1Kingaku9X") =
            NDec(r22.Item("Fhyo2_2Kingaku9X"), False)

        ' 9F includes 9D and 9E, which the prefill may have just written, so this sum must come
        ' after the prefill.
        r21.Item("Fhyo2_1Kingaku9F") =
            NDec(r21.Item("Fhyo2_1Kingaku9X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku9D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku9E"), False)

        If NBool(r22.Item("Fhyo2_2Kingaku10AKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku10A") =
                RoundDown(NDec(r22.Item("Fhyo2_2Kingaku9A"), False) * 3 / 103, 0)
        End If

        If NBool(r22.Item("Fhyo2_2Kingaku10BKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku10B") =
                RoundDown(NDec(r22.Item("Fhyo2_2Kingaku9B"), False) * 4 / 105, 0)
        End If

        If NBool(r22.Item("Fhyo2_2Kingaku10CKbn")) = False Then
            ' For example, 9C=108000 gives 108000 × 6.3 / 108 = 6300.
            r22.Item("Fhyo2_2Kingaku10C") =
                RoundDown(NDec(r22.Item("Fhyo2_2Kingaku9C"), False) * 6.3D / 108, 0)
        End If

        ' 10X sums columns A to C whether they were computed above or kept because their flag was
        ' set.
        r22.Item("Fhyo2_2Kingaku10X") =
            NDec(r22.Item("Fhyo2_2Kingaku10A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku10B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku10C"), False)
        r21.Item("Fhyo2_1Kingaku10X") =
            NDec(r22.Item("Fhyo2_2Kingaku10X"), False)

        If NBool(r21.Item("Fhyo2_1Kingaku10DKbn")) = False Then
            ' D and E use their own fractions. For example, 9D=108000 gives 6240, and 9E=110000
            ' gives 7800 at the next step.
            r21.Item("Fhyo2_1Kingaku10D") =
                RoundDown(NDec(r21.Item("Fhyo2_1Kingaku9D"), False) * 6.24D / 108, 0)
        End If

        If NBool(r21.Item("Fhyo2_1Kingaku10EKbn")) = False Then
            r21.Item("Fhyo2_1Kingaku10E") =
                RoundDown(NDec(r21.Item("Fhyo2_1Kingaku9E"), False) * 7.8D / 110, 0)
        End If


        ' 10F adds the copied X to the derived D and E.
        r21.Item("Fhyo2_1Kingaku10F") =
            NDec(r21.Item("Fhyo2_1Kingaku10X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku10D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku10E"), False)

        r22.Item("Fhyo2_2Kingaku11X") =
            NDec(r22.Item("Fhyo2_2Kingaku11A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku11B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku11C"), False)

        r21.Item("Fhyo2_1Kingaku11X") =
            NDec(r22.Item("Fhyo2_2Kingaku11X"), False)

        r21.Item("Fhyo2_1Kingaku11F") =
            NDec(r21.Item("Fhyo2_1Kingaku11X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku11D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku11E"), False)


        If NBool(r22.Item("Fhyo2_2Kingaku12AKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku12A") =
                RoundDown(RoundDown(NDec(r22.Item("Fhyo2_2Kingaku11A"), False) * 3 / 103, 0) * 0.8D, 0)
        End If

        If NBool(r22.Item("Fhyo2_2Kingaku12BKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku12B") =
                RoundDown(RoundDown(NDec(r22.Item("Fhyo2_2Kingaku11B"), False) * 4 / 105, 0) * 0.8D, 0)
        End If

        If NBool(r22.Item("Fhyo2_2Kingaku12CKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku12C") =
                RoundDown(RoundDown(NDec(r22.Item("Fhyo2_2Kingaku11C"), False) * 6.3D / 108, 0) * 0.8D, 0)
        End If

        r22.Item("Fhyo2_2Kingaku12X") =
            NDec(r22.Item("Fhyo2_2Kingaku12A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku12B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku12C"), False)

        r21.Item("Fhyo2_1Kingaku12X") =
            NDec(r22.Item("Fhyo2_2Kingaku12X"), False)

        ' D and E follow the same two-step truncation with their own fractions applied to 11D and
        ' 11E.
        If NBool(r21.Item("Fhyo2_1Kingaku12DKbn")) = False Then
            r21.Item("Fhyo2_1Kingaku12D") =
                RoundDown(RoundDown(NDec(r21.Item("Fhyo2_1Kingaku11D"), False) * 6.24D / 108, 0) * 0.8D, 0)
        End If

        If NBool(r21.Item("Fhyo2_1Kingaku12EKbn")) = False Then
            r21.Item("Fhyo2_1Kingaku12E") =
                RoundDown(RoundDown(NDec(r21.Item("Fhyo2_1Kingaku11E"), False) * 7.8D / 110, 0) * 0.8D, 0)
        End If

        ' 12F follows the usual X + D + E pattern.
        r21.Item("Fhyo2_1Kingaku12F") =
            NDec(r21.Item("Fhyo2_1Kingaku12X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku12D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku12E"), False)


        r22.Item("Fhyo2_2Kingaku13X") =
            NDec(r22.Item("Fhyo2_2Kingaku13C"), False)
        r21.Item("Fhyo2_1Kingaku13X") =
            NDec(r22.Item("Fhyo2_2Kingaku13X"), False)
        ' (F) (X)+(E)
        r21.Item("Fhyo2_1Kingaku13F") =
            NDec(r21.Item("Fhyo2_1Kingaku13X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku13E"), False)


        If NBool(r22.Item("Fhyo2_2Kingaku14CKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku14C") =
                RoundDown(NDec(r22.Item("Fhyo2_2Kingaku13C"), False) *
                          6.3D / 100, 0)
        End If
        r22.Item("Fhyo2_2Kingaku14X") =
            NDec(r22.Item("Fhyo2_2Kingaku14C"), False)
        r21.Item("Fhyo2_1Kingaku14X") =
            NDec(r22.Item("Fhyo2_2Kingaku14X"), False)
        ' For example, 13E=100000 gives 7800. 14F then adds X and E only.
        If NBool(r21.Item("Fhyo2_1Kingaku14EKbn")) = False Then
            r21.Item("Fhyo2_1Kingaku14E") =
                RoundDown(NDec(r21.Item("Fhyo2_1Kingaku13E"), False) * 7.8D / 100, 0)
        End If
        ' (F) (X) + (E)
        r21.Item("Fhyo2_1Kingaku14F") =
            NDec(r21.Item("Fhyo2_1Kingaku14X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku14E"), False)

        r22.Item("Fhyo2_2Kingaku15X") =
            NDec(r22.Item("Fhyo2_2Kingaku15C"), False)
        r21.Item("Fhyo2_1Kingaku15X") =
            NDec(r22.Item("Fhyo2_2Kingaku15X"), False)
        r21.Item("Fhyo2_1Kingaku15F") =
            NDec(r21.Item("Fhyo2_1Kingaku15X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku15D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku15E"), False)

        r22.Item("Fhyo2_2Kingaku16X") =
            NDec(r22.Item("Fhyo2_2Kingaku16A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku16B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku16C"), False)
        r21.Item("Fhyo2_1Kingaku16X") =
            NDec(r22.Item("Fhyo2_2Kingaku16X"), False)
        r21.Item("Fhyo2_1Kingaku16F") =
            NDec(r21.Item("Fhyo2_1Kingaku16X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku16D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku16E"), False)

        r22.Item("Fhyo2_2Kingaku17A") =
            NDec(r22.Item("Fhyo2_2Kingaku10A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku12A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku16A"), False)
        r22.Item("Fhyo2_2Kingaku17B") =
            NDec(r22.Item("Fhyo2_2Kingaku10B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku12B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku16B"), False)
        r22.Item("Fhyo2_2Kingaku17C") =
            NDec(r22.Item("Fhyo2_2Kingaku10C"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku12C"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku14C"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku15C"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku16C"), False)

        ' (X) (A)+(B)+(C)
        r22.Item("Fhyo2_2Kingaku17X") =
            NDec(r22.Item("Fhyo2_2Kingaku17A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku17B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku17C"), False)
        r21.Item("Fhyo2_1Kingaku17X") =
            NDec(r22.Item("Fhyo2_2Kingaku17X"), False)

        r21.Item("Fhyo2_1Kingaku17D") =
            NDec(r21.Item("Fhyo2_1Kingaku10D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku12D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku15D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku16D"), False)
        r21.Item("Fhyo2_1Kingaku17E") =
            NDec(r21.Item("Fhyo2_1Kingaku10E"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku12E"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku14E"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku15E"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku16E"), False)

        ' (F) (X)+(D)+(E)
        r21.Item("Fhyo2_1Kingaku17F") =
            NDec(r21.Item("Fhyo2_1Kingaku17X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku17D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku17E"), False)

        ' The header row comes from T_ShzVR051ShinkokushoIppan, which is not checked with
        ' Contains, so it must exist with a row.
        Dim r51 As DataRow

        ' [確定申告書の様式に用いる連番 2000]
        '  消費税及び地方消費税の確定申告書（一般用）
        r51 = ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)

        ' 課税売上高(税抜き)が5億円を超える場合
        Dim oAccess As New ShzDacCommon
        ' The call receives the form kind, the interim and tax period bounds, and the 1F, 2F and
        ' MenzeiUriage amounts. Its Boolean result is used only to choose shirekojyoKbn.
        Dim isOkuOver As Boolean = oAccess.Check5OkuOver(userContext,
                                                         NStr(r51.Item("ShinkokushoKbn"), False),
                                                         r51.Item("FromChukanShinkokuKikan"),
                                                         r51.Item("ToChukanShinkokuKikan"),
                                                         r51.Item("FromKazeiKikan"),
                                                         r51.Item("ToKazeiKikan"),
                                                         NDec(r21.Item("Fhyo2_1Kingaku1F"), False),
                                                         NDec(r21.Item("Fhyo2_1Kingaku2F"), False),
                                                         NDec(r21.Item("Fhyo2_1MenzeiUriage"), False))

        ' 課税売上割合
        Dim rate As Decimal = NDec(r21.Item("KazeiUriageRate"), False)


        ' shirekojyoKbn always ends up as "0", "1" or "2". For example, rate 95.00 with isOkuOver
        ' false gives "0". Rate 94.99, or any rate with isOkuOver true, gives "1" or "2" depending
        ' on ShirekojoAnbunKbn.
        Dim shirekojyoKbn As String
        If (isOkuOver = False AndAlso
            rate >= 95) Then
            ' 課税売上高が5億円以下　かつ
            ' 課税売上割合が95%以上(ラジオボタン1)
            shirekojyoKbn = "0"
        Else
            ' 課税売上高が5億円超又は課税売上割合が95%未満(ラジオボタン2)
            If (NBool(rKomonsaki.Item("ShirekojoAnbunKbn")) = False) Then
                shirekojyoKbn = "2"
            Else
                shirekojyoKbn = "1"

                ' 課税売上割合に準ずる割合
                If (NDec(rKomonsaki.Item("JunzuruWariai"), False) <> 0) Then
                    ' JunzuruWariai replaces the ratio only for method "1", and only when it is
                    ' nonzero; a zero keeps the computed ratio. The replacement lives only in the
                    ' local rate, so the KazeiUriageRate stored on the rows is unchanged.
                    rate = NDec(rKomonsaki.Item("JunzuruWariai"), False)
                End If
            End If
        End If

        r22.Item("Fhyo2_2Kingaku18A") = 0D
        r22.Item("Fhyo2_2Kingaku18B") = 0D
        r22.Item("Fhyo2_2Kingaku18C") = 0D
        r21.Item("Fhyo2_1Kingaku18X") = 0D
        r21.Item("Fhyo2_1Kingaku18D") = 0D
        r21.Item("Fhyo2_1Kingaku18E") = 0D

        If (shirekojyoKbn <> "1") Then
            r22.Item("Fhyo2_2Kingaku19A") = 0D
            r22.Item("Fhyo2_2Kingaku19B") = 0D
            r22.Item("Fhyo2_2Kingaku19C") = 0D
            r21.Item("Fhyo2_1Kingaku19X") = 0D
            r21.Item("Fhyo2_1Kingaku19D") = 0D
            r21.Item("Fhyo2_1Kingaku19E") = 0D

            r22.Item("Fhyo2_2Kingaku20A") = 0D
            r22.Item("Fhyo2_2Kingaku20B") = 0D
            r22.Item("Fhyo2_2Kingaku20C") = 0D
            r21.Item("Fhyo2_1Kingaku20X") = 0D
            r21.Item("Fhyo2_1Kingaku20D") = 0D
            r21.Item("Fhyo2_1Kingaku20E") = 0D
        End If


        r22.Item("Fhyo2_2Kingaku21A") = 0D
        r22.Item("Fhyo2_2Kingaku21B") = 0D
        r22.Item("Fhyo2_2Kingaku21C") = 0D
        r21.Item("Fhyo2_1Kingaku21X") = 0D
        r21.Item("Fhyo2_1Kingaku21D") = 0D
        r21.Item("Fhyo2_1Kingaku21E") = 0D

        r22.Item("Fhyo2_2Kingaku22A") = 0D
        r22.Item("Fhyo2_2Kingaku22B") = 0D
        r22.Item("Fhyo2_2Kingaku22C") = 0D
        r21.Item("Fhyo2_1Kingaku22X") = 0D
        r21.Item("Fhyo2_1Kingaku22D") = 0D
        r21.Item("Fhyo2_1Kingaku22E") = 0D

        Select Case shirekojyoKbn
            Case "0"
                r22.Item("Fhyo2_2Kingaku18A") = NDec(r22.Item("Fhyo2_2Kingaku17A"), False)
                r22.Item("Fhyo2_2Kingaku18B") = NDec(r22.Item("Fhyo2_2Kingaku17B"), False)
                r22.Item("Fhyo2_2Kingaku18C") = NDec(r22.Item("Fhyo2_2Kingaku17C"), False)
                r21.Item("Fhyo2_1Kingaku18D") = NDec(r21.Item("Fhyo2_1Kingaku17D"), False)
                r21.Item("Fhyo2_1Kingaku18E") = NDec(r21.Item("Fhyo2_1Kingaku17E"), False)
            Case "1"
                r22.Item("Fhyo2_2Kingaku21A") =
                    RoundDown(NDec(r22.Item("Fhyo2_2Kingaku19A"), False) +
                              NDec(r22.Item("Fhyo2_2Kingaku20A"), False) * rate / 100, 0)
                r22.Item("Fhyo2_2Kingaku21B") =
                    RoundDown(NDec(r22.Item("Fhyo2_2Kingaku19B"), False) +
                              NDec(r22.Item("Fhyo2_2Kingaku20B"), False) * rate / 100, 0)
                r22.Item("Fhyo2_2Kingaku21C") =
                    RoundDown(NDec(r22.Item("Fhyo2_2Kingaku19C"), False) +
                              NDec(r22.Item("Fhyo2_2Kingaku20C"), False) * rate / 100, 0)
                r21.Item("Fhyo2_1Kingaku21D") =
                    RoundDown(NDec(r21.Item("Fhyo2_1Kingaku19D"), False) +
                              NDec(r21.Item("Fhyo2_1Kingaku20D"), False) * rate / 100, 0)
                r21.Item("Fhyo2_1Kingaku21E") =
                    RoundDown(NDec(r21.Item("Fhyo2_1Kingaku19E"), False) +
                              NDec(r21.Item("Fhyo2_1Kingaku20E"), False) * rate / 100, 0)
            Case "2"
                r22.Item("Fhyo2_2Kingaku22A") =
                    RoundDown(NDec(r22.Item("Fhyo2_2Kingaku17A"), False) * rate / 100, 0)
                r22.Item("Fhyo2_2Kingaku22B") =
                    RoundDown(NDec(r22.Item("Fhyo2_2Kingaku17B"), False) * rate / 100, 0)
                r22.Item("Fhyo2_2Kingaku22C") =
                    RoundDown(NDec(r22.Item("Fhyo2_2Kingaku17C"), False) * rate / 100, 0)
                r21.Item("Fhyo2_1Kingaku22D") =
                    RoundDown(NDec(r21.Item("Fhyo2_1Kingaku17D"), False) * rate / 100, 0)
                r21.Item("Fhyo2_1Kingaku22E") =
                    RoundDown(NDec(r21.Item("Fhyo2_1Kingaku17E"), False) * rate / 100, 0)
        End Select

        r22.Item("Fhyo2_2Kingaku18X") =
            NDec(r22.Item("Fhyo2_2Kingaku18A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku18B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku18C"), False)
        r21.Item("Fhyo2_1Kingaku18X") =
            NDec(r22.Item("Fhyo2_2Kingaku18X"), False)
        r21.Item("Fhyo2_1Kingaku18F") =
            NDec(r21.Item("Fhyo2_1Kingaku18X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku18D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku18E"), False)

        r22.Item("Fhyo2_2Kingaku19X") =
            NDec(r22.Item("Fhyo2_2Kingaku19A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku19B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku19C"), False)
        r21.Item("Fhyo2_1Kingaku19X") =
            NDec(r22.Item("Fhyo2_2Kingaku19X"), False)
        r21.Item("Fhyo2_1Kingaku19F") =
            NDec(r21.Item("Fhyo2_1Kingaku19X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku19D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku19E"), False)

        r22.Item("Fhyo2_2Kingaku20X") =
            NDec(r22.Item("Fhyo2_2Kingaku20A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku20B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku20C"), False)
        r21.Item("Fhyo2_1Kingaku20X") =
            NDec(r22.Item("Fhyo2_2Kingaku20X"), False)
        r21.Item("Fhyo2_1Kingaku20F") =
            NDec(r21.Item("Fhyo2_1Kingaku20X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku20D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku20E"), False)

        r22.Item("Fhyo2_2Kingaku21X") =
            NDec(r22.Item("Fhyo2_2Kingaku21A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku21B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku21C"), False)
        r21.Item("Fhyo2_1Kingaku21X") =
            NDec(r22.Item("Fhyo2_2Kingaku21X"), False)
        r21.Item("Fhyo2_1Kingaku21F") =
            NDec(r21.Item("Fhyo2_1Kingaku21X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku21D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku21E"), False)

        r22.Item("Fhyo2_2Kingaku22X") =
            NDec(r22.Item("Fhyo2_2Kingaku22A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku22B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku22C"), False)
        r21.Item("Fhyo2_1Kingaku22X") =
            NDec(r22.Item("Fhyo2_2Kingaku22X"), False)
        r21.Item("Fhyo2_1Kingaku22F") =
            NDec(r21.Item("Fhyo2_1Kingaku22X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku22D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku22E"), False)

        r22.Item("Fhyo2_2Kingaku23X") =
            NDec(r22.Item("Fhyo2_2Kingaku23A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku23B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku23C"), False)
        r21.Item("Fhyo2_1Kingaku23X") =
            NDec(r22.Item("Fhyo2_2Kingaku23X"), False)
        r21.Item("Fhyo2_1Kingaku23F") =
            NDec(r21.Item("Fhyo2_1Kingaku23X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku23D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku23E"), False)

        r22.Item("Fhyo2_2Kingaku24X") =
            NDec(r22.Item("Fhyo2_2Kingaku24A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku24B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku24C"), False)
        r21.Item("Fhyo2_1Kingaku24X") =
            NDec(r22.Item("Fhyo2_2Kingaku24X"), False)
        r21.Item("Fhyo2_1Kingaku24F") =
            NDec(r21.Item("Fhyo2_1Kingaku24X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku24D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku24E"), False)

        r22.Item("Fhyo2_2Kingaku25X") =
            NDec(r22.Item("Fhyo2_2Kingaku25A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku25B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku25C"), False)
        r21.Item("Fhyo2_1Kingaku25X") =
            NDec(r22.Item("Fhyo2_2Kingaku25X"), False)
        r21.Item("Fhyo2_1Kingaku25F") =
            NDec(r21.Item("Fhyo2_1Kingaku25X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku25D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku25E"), False)

        Dim kingakuA As Decimal = 0 ' (A)列の値
        Dim kingakuB As Decimal = 0 ' (B)列の値
        Dim kingakuC As Decimal = 0 ' (C)列の値
        Dim kingakuD As Decimal = 0 ' (D)列の値
        Dim kingakuE As Decimal = 0 ' (E)列の値

        Select Case shirekojyoKbn
            Case "0"
                kingakuA = NDec(r22.Item("Fhyo2_2Kingaku18A"), False)
                kingakuB = NDec(r22.Item("Fhyo2_2Kingaku18B"), False)
                kingakuC = NDec(r22.Item("Fhyo2_2Kingaku18C"), False)
                kingakuD = NDec(r21.Item("Fhyo2_1Kingaku18D"), False)
                kingakuE = NDec(r21.Item("Fhyo2_1Kingaku18E"), False)
            Case "1"
                kingakuA = NDec(r22.Item("Fhyo2_2Kingaku21A"), False)
                kingakuB = NDec(r22.Item("Fhyo2_2Kingaku21B"), False)
                kingakuC = NDec(r22.Item("Fhyo2_2Kingaku21C"), False)
                kingakuD = NDec(r21.Item("Fhyo2_1Kingaku21D"), False)
                kingakuE = NDec(r21.Item("Fhyo2_1Kingaku21E"), False)
            Case "2"
                kingakuA = NDec(r22.Item("Fhyo2_2Kingaku22A"), False)
                kingakuB = NDec(r22.Item("Fhyo2_2Kingaku22B"), False)
                kingakuC = NDec(r22.Item("Fhyo2_2Kingaku22C"), False)
                kingakuD = NDec(r21.Item("Fhyo2_1Kingaku22D"), False)
                kingakuE = NDec(r21.Item("Fhyo2_1Kingaku22E"), False)
        End Select

        ' 27A is reset before 26A is computed unless its flag is set. As a result, 27A carries an
        ' amount only when the split below moves a negative 26A into it.
        If NBool(r22.Item("Fhyo2_2Kingaku27AKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku27A") = 0D
        End If
        If (NBool(r22.Item("Fhyo2_2Kingaku26AKbn")) = False) Then
            ' 26A is the chosen deduction plus 23A, 24A and 25A. When 26AKbn is true, the stored
            ' 26A is kept and 27A receives only the reset above.
            r22.Item("Fhyo2_2Kingaku26A") =
                kingakuA +
                NDec(r22.Item("Fhyo2_2Kingaku23A"), False) +
                NDec(r22.Item("Fhyo2_2Kingaku24A"), False) +
                NDec(r22.Item("Fhyo2_2Kingaku25A"), False)
            If (NBool(r22.Item("Fhyo2_2Kingaku27AKbn")) = False) Then
                ' A negative 26A moves into 27A as a positive amount, and 26A becomes 0. For
                ' example, kingakuA=1000 with 23A+24A+25A=-1500 gives 26A=-500, so 27A=500 and
                ' 26A=0.
                If (NDec(r22.Item("Fhyo2_2Kingaku26A"), False) < 0) Then
                    r22.Item("Fhyo2_2Kingaku27A") =
                        NDec(r22.Item("Fhyo2_2Kingaku26A"), False) * -1
                    r22.Item("Fhyo2_2Kingaku26A") = 0D
                End If
            Else
                ' When 27AKbn is true, 27A keeps its stored value and 26A is forced to 0 whatever
                ' its sign.
                r22.Item("Fhyo2_2Kingaku26A") = 0D
            End If
        End If

        ' Column B uses the same reset-then-split rule as column A.
        If NBool(r22.Item("Fhyo2_2Kingaku27BKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku27B") = 0D
        End If
        If NBool(r22.Item("Fhyo2_2Kingaku26BKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku26B") =
                kingakuB +
                NDec(r22.Item("Fhyo2_2Kingaku23B"), False) +
                NDec(r22.Item("Fhyo2_2Kingaku24B"), False) +
                NDec(r22.Item("Fhyo2_2Kingaku25B"), False)
            If (NBool(r22.Item("Fhyo2_2Kingaku27BKbn")) = False) Then
                If (NDec(r22.Item("Fhyo2_2Kingaku26B"), False) < 0) Then
                    r22.Item("Fhyo2_2Kingaku27B") =
                        NDec(r22.Item("Fhyo2_2Kingaku26B"), False) * -1
                    r22.Item("Fhyo2_2Kingaku26B") = 0D
                End If
            Else
                r22.Item("Fhyo2_2Kingaku26B") = 0D
            End If
        End If

        ' Column C uses the same reset-then-split rule as column A.
        If NBool(r22.Item("Fhyo2_2Kingaku27CKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku27C") = 0D
        End If

        If NBool(r22.Item("Fhyo2_2Kingaku26CKbn")) = False Then
            r22.Item("Fhyo2_2Kingaku26C") =
                kingakuC +
                NDec(r22.Item("Fhyo2_2Kingaku23C"), False) +
                NDec(r22.Item("Fhyo2_2Kingaku24C"), False) +
                NDec(r22.Item("Fhyo2_2Kingaku25C"), False)

            If (NBool(r22.Item("Fhyo2_2Kingaku27CKbn")) = False) Then
                If (NDec(r22.Item("Fhyo2_2Kingaku26C"), False) < 0) Then
                    r22.Item("Fhyo2_2Kingaku27C") =
                        NDec(r22.Item("Fhyo2_2Kingaku26C"), False) * -1
                    r22.Item("Fhyo2_2Kingaku26C") = 0D
                End If
            Else
                r22.Item("Fhyo2_2Kingaku26C") = 0D
            End If
        End If

        If NBool(r21.Item("Fhyo2_1Kingaku27DKbn")) = False Then
            r21.Item("Fhyo2_1Kingaku27D") = 0D
        End If
        If NBool(r21.Item("Fhyo2_1Kingaku26DKbn")) = False Then
            r21.Item("Fhyo2_1Kingaku26D") =
                kingakuD +
                NDec(r21.Item("Fhyo2_1Kingaku23D"), False) +
                NDec(r21.Item("Fhyo2_1Kingaku24D"), False) +
                NDec(r21.Item("Fhyo2_1Kingaku25D"), False)
            If (NBool(r21.Item("Fhyo2_1Kingaku27DKbn")) = False) Then
                If (NDec(r21.Item("Fhyo2_1Kingaku26D"), False) < 0) Then
                    r21.Item("Fhyo2_1Kingaku27D") =
                        NDec(r21.Item("Fhyo2_1Kingaku26D"), False) * -1
                    r21.Item("Fhyo2_1Kingaku26D") = 0D
                End If
            Else
                r21.Item("Fhyo2_1Kingaku26D") = 0D
            End If
        End If


        If NBool(r21.Item("Fhyo2_1Kingaku27EKbn")) = False Then
            r21.Item("Fhyo2_1Kingaku27E") = 0D
        End If
        If NBool(r21.Item("Fhyo2_1Kingaku26EKbn")) = False Then
            r21.Item("Fhyo2_1Kingaku26E") =
                kingakuE +
                NDec(r21.Item("Fhyo2_1Kingaku23E"), False) +
                NDec(r21.Item("Fhyo2_1Kingaku24E"), False) +
                NDec(r21.Item("Fhyo2_1Kingaku25E"), False)

            If (NBool(r21.Item("Fhyo2_1Kingaku27EKbn")) = False) Then
                If (NDec(r21.Item("Fhyo2_1Kingaku26E"), False) < 0) Then
                    r21.Item("Fhyo2_1Kingaku27E") =
                        NDec(r21.Item("Fhyo2_1Kingaku26E"), False) * -1
                    r21.Item("Fhyo2_1Kingaku26E") = 0D
                End If
            Else
                r21.Item("Fhyo2_1Kingaku26E") = 0D
            End If
        End If


        ' (X) (A)+(B)+(C)
        r22.Item("Fhyo2_2Kingaku26X") =
            NDec(r22.Item("Fhyo2_2Kingaku26A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku26B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku26C"), False)
        r21.Item("Fhyo2_1Kingaku26X") =
            NDec(r22.Item("Fhyo2_2Kingaku26X"), False)
        ' (F) (X)+(D)+(E)
        r21.Item("Fhyo2_1Kingaku26F") =
            NDec(r21.Item("Fhyo2_1Kingaku26X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku26D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku26E"), False)

        ' (X) (A)+(B)+(C)
        r22.Item("Fhyo2_2Kingaku27X") =
            NDec(r22.Item("Fhyo2_2Kingaku27A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku27B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku27C"), False)

        ' 27X sums the positive overflow amounts, or the kept flagged values, of columns A to C.
        r21.Item("Fhyo2_1Kingaku27X") =
            NDec(r22.Item("Fhyo2_2Kingaku27X"), False)
        ' (F) (X)+(D)+(E)
        r21.Item("Fhyo2_1Kingaku27F") =
            NDec(r21.Item("Fhyo2_1Kingaku27X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku27D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku27E"), False)

        ' (X) (A)+(B)+(C)
        r22.Item("Fhyo2_2Kingaku28X") =
            NDec(r22.Item("Fhyo2_2Kingaku28A"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku28B"), False) +
            NDec(r22.Item("Fhyo2_2Kingaku28C"), False)
        r21.Item("Fhyo2_1Kingaku28X") =
            NDec(r22.Item("Fhyo2_2Kingaku28X"), False)
        ' (F) (X)+(D)+(E)
        r21.Item("Fhyo2_1Kingaku28F") =
            NDec(r21.Item("Fhyo2_1Kingaku28X"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku28D"), False) +
            NDec(r21.Item("Fhyo2_1Kingaku28E"), False)

        ' The ratio is truncated to two decimals only after all its uses, so 95.678 is stored as
        ' 95.67. r22 then receives the same value so that both rows agree.
        r21.Item("KazeiUriageRate") =
            RoundDown(NDec(r21.Item("KazeiUriageRate"), False), 2)
        r22.Item("KazeiUriageRate") =
            NDec(r21.Item("KazeiUriageRate"), False)

        ' 上限下限チェック  ●●注意●●
        ' 流し込み項目→流し元項目の順でチェックを実行してください。
        ' (見つけにくいバグになります)
        '--------------------------------------------------------------------
        ' 流し込み項目
        '--------------------------------------------------------------------
        ds = DatasetLimitCheck(ds, "T_ShzVR051Fhyo2_1Ippan", 99999999999999D, -99999999999999D)
        ' Both form tables are bounded to ±99999999999999, and ds takes the returned DataSet.
        ds = DatasetLimitCheck(ds, "T_ShzVR051Fhyo2_2Ippan", 99999999999999D, -99999999999999D)

        '--------------------------------------------------------------------
        ' 流し元項目
        '--------------------------------------------------------------------
        ' 課税売上割合
        r21.Item("KazeiUriageRate") =
            LimitCheck(r21.Item("KazeiUriageRate"), 999.99D, -999.99D)
        ' The rate cells sit in the tables checked above. Their narrower ±999.99 bound is applied
        ' after the table-wide pass so that it is the last check on them.
        r22.Item("KazeiUriageRate") =
            LimitCheck(r22.Item("KazeiUriageRate"), 999.99D, -999.99D)


        ' The early return at the top hands back the input unchanged. Here the DataSet as
        ' reassigned by the limit checks is returned.
        Return ds

    End Function

End Class
