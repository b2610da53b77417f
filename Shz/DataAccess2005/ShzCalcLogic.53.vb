' Fills in the computed amount columns of the two one-row tables T_ShzVR030Fhyo2_1Ippan and
' T_ShzVR030Fhyo2_2Ippan inside the DataSet passed to ShzCalcLogic.ShzVR030Fuhyo21_22, and returns
' that DataSet. The single method reads the first row of each table, the first rows of the
' settings tables M_CmmKomonsakiInfo and T_ShzBase, and several T_Shz10Per… source tables. It may
' copy source amounts in, then builds totals column by column in a fixed order, because later
' columns read values written earlier. A method code, chosen from KazeiUriageRate, the
' Check5OkuOver result and settings flags, decides whether column 16, 19 or 20 feeds column 24.
' Most columns that have a matching …Kbn flag are written only when that flag is false, and bounds
' checks run last.
Imports System.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Data.DatabaseAccess
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzSystemData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace

Partial Public Class ShzCalcLogic

#Region " 消費税 「申告書付表 (２)、（２の２）」 "

    ''' <summary>
    ''' 消費税 「申告書付表 (２)、（２の２）」
    ''' </summary>
    Public Function ShzVR030Fuhyo21_22(ByVal userContext As UserContextData, _
                                       ByVal ds As DataSet) As DataSet

        ' Both form tables must exist; if either is missing the DataSet comes back unchanged and
        ' nothing is computed.
        If ds.Tables.Contains("T_ShzVR030Fhyo2_1Ippan") = False OrElse _
           ds.Tables.Contains("T_ShzVR030Fhyo2_2Ippan") = False Then
            Return ds
        End If

        ' Only the first row of each table is read and written, so each table must hold at least
        ' one row. M_CmmKomonsakiInfo and T_ShzBase are used without a Contains check, so they
        ' must already be in the DataSet. Writes through these DataRow references land directly in
        ' ds's own tables.
        Dim row1 As DataRow = ds.Tables("T_ShzVR030Fhyo2_1Ippan").Rows(0)
        Dim row2 As DataRow = ds.Tables("T_ShzVR030Fhyo2_2Ippan").Rows(0)
        Dim rowKomon As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim rowBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        ' row5 to row8 are assigned only inside the copy block below and are read nowhere else.
        Dim row5 As DataRow
        Dim row6 As DataRow
        Dim row7 As DataRow
        Dim row8 As DataRow

        ' Source amounts are copied into the form only when HojinKojinKbn is true and both
        ' T_Shz10PerKazeiUriage and T_Shz10PerKazeiShiire exist. T_Shz10PerT05x01x and
        ' T_Shz10PerT05x02x are then fetched without a check. Otherwise the 1C/1D/1E and 9C/9D/9E
        ' columns keep their stored values.
        If NBool(rowKomon.Item("HojinKojinKbn")) = True Then
            If ds.Tables.Contains("T_Shz10PerKazeiUriage") = True AndAlso _
               ds.Tables.Contains("T_Shz10PerKazeiShiire") = True Then
                row8 = ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
                row7 = ds.Tables("T_Shz10PerKazeiShiire").Rows(0)
                row6 = ds.Tables("T_Shz10PerT05x01x").Rows(0)
                row5 = ds.Tables("T_Shz10PerT05x02x").Rows(0)

                ' A true …Kbn flag leaves the stored column as it is, and a false flag lets this
                ' copy overwrite it; the same rule guards every copy in this block. 1C is taken
                ' from row8's KazeiUriageKingaku11, with no alternative source.
                If NBool(row2("Fhyo2_2Kingaku1CKbn")) = False Then
                    row2("Fhyo2_2Kingaku1C") = NDec(row8.Item("KazeiUriageKingaku11"))
                End If

                ' KeigenTokurei5_1Kbn is tested first, so when both the 5_1 and 5_2 flags are true
                ' the row6 amount wins. With neither flag set, row8's KazeiUriageKingaku12 is
                ' used.
                If NBool(row1.Item("Fhyo2_1Kingaku1DKbn")) = False Then
                    If NBool(rowBase("KeigenTokurei5_1Kbn")) = True Then
                        row1("Fhyo2_1Kingaku1D") = NDec(row6.Item("Kingaku10"))
                    ElseIf NBool(rowBase("KeigenTokurei5_2Kbn")) = True Then
                        row1("Fhyo2_1Kingaku1D") = NDec(row5.Item("Kingaku12"))
                    Else
                        row1("Fhyo2_1Kingaku1D") = NDec(row8.Item("KazeiUriageKingaku12"))
                    End If
                End If

                ' Same three-way choice as for 1D, with Kingaku11, Kingaku13 and
                ' KazeiUriageKingaku13 as the sources.
                If NBool(row1.Item("Fhyo2_1Kingaku1EKbn")) = False Then
                    If NBool(rowBase("KeigenTokurei5_1Kbn")) = True Then
                        row1("Fhyo2_1Kingaku1E") = NDec(row6.Item("Kingaku11"))
                    ElseIf NBool(rowBase("KeigenTokurei5_2Kbn")) = True Then
                        row1("Fhyo2_1Kingaku1E") = NDec(row5.Item("Kingaku13"))
                    Else
                        row1("Fhyo2_1Kingaku1E") = NDec(row8.Item("KazeiUriageKingaku13"))
                    End If
                End If

                ' The purchase-side amounts 9C, 9D and 9E come straight from row7, with no
                ' alternative sources.
                If NBool(row2("Fhyo2_2Kingaku9CKbn")) = False Then
                    row2("Fhyo2_2Kingaku9C") = NDec(row7.Item("KazeiShiireZeikomi11"))
                End If

                If NBool(row1.Item("Fhyo2_1Kingaku9DKbn")) = False Then
                    row1("Fhyo2_1Kingaku9D") = NDec(row7.Item("KazeiShiireZeikomi12"))
                End If

                If NBool(row1.Item("Fhyo2_1Kingaku9EKbn")) = False Then
                    row1("Fhyo2_1Kingaku9E") = NDec(row7.Item("KazeiShiireZeikomi13"))
                End If

            End If

        End If

        '２の２ の１９へ
        row2("Fhyo2_2Kingaku1X") = NDec(row2.Item("Fhyo2_2Kingaku1A")) + NDec(row2.Item("Fhyo2_2Kingaku1B")) + NDec(row2.Item("Fhyo2_2Kingaku1C"))

        '２ の１３へ
        row1("Fhyo2_1Kingaku1X") = NDec(row2.Item("Fhyo2_2Kingaku1X"))

        '２ の１６へ
        row1("Fhyo2_1Kingaku1F") = NDec(row1.Item("Fhyo2_1Kingaku1X")) + NDec(row1.Item("Fhyo2_1Kingaku1D")) + NDec(row1.Item("Fhyo2_1Kingaku1E"))

        '２ の２１へ
        row1("Fhyo2_1Kingaku4F") = NDec(row1.Item("Fhyo2_1Kingaku1F")) + NDec(row1.Item("Fhyo2_1Kingaku2F")) + NDec(row1.Item("Fhyo2_1Kingaku3F"))

        ' 4F was just built as 1F + 2F + 3F, where 1F = 1X + 1D + 1E and 1X copies row2's 1X = 1A
        ' + 1B + 1C. This pattern repeats for most numbered columns below: row2 sums A, B and C
        ' into X, and row1 copies X and adds D and E into F. A negative 4F is stored as 0, and
        ' that clamped value is what flows to row2's 4X and to 5F.
        If NDec(row1.Item("Fhyo2_1Kingaku4F")) < 0 Then
            row1("Fhyo2_1Kingaku4F") = 0D
        End If
        '２の２　の２４へ
        row2("Fhyo2_2Kingaku4X") = NDec(row1.Item("Fhyo2_1Kingaku4F"))

        '２　32へ
        row1("Fhyo2_1Kingaku5F") = NDec(row1.Item("Fhyo2_1Kingaku4F"))

        '２の２　の３６
        row1("Fhyo2_1Kingaku7F") = NDec(row1.Item("Fhyo2_1Kingaku5F")) + NDec(row1.Item("Fhyo2_1Kingaku6F"))

        ' 7F = 5F + 6F is likewise clamped at 0, so both 4F and 7F are non-negative when the ratio
        ' is computed below.
        If NDec(row1.Item("Fhyo2_1Kingaku7F")) < 0 Then
            row1("Fhyo2_1Kingaku7F") = 0D
        End If

        '２の２　の４７へ
        row2("Fhyo2_2Kingaku7X") = NDec(row1.Item("Fhyo2_1Kingaku7F"))

        ' KazeiUriageRate is recomputed only when KazeiUriageRateKbn is false. Otherwise the
        ' stored ratio is kept, and it still drives the method choice and the final rounding.
        If NBool(row1.Item("KazeiUriageRateKbn")) = False Then
            '２ の再掲 の１へ
            If NDec(row1.Item("Fhyo2_1Kingaku7F")) = 0 Then
                ' With 7F at zero there is nothing to divide by: a 4F of 0 gives 0, and any other
                ' 4F gives 100.
                If NDec(row1.Item("Fhyo2_1Kingaku4F")) = 0 Then
                    row1("KazeiUriageRate") = 0D
                Else
                    row1("KazeiUriageRate") = 100D
                End If
            Else
                ' Example: a 4F of 95,000 and a 7F of 100,000 give 95,000 / 100,000 × 100 = 95,
                ' which is then passed through RoundFrom0To100.
                row1("KazeiUriageRate") = (NDec(row1.Item("Fhyo2_1Kingaku4F")) / NDec(row1.Item("Fhyo2_1Kingaku7F"))) * 100D
                row1("KazeiUriageRate") = RoundFrom0To100(NDec(row1.Item("KazeiUriageRate")))
            End If
        End If

        '２０
        row2("Fhyo2_2Kingaku9X") = NDec(row2.Item("Fhyo2_2Kingaku9A")) + NDec(row2.Item("Fhyo2_2Kingaku9B")) + NDec(row2.Item("Fhyo2_2Kingaku9C"))

        '２の２　の６３
        row1("Fhyo2_1Kingaku9X") = NDec(row2.Item("Fhyo2_2Kingaku9X"))

        '２の２　の６５
        row1("Fhyo2_1Kingaku9F") = NDec(row1.Item("Fhyo2_1Kingaku9X")) + NDec(row1.Item("Fhyo2_1Kingaku9D")) + NDec(row1.Item("Fhyo2_1Kingaku9E"))

        ' 10A = 9A × 3 / 103, passed through RoundDown at 0 places; a 9A of 10,300 gives 300. 10B
        ' and 10C follow the same shape with their own factors.
        If NBool(row2.Item("Fhyo2_2Kingaku10AKbn")) = False Then
            row2("Fhyo2_2Kingaku10A") = RoundDown((NDec(row2.Item("Fhyo2_2Kingaku9A")) * 3D) _
                                        / 103D, 0)
        End If

        ' Example: a 9B of 10,500 gives 10,500 × 4 / 105 = 400.
        If NBool(row2.Item("Fhyo2_2Kingaku10BKbn")) = False Then
            row2("Fhyo2_2Kingaku10B") = RoundDown((NDec(row2.Item("Fhyo2_2Kingaku9B")) * 4D) _
                                        / 105D, 0)
        End If


        ' Example: a 9C of 10,800 gives 10,800 × 6.3 / 108 = 630.
        If NBool(row2.Item("Fhyo2_2Kingaku10CKbn")) = False Then
            row2("Fhyo2_2Kingaku10C") = RoundDown((NDec(row2.Item("Fhyo2_2Kingaku9C")) * 6.3D) _
                                        / 108D, 0)
        End If

        '２０
        row2("Fhyo2_2Kingaku10X") = NDec(row2.Item("Fhyo2_2Kingaku10A")) + NDec(row2.Item("Fhyo2_2Kingaku10B")) + NDec(row2.Item("Fhyo2_2Kingaku10C"))

        '２の２　の６３
        row1("Fhyo2_1Kingaku10X") = NDec(row2.Item("Fhyo2_2Kingaku10X"))

        ' 9D and 9E here may be the values copied from row7 in the block above. Example: a 9D of
        ' 10,800 gives 10,800 × 6.24 / 108 = 624.
        If NBool(row1.Item("Fhyo2_1Kingaku10DKbn")) = False Then
            row1("Fhyo2_1Kingaku10D") = RoundDown((NDec(row1.Item("Fhyo2_1Kingaku9D")) * 6.24D) _
                                        / 108D, 0)

        End If

        ' Example: a 9E of 11,000 gives 11,000 × 7.8 / 110 = 780.
        If NBool(row1.Item("Fhyo2_1Kingaku10EKbn")) = False Then
            row1("Fhyo2_1Kingaku10E") = RoundDown((NDec(row1.Item("Fhyo2_1Kingaku9E")) * 7.8D) _
                                        / 110D, 0)
        End If

        '２の２　の２９
        row1("Fhyo2_1Kingaku10F") = NDec(row1.Item("Fhyo2_1Kingaku10X")) + NDec(row1.Item("Fhyo2_1Kingaku10D")) + NDec(row1.Item("Fhyo2_1Kingaku10E"))

        '２０→２の２　の３２
        row2("Fhyo2_2Kingaku11X") = NDec(row2.Item("Fhyo2_2Kingaku11C"))

        '２の２　の３２
        row1("Fhyo2_1Kingaku11X") = NDec(row2.Item("Fhyo2_2Kingaku11X"))

        '２の２　の３４
        row1("Fhyo2_1Kingaku11F") = NDec(row1.Item("Fhyo2_1Kingaku11X")) + NDec(row1.Item("Fhyo2_1Kingaku11E"))

        '２の２　の３７
        If NBool(row2.Item("Fhyo2_2Kingaku12CKbn")) = False Then
            ' Unlike the 10 columns, the base 11C is divided by 100 rather than by a larger
            ' divisor; an 11C of 10,000 gives 10,000 × 6.3 / 100 = 630.
            row2("Fhyo2_2Kingaku12C") = RoundDown((NDec(row2.Item("Fhyo2_2Kingaku11C")) * 6.3D) _
                                        / 100D, 0)
        End If

        '２の２　の３７へ
        row2("Fhyo2_2Kingaku12X") = NDec(row2.Item("Fhyo2_2Kingaku12C"))

        '２の２　の４０
        row1("Fhyo2_1Kingaku12X") = NDec(row2.Item("Fhyo2_2Kingaku12X"))

        '２の２　の４２
        If NBool(row1.Item("Fhyo2_1Kingaku12EKbn")) = False Then
            ' Same shape on the E side: an 11E of 10,000 gives 10,000 × 7.8 / 100 = 780. Column 12
            ' has no A, B or D amounts, so 12X is just 12C carried over.
            row1("Fhyo2_1Kingaku12E") = RoundDown((NDec(row1.Item("Fhyo2_1Kingaku11E")) * 7.8D) _
                                        / 100D, 0)
        End If

        '２の２　の４３
        row1("Fhyo2_1Kingaku12F") = NDec(row1.Item("Fhyo2_1Kingaku12X")) + NDec(row1.Item("Fhyo2_1Kingaku12E"))

        '２の２　の４６
        row2("Fhyo2_2Kingaku13X") = NDec(row2.Item("Fhyo2_2Kingaku13C"))

        '２　の４９へ
        row1("Fhyo2_1Kingaku13X") = NDec(row2.Item("Fhyo2_2Kingaku13X"))

        '２　の５０へ
        row1("Fhyo2_1Kingaku13F") = NDec(row1.Item("Fhyo2_1Kingaku13X")) + NDec(row1.Item("Fhyo2_1Kingaku13D")) + NDec(row1.Item("Fhyo2_1Kingaku13E"))

        '２の２　の53
        row2("Fhyo2_2Kingaku14X") = NDec(row2.Item("Fhyo2_2Kingaku14A")) + NDec(row2.Item("Fhyo2_2Kingaku14B")) + NDec(row2.Item("Fhyo2_2Kingaku14C"))

        '２の２　の59へ
        row1("Fhyo2_1Kingaku14X") = NDec(row2.Item("Fhyo2_2Kingaku14X"))

        '２の２　の61へ
        row1("Fhyo2_1Kingaku14F") = NDec(row1.Item("Fhyo2_1Kingaku14X")) + NDec(row1.Item("Fhyo2_1Kingaku14D")) + NDec(row1.Item("Fhyo2_1Kingaku14E"))

        '２の２　の62
        row2("Fhyo2_2Kingaku15A") = NDec(row2.Item("Fhyo2_2Kingaku10A")) + NDec(row2.Item("Fhyo2_2Kingaku14A"))

        '２の２　の63
        row2("Fhyo2_2Kingaku15B") = NDec(row2.Item("Fhyo2_2Kingaku10B")) + NDec(row2.Item("Fhyo2_2Kingaku14B"))

        '２の２　の64
        row2("Fhyo2_2Kingaku15C") = NDec(row2.Item("Fhyo2_2Kingaku10C")) + NDec(row2.Item("Fhyo2_2Kingaku12C")) + _
                                    NDec(row2.Item("Fhyo2_2Kingaku13C")) + NDec(row2.Item("Fhyo2_2Kingaku14C"))

        '２の２　の６５
        row2("Fhyo2_2Kingaku15X") = NDec(row2.Item("Fhyo2_2Kingaku15A")) + NDec(row2.Item("Fhyo2_2Kingaku15B")) + NDec(row2.Item("Fhyo2_2Kingaku15C"))

        '２の２　の71へ
        row1("Fhyo2_1Kingaku15X") = NDec(row2.Item("Fhyo2_2Kingaku15X"))

        ' row9 is fetched even when KeigenTokurei5_3Kbn is false, so T_Shz10PerT05x03x must exist
        ' with a row in every call that gets this far.
        Dim row9 As DataRow = ds.Tables("T_Shz10PerT05x03x").Rows(0)
        ' With KeigenTokurei5_3Kbn set, 15D and 15E come from row9 as given. Otherwise they are
        ' summed from the D and E columns of 10, 13 and 14, with 12E also added on the E side,
        ' since no 12D column is built.
        If NBool(rowBase("KeigenTokurei5_3Kbn")) = True Then
            row1("Fhyo2_1Kingaku15D") = NDec(row9.Item("Kingaku19"))
            row1("Fhyo2_1Kingaku15E") = NDec(row9.Item("Kingaku20"))
        Else
            row1("Fhyo2_1Kingaku15D") = NDec(row1.Item("Fhyo2_1Kingaku10D")) + NDec(row1.Item("Fhyo2_1Kingaku13D")) + NDec(row1.Item("Fhyo2_1Kingaku14D"))

            row1("Fhyo2_1Kingaku15E") = NDec(row1.Item("Fhyo2_1Kingaku10E")) + NDec(row1.Item("Fhyo2_1Kingaku12E")) + NDec(row1.Item("Fhyo2_1Kingaku13E")) + NDec(row1.Item("Fhyo2_1Kingaku14E"))
        End If

        ' 15F is fixed here, before the KeigenTokurei5_3Kbn block further down zeroes the 9 to 14
        ' D/E/F columns, so that zeroing does not change any 15 value.
        row1("Fhyo2_1Kingaku15F") = NDec(row1.Item("Fhyo2_1Kingaku15X")) + NDec(row1.Item("Fhyo2_1Kingaku15D")) + NDec(row1.Item("Fhyo2_1Kingaku15E"))

        '５億円超
        Dim row10 As DataRow = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)
        Dim dac As New ShzDacCommon
        ' The Boolean from Check5OkuOver is computed from ShinkokushoKbn, the interim and taxable
        ' period bounds, 1F, 2F and a zero. It is combined with the ratio below to pick the
        ' method.
        Dim bFiveOku As Boolean = dac.Check5OkuOver(userContext, _
                                                     NStr(row10.Item("ShinkokushoKbn")), _
                                                     row10.Item("FromChukanShinkokuKikan"), _
                                                     row10.Item("ToChukanShinkokuKikan"), _
                                                     row10.Item("FromKazeiKikan"), _
                                                     row10.Item("ToKazeiKikan"), _
                                                     NDec(row1.Item("Fhyo2_1Kingaku1F")), _
                                                     NDec(row1.Item("Fhyo2_1Kingaku2F")), _
                                                     0D)

        ' Read after the ratio was rounded above but before the final two-place RoundDown near the
        ' end, so the method choice and the 19/20 products use this value.
        Dim KazeiUriageRate As Decimal = NDec(row1.Item("KazeiUriageRate"))

        '２の２　の86
        Dim hoshiki As String
        ' Method "0" needs both a false Check5OkuOver result and a ratio of at least 95. Example:
        ' 96.5 with a false result picks "0", while 96.5 with a true result falls through to "2"
        ' or "1".
        If bFiveOku = False AndAlso KazeiUriageRate >= 95 Then
            'A
            hoshiki = "0"
        Else
            ' Outside method "0", a false ShirekojoAnbunKbn selects "2" and a true one selects
            ' "1".
            If NBool(rowKomon.Item("ShirekojoAnbunKbn")) = False Then
                'B
                hoshiki = "2"
            Else
                hoshiki = "1"

                ' A nonzero JunzuruWariai replaces the ratio only in this local variable and only
                ' for method "1"; the KazeiUriageRate columns stay as computed.
                If NDec(rowKomon.Item("JunzuruWariai")) <> 0 Then
                    KazeiUriageRate = NDec(rowKomon.Item("JunzuruWariai"))
                End If
            End If
        End If

        '5-3 場合

        '課税売上割合が95%以上の場合で「第1種事業者用及び第2種事業者用併用の特例を適用する」を選択した時

        If NBool(rowBase("KeigenTokurei5_3Kbn")) = True Then
            ' These zeroes ignore the 9D, 9E, 10D, 10E and 12E Kbn flags, so a stored value there
            ' is cleared whenever KeigenTokurei5_3Kbn is true.
            row1("Fhyo2_1Kingaku9D") = 0D
            row1("Fhyo2_1Kingaku9E") = 0D
            row1("Fhyo2_1Kingaku9F") = 0D

            row1("Fhyo2_1Kingaku10D") = 0D
            row1("Fhyo2_1Kingaku10E") = 0D
            row1("Fhyo2_1Kingaku10F") = 0D

            row1("Fhyo2_1Kingaku11E") = 0D
            row1("Fhyo2_1Kingaku11F") = 0D

            row1("Fhyo2_1Kingaku12E") = 0D
            row1("Fhyo2_1Kingaku12F") = 0D

            row1("Fhyo2_1Kingaku13D") = 0D
            row1("Fhyo2_1Kingaku13E") = 0D
            row1("Fhyo2_1Kingaku13F") = 0D

            row1("Fhyo2_1Kingaku14D") = 0D
            row1("Fhyo2_1Kingaku14E") = 0D
            row1("Fhyo2_1Kingaku14F") = 0D
        End If

        '２の２　の80
        row2("Fhyo2_2Kingaku16A") = 0D
        ' Column 16 is reset on both rows, so only method "0" leaves nonzero amounts in it.
        row2("Fhyo2_2Kingaku16B") = 0D
        row2("Fhyo2_2Kingaku16C") = 0D

        '２の２　の４　の含める
        row1("Fhyo2_1Kingaku16X") = 0D
        row1("Fhyo2_1Kingaku16D") = 0D
        row1("Fhyo2_1Kingaku16E") = 0D

        ' Columns 17 and 18 are the inputs to method "1", so they are cleared only for the other
        ' methods. Columns 19 and 20 are always reset, so only the selected method's column
        ' carries amounts into the totals and into 24.
        If hoshiki <> "1" Then
            '２の２　の81
            row2("Fhyo2_2Kingaku17A") = 0D
            row2("Fhyo2_2Kingaku17B") = 0D
            row2("Fhyo2_2Kingaku17C") = 0D

            row1("Fhyo2_1Kingaku17X") = 0D
            row1("Fhyo2_1Kingaku17D") = 0D
            row1("Fhyo2_1Kingaku17E") = 0D

            '２の２　の82
            row2("Fhyo2_2Kingaku18A") = 0D
            row2("Fhyo2_2Kingaku18B") = 0D
            row2("Fhyo2_2Kingaku18C") = 0D

            row1("Fhyo2_1Kingaku18X") = 0D
            row1("Fhyo2_1Kingaku18D") = 0D
            row1("Fhyo2_1Kingaku18E") = 0D
        End If

        '２の２　の84
        row2("Fhyo2_2Kingaku19A") = 0D
        row2("Fhyo2_2Kingaku19B") = 0D
        row2("Fhyo2_2Kingaku19C") = 0D

        row1("Fhyo2_1Kingaku19X") = 0D
        row1("Fhyo2_1Kingaku19D") = 0D
        row1("Fhyo2_1Kingaku19E") = 0D

        '２の２　の85
        row2("Fhyo2_2Kingaku20A") = 0D
        row2("Fhyo2_2Kingaku20B") = 0D
        row2("Fhyo2_2Kingaku20C") = 0D

        row1("Fhyo2_1Kingaku20X") = 0D
        row1("Fhyo2_1Kingaku20D") = 0D
        row1("Fhyo2_1Kingaku20E") = 0D

        ' Exactly one of columns 16, 19 or 20 is filled here; the other two stay at the zeroes
        ' just written.
        Select Case hoshiki
            Case "0"

                '(A)算式が１の場合は、③の金額欄に７１Ａ～Ｃ欄の金額をそのまま転記します

                row2("Fhyo2_2Kingaku16A") = NDec(row2.Item("Fhyo2_2Kingaku15A"))
                ' Method "0" copies column 15 across unchanged; row1's 16X is filled later from
                ' row2's total.
                row2("Fhyo2_2Kingaku16B") = NDec(row2.Item("Fhyo2_2Kingaku15B"))
                row2("Fhyo2_2Kingaku16C") = NDec(row2.Item("Fhyo2_2Kingaku15C"))

                row1("Fhyo2_1Kingaku16D") = NDec(row1("Fhyo2_1Kingaku15D"))
                row1("Fhyo2_1Kingaku16E") = NDec(row1("Fhyo2_1Kingaku15E"))

            ' Method "1": 19 = 17 + 18 × ratio / 100, passed through RoundDown at 0 places.
            ' Example: a 17A of 1,000, an 18A of 2,000 and a ratio of 80 give 1,000 + 1,600 =
            ' 2,600.
            Case "1"
                '(B)算式が２の場合の転記方法

                ''２０の２の裏の①Ａ欄
                row2("Fhyo2_2Kingaku19A") = RoundDown(NDec(row2.Item("Fhyo2_2Kingaku17A")) + ((NDec(row2.Item("Fhyo2_2Kingaku18A")) * KazeiUriageRate) / 100D), 0)
                ''２０の２の裏の①Ｂ欄
                row2("Fhyo2_2Kingaku19B") = RoundDown(NDec(row2.Item("Fhyo2_2Kingaku17B")) + (NDec(row2.Item("Fhyo2_2Kingaku18B")) * KazeiUriageRate) / 100D, 0)
                ''２０の２の裏の①Ｃ欄
                row2("Fhyo2_2Kingaku19C") = RoundDown(NDec(row2.Item("Fhyo2_2Kingaku17C")) + (NDec(row2.Item("Fhyo2_2Kingaku18C")) * KazeiUriageRate) / 100D, 0)

                ''金額①４の（１７Ｄ、１８Ｄ）欄
                row1("Fhyo2_1Kingaku19D") = RoundDown(NDec(row1("Fhyo2_1Kingaku17D")) + (NDec(row1("Fhyo2_1Kingaku18D")) * KazeiUriageRate) / 100D, 0)
                ''金額①４の（１７Ｅ、１８Ｅ）欄
                row1("Fhyo2_1Kingaku19E") = RoundDown(NDec(row1("Fhyo2_1Kingaku17E")) + (NDec(row1("Fhyo2_1Kingaku18E")) * KazeiUriageRate) / 100D, 0)

            ' Method "2": 20 = 15 × ratio / 100, passed through RoundDown at 0 places. Example: a
            ' 15A of 50,000 at a ratio of 80 gives 40,000.
            Case "2"
                '(C)算式が３の場合の転記方法

                ''２０の２の裏の②Ａ欄
                row2("Fhyo2_2Kingaku20A") = RoundDown((NDec(row2.Item("Fhyo2_2Kingaku15A")) * KazeiUriageRate) / 100D, 0)
                ''２０の２の裏の②Ｂ欄
                row2("Fhyo2_2Kingaku20B") = RoundDown((NDec(row2.Item("Fhyo2_2Kingaku15B")) * KazeiUriageRate) / 100D, 0)
                ''２０の２の裏の②Ｃ欄
                row2("Fhyo2_2Kingaku20C") = RoundDown((NDec(row2.Item("Fhyo2_2Kingaku15C")) * KazeiUriageRate) / 100D, 0)

                ''金額②４の１５Ｄ欄 to 20D
                row1("Fhyo2_1Kingaku20D") = RoundDown((NDec(row1.Item("Fhyo2_1Kingaku15D")) * KazeiUriageRate) / 100D, 0)

                ''金額②４の１５Ｅ欄
                row1("Fhyo2_1Kingaku20E") = RoundDown((NDec(row1.Item("Fhyo2_1Kingaku15E")) * KazeiUriageRate) / 100D, 0)


        End Select

        '２の２　の86
        row2("Fhyo2_2Kingaku16X") = NDec(row2.Item("Fhyo2_2Kingaku16A")) + NDec(row2.Item("Fhyo2_2Kingaku16B")) + NDec(row2.Item("Fhyo2_2Kingaku16C"))

        '２の２　の87へ
        row1("Fhyo2_1Kingaku16X") = NDec(row2.Item("Fhyo2_2Kingaku16X"))

        '２の２　の88
        row1("Fhyo2_1Kingaku16F") = NDec(row1.Item("Fhyo2_1Kingaku16X")) + NDec(row1.Item("Fhyo2_1Kingaku16D")) + NDec(row1.Item("Fhyo2_1Kingaku16E"))

        '２の２　の89
        row2("Fhyo2_2Kingaku17X") = NDec(row2.Item("Fhyo2_2Kingaku17A")) + NDec(row2.Item("Fhyo2_2Kingaku17B")) + NDec(row2.Item("Fhyo2_2Kingaku17C"))
        ' Totals for 17 to 20 are rebuilt after the Select, so columns zeroed above give zero
        ' totals rather than stale ones.
        row1("Fhyo2_1Kingaku17X") = NDec(row2.Item("Fhyo2_2Kingaku17X"))

        row1("Fhyo2_1Kingaku17F") = NDec(row1.Item("Fhyo2_1Kingaku17X")) + NDec(row1.Item("Fhyo2_1Kingaku17D")) + NDec(row1.Item("Fhyo2_1Kingaku17E"))

        row2("Fhyo2_2Kingaku18X") = NDec(row2.Item("Fhyo2_2Kingaku18A")) + NDec(row2.Item("Fhyo2_2Kingaku18B")) + NDec(row2.Item("Fhyo2_2Kingaku18C"))
        row1("Fhyo2_1Kingaku18X") = NDec(row2.Item("Fhyo2_2Kingaku18X"))

        row1("Fhyo2_1Kingaku18F") = NDec(row1.Item("Fhyo2_1Kingaku18X")) + NDec(row1.Item("Fhyo2_1Kingaku18D")) + NDec(row1.Item("Fhyo2_1Kingaku18E"))

        row2("Fhyo2_2Kingaku19X") = NDec(row2.Item("Fhyo2_2Kingaku19A")) + NDec(row2.Item("Fhyo2_2Kingaku19B")) + NDec(row2.Item("Fhyo2_2Kingaku19C"))
        row1("Fhyo2_1Kingaku19X") = NDec(row2.Item("Fhyo2_2Kingaku19X"))

        row1("Fhyo2_1Kingaku19F") = NDec(row1.Item("Fhyo2_1Kingaku19X")) + NDec(row1.Item("Fhyo2_1Kingaku19D")) + NDec(row1.Item("Fhyo2_1Kingaku19E"))

        row2("Fhyo2_2Kingaku20X") = NDec(row2.Item("Fhyo2_2Kingaku20A")) + NDec(row2.Item("Fhyo2_2Kingaku20B")) + NDec(row2.Item("Fhyo2_2Kingaku20C"))
        row1("Fhyo2_1Kingaku20X") = NDec(row2.Item("Fhyo2_2Kingaku20X"))


        row1("Fhyo2_1Kingaku20F") = NDec(row1.Item("Fhyo2_1Kingaku20X")) + NDec(row1.Item("Fhyo2_1Kingaku20D")) + NDec(row1.Item("Fhyo2_1Kingaku20E"))

        ' Columns 21 to 23 are summed from whatever A to E values are already stored. This method
        ' writes none of their inputs, but they feed 24 below.
        row2("Fhyo2_2Kingaku21X") = NDec(row2.Item("Fhyo2_2Kingaku21A")) + NDec(row2.Item("Fhyo2_2Kingaku21B")) + NDec(row2.Item("Fhyo2_2Kingaku21C"))
        row1("Fhyo2_1Kingaku21X") = NDec(row2.Item("Fhyo2_2Kingaku21X"))
        row1("Fhyo2_1Kingaku21F") = NDec(row1.Item("Fhyo2_1Kingaku21X")) + NDec(row1.Item("Fhyo2_1Kingaku21D")) + NDec(row1.Item("Fhyo2_1Kingaku21E"))

        '２の２　の94
        row2("Fhyo2_2Kingaku22X") = NDec(row2.Item("Fhyo2_2Kingaku22A")) + NDec(row2.Item("Fhyo2_2Kingaku22B")) + NDec(row2.Item("Fhyo2_2Kingaku22C"))
        row1("Fhyo2_1Kingaku22X") = NDec(row2.Item("Fhyo2_2Kingaku22X"))

        row1("Fhyo2_1Kingaku22F") = NDec(row1.Item("Fhyo2_1Kingaku22X")) + NDec(row1.Item("Fhyo2_1Kingaku22D")) + NDec(row1.Item("Fhyo2_1Kingaku22E"))

        '２の２　の95
        row2("Fhyo2_2Kingaku23X") = NDec(row2.Item("Fhyo2_2Kingaku23A")) + NDec(row2.Item("Fhyo2_2Kingaku23B")) + NDec(row2.Item("Fhyo2_2Kingaku23C"))
        row1("Fhyo2_1Kingaku23X") = NDec(row2.Item("Fhyo2_2Kingaku23X"))

        row1("Fhyo2_1Kingaku23F") = NDec(row1.Item("Fhyo2_1Kingaku23X")) + NDec(row1.Item("Fhyo2_1Kingaku23D")) + NDec(row1.Item("Fhyo2_1Kingaku23E"))


        ' shikineA to shikineE take the chosen method's column: 16 for "0", 19 for "1" and 20 for
        ' "2".
        Dim shikineA As Decimal = 0D
        Dim shikineB As Decimal = 0D
        Dim shikineC As Decimal = 0D

        Dim shikineD As Decimal = 0D
        Dim shikineE As Decimal = 0D

        Select Case hoshiki
            Case "0"
                shikineA = NDec(row2.Item("Fhyo2_2Kingaku16A"))
                shikineB = NDec(row2.Item("Fhyo2_2Kingaku16B"))
                shikineC = NDec(row2.Item("Fhyo2_2Kingaku16C"))

                shikineD = NDec(row1.Item("Fhyo2_1Kingaku16D"))
                shikineE = NDec(row1.Item("Fhyo2_1Kingaku16E"))
            Case "1"
                shikineA = NDec(row2.Item("Fhyo2_2Kingaku19A"))
                shikineB = NDec(row2.Item("Fhyo2_2Kingaku19B"))
                shikineC = NDec(row2.Item("Fhyo2_2Kingaku19C"))

                shikineD = NDec(row1.Item("Fhyo2_1Kingaku19D"))
                shikineE = NDec(row1.Item("Fhyo2_1Kingaku19E"))
            Case "2"
                shikineA = NDec(row2.Item("Fhyo2_2Kingaku20A"))
                shikineB = NDec(row2.Item("Fhyo2_2Kingaku20B"))
                shikineC = NDec(row2.Item("Fhyo2_2Kingaku20C"))

                shikineD = NDec(row1.Item("Fhyo2_1Kingaku20D"))
                shikineE = NDec(row1.Item("Fhyo2_1Kingaku20E"))

        End Select

        ' When unflagged, 25A is cleared first, so a negative carried from an earlier run does not
        ' linger when 24A turns out non-negative.
        If NBool(row2.Item("Fhyo2_2Kingaku25AKbn")) = False Then
            row2("Fhyo2_2Kingaku25A") = 0D
        End If

        ' 24A = shikineA + 21A + 22A + 23A. If the result is negative and 25A is unflagged, its
        ' magnitude moves to 25A and 24A becomes 0. Example: 1,000 + 0 + 200 − 1,500 = −300 gives
        ' a 25A of 300 and a 24A of 0. If 25A is flagged, 24A is set to 0 outright.
        If NBool(row2.Item("Fhyo2_2Kingaku24AKbn")) = False Then
            row2("Fhyo2_2Kingaku24A") = shikineA _
                                        + NDec(row2.Item("Fhyo2_2Kingaku21A")) _
                                        + NDec(row2.Item("Fhyo2_2Kingaku22A")) _
                                        + NDec(row2.Item("Fhyo2_2Kingaku23A"))

            If NBool(row2.Item("Fhyo2_2Kingaku25AKbn")) = False Then
                If NDec(row2.Item("Fhyo2_2Kingaku24A")) < 0 Then

                    row2("Fhyo2_2Kingaku25A") = NDec(row2.Item("Fhyo2_2Kingaku24A")) * (-1)
                    row2("Fhyo2_2Kingaku24A") = 0D
                End If
            Else
                row2("Fhyo2_2Kingaku24A") = 0D
            End If
        End If

        ' Columns B and C repeat the A logic, each on its own flags and inputs.
        If NBool(row2.Item("Fhyo2_2Kingaku25BKbn")) = False Then
            row2("Fhyo2_2Kingaku25B") = 0D
        End If

        If NBool(row2.Item("Fhyo2_2Kingaku24BKbn")) = False Then
            row2("Fhyo2_2Kingaku24B") = shikineB _
                                        + NDec(row2.Item("Fhyo2_2Kingaku21B")) _
                                        + NDec(row2.Item("Fhyo2_2Kingaku22B")) _
                                        + NDec(row2.Item("Fhyo2_2Kingaku23B"))

            If NBool(row2.Item("Fhyo2_2Kingaku25BKbn")) = False Then
                If NDec(row2.Item("Fhyo2_2Kingaku24B")) < 0 Then
                    row2("Fhyo2_2Kingaku25B") = NDec(row2.Item("Fhyo2_2Kingaku24B")) * (-1)
                    row2("Fhyo2_2Kingaku24B") = 0D
                End If
            Else
                row2("Fhyo2_2Kingaku24B") = 0D
            End If
        End If

        If NBool(row2.Item("Fhyo2_2Kingaku25CKbn")) = False Then
            row2("Fhyo2_2Kingaku25C") = 0D
        End If

        If NBool(row2.Item("Fhyo2_2Kingaku24CKbn")) = False Then
            row2("Fhyo2_2Kingaku24C") = shikineC _
                                        + NDec(row2.Item("Fhyo2_2Kingaku21C")) _
                                        + NDec(row2.Item("Fhyo2_2Kingaku22C")) _
                                        + NDec(row2.Item("Fhyo2_2Kingaku23C"))
            If NBool(row2.Item("Fhyo2_2Kingaku25CKbn")) = False Then
                If NDec(row2.Item("Fhyo2_2Kingaku24C")) < 0 Then
                    row2("Fhyo2_2Kingaku25C") = NDec(row2.Item("Fhyo2_2Kingaku24C")) * (-1)
                    row2("Fhyo2_2Kingaku24C") = 0D
                End If
            Else
                row2("Fhyo2_2Kingaku24C") = 0D
            End If
        End If

        '２の再掲
        If NBool(row1.Item("Fhyo2_1Kingaku25DKbn")) = False Then
            row1("Fhyo2_1Kingaku25D") = 0D
        End If

        ' Row1's D and E use shikineD and shikineE with row1's own 21 to 23 columns; the split
        ' into 24 and 25 works the same way as for A.
        If NBool(row1.Item("Fhyo2_1Kingaku24DKbn")) = False Then
            row1("Fhyo2_1Kingaku24D") = shikineD _
                                        + NDec(row1.Item("Fhyo2_1Kingaku21D")) _
                                        + NDec(row1.Item("Fhyo2_1Kingaku22D")) _
                                        + NDec(row1.Item("Fhyo2_1Kingaku23D"))

            If NBool(row1.Item("Fhyo2_1Kingaku25DKbn")) = False Then
                If NDec(row1.Item("Fhyo2_1Kingaku24D")) < 0 Then
                    row1("Fhyo2_1Kingaku25D") = NDec(row1.Item("Fhyo2_1Kingaku24D")) * (-1)
                    row1("Fhyo2_1Kingaku24D") = 0D
                End If
            Else
                row1("Fhyo2_1Kingaku24D") = 0D
            End If
        End If

        If NBool(row1.Item("Fhyo2_1Kingaku25EKbn")) = False Then
            row1("Fhyo2_1Kingaku25E") = 0D
        End If

        If NBool(row1.Item("Fhyo2_1Kingaku24EKbn")) = False Then
            row1("Fhyo2_1Kingaku24E") = shikineE _
                                        + NDec(row1.Item("Fhyo2_1Kingaku21E")) _
                                        + NDec(row1.Item("Fhyo2_1Kingaku22E")) _
                                        + NDec(row1.Item("Fhyo2_1Kingaku23E"))

            If NBool(row1.Item("Fhyo2_1Kingaku25EKbn")) = False Then
                If NDec(row1.Item("Fhyo2_1Kingaku24E")) < 0 Then
                    row1("Fhyo2_1Kingaku25E") = NDec(row1.Item("Fhyo2_1Kingaku24E")) * (-1)
                    row1("Fhyo2_1Kingaku24E") = 0D
                End If
            Else
                row1("Fhyo2_1Kingaku24E") = 0D
            End If
        End If

        '２の２　の103Ｘ欄
        row2("Fhyo2_2Kingaku24X") = NDec(row2.Item("Fhyo2_2Kingaku24A")) + NDec(row2.Item("Fhyo2_2Kingaku24B")) + NDec(row2.Item("Fhyo2_2Kingaku24C"))

        '２の（２の２）再掲　の４２へ
        row1("Fhyo2_1Kingaku24X") = NDec(row2.Item("Fhyo2_2Kingaku24X"))
        '２再掲 の４５へ
        row1("Fhyo2_1Kingaku24F") = NDec(row1.Item("Fhyo2_1Kingaku24X")) + NDec(row1.Item("Fhyo2_1Kingaku24D")) + NDec(row1.Item("Fhyo2_1Kingaku24E"))


        ' The 25 totals are taken only after every 24/25 split is done, so the moved negatives are
        ' included.
        row2("Fhyo2_2Kingaku25X") = NDec(row2.Item("Fhyo2_2Kingaku25A")) + NDec(row2.Item("Fhyo2_2Kingaku25B")) + NDec(row2.Item("Fhyo2_2Kingaku25C"))
        row1("Fhyo2_1Kingaku25X") = NDec(row2.Item("Fhyo2_2Kingaku25X"))
        row1("Fhyo2_1Kingaku25F") = NDec(row1.Item("Fhyo2_1Kingaku25X")) + NDec(row1.Item("Fhyo2_1Kingaku25D")) + NDec(row1.Item("Fhyo2_1Kingaku25E"))

        ' Column 26 is only summed from stored values; nothing in this method writes its A to E
        ' inputs.
        row2("Fhyo2_2Kingaku26X") = NDec(row2.Item("Fhyo2_2Kingaku26A")) + NDec(row2.Item("Fhyo2_2Kingaku26B")) + NDec(row2.Item("Fhyo2_2Kingaku26C"))
        row1("Fhyo2_1Kingaku26X") = NDec(row2.Item("Fhyo2_2Kingaku26X"))

        row1("Fhyo2_1Kingaku26F") = NDec(row1.Item("Fhyo2_1Kingaku26X")) + NDec(row1.Item("Fhyo2_1Kingaku26D")) + NDec(row1.Item("Fhyo2_1Kingaku26E"))


        '（注意）
        row1("KazeiUriageRate") = RoundDown(NDec(row1.Item("KazeiUriageRate")), 2)

        '２の２付表　「93.　課税売上割合」
        row2("KazeiUriageRate") = NDec(row1.Item("KazeiUriageRate"))

        ' Both form tables go to DatasetLimitCheck with bounds of ±99,999,999,999,999, and ds is
        ' reassigned to its result. The ratio columns get their own ±999.99 bounds through
        ' LimitCheck just after.
        ds = DatasetLimitCheck(ds, "T_ShzVR030Fhyo2_1Ippan", 99999999999999D, -99999999999999D)
        ds = DatasetLimitCheck(ds, "T_ShzVR030Fhyo2_2Ippan", 99999999999999D, -99999999999999D)

        ' The ratio was passed through RoundDown at 2 places and copied to row2 just above, so
        ' both rows receive LimitCheck on the same value.
        row1("KazeiUriageRate") = LimitCheck(row1.Item("KazeiUriageRate"), 999.99D, -999.99D)
        row2("KazeiUriageRate") = LimitCheck(row2.Item("KazeiUriageRate"), 999.99D, -999.99D)

        ' Returns the DataSet as reassigned by the two DatasetLimitCheck calls.
        Return ds

    End Function

#End Region


End Class
