' Fills the first row of T_Shz10PerFhyo2_2Ippan, reading the first rows of the client table, the
' return header table and T_Shz10PerFhyo2_1Ippan, then returns the DataSet after range limiting.
' The sales, non-taxable sales and rate fields are set on every run that passes the table guard.
' The columns from Fhyo2_2Kingaku9X onward are worked out only when isF2SecondCalc is true. In
' that part, each column group A, B and C is computed separately, and a code in shirekojoAnbunKbn
' picks which result feeds the final payable and refund columns. Fields that have a matching Kbn
' column are skipped when that flag is true, so the value already stored in the row is kept.
#Region "私用インポート"
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
#End Region

Partial Public Class ShzCalcLogic

#Region "消費税２００５申告書（一般用）第十表（その２）の2"

    ''' <summary>
    ''' 消費税２００５申告書（一般用）第十表（その２）の2
    ''' </summary>
    Public Function Shz10PerFuhyo22Ippan(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

        ' Only the target table is checked. The tables whose first rows are read just below have
        ' no Contains check, so they must exist and hold at least one row.
        If Not ds.Tables.Contains("T_Shz10PerFhyo2_2Ippan") Then
            Return ds
        End If

        ' hyoDr is the only row written by this method; the other rows are only read.
        Dim hyoDr As DataRow = ds.Tables("T_Shz10PerFhyo2_2Ippan").Rows(0)
        ' The client row supplies HojinKojinKbn, ShirekojoAnbunKbn and JunzuruWariai, which steer
        ' the branches below.
        Dim cmnKomonsakiInfoDr As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim shinkaDr As DataRow = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)

        ' The 4F, 7F, 1F, 2F and rate fields of this row are read but never written here, so the
        ' row must already be computed before this method runs.
        Dim shz10PerFuhyo21dr As DataRow = ds.Tables("T_Shz10PerFhyo2_1Ippan").Rows(0)

        ' Mod4-begin 【テンプレート調整Ｍ】Ｔ＿完The

        '-----------------------------------------------------------------------------
        ' 売上税抜取得
        '-----------------------------------------------------------------------------
        If NBool(cmnKomonsakiInfoDr("HojinKojinKbn")) Then

            ' The C-column sales and purchase amounts come from the first rows of these two tables
            ' only when HojinKojinKbn is true and both tables exist; otherwise Fhyo2_2Kingaku1C
            ' and 9C keep whatever the row holds.
            If ds.Tables.Contains("T_Shz10PerKazeiUriage") AndAlso ds.Tables.Contains("T_Shz10PerKazeiShiire") Then

                ' A true Kbn flag keeps the stored value. The same test guards each field below
                ' that has its own Kbn column.
                If Not NBool(hyoDr("Fhyo2_2Kingaku1CKbn")) Then

                    hyoDr("Fhyo2_2Kingaku1C") = NDec(ds.Tables("T_Shz10PerKazeiUriage").Rows(0)("KazeiUriageKingaku11"))

                End If

                If Not NBool(hyoDr("Fhyo2_2Kingaku9CKbn")) Then

                    hyoDr("Fhyo2_2Kingaku9C") = NDec(ds.Tables("T_Shz10PerKazeiShiire").Rows(0)("KazeiShiireZeikomi11"))

                End If

            End If

        End If

        '①課税売上額
        hyoDr("Fhyo2_2Kingaku1X") = NDec(hyoDr("Fhyo2_2Kingaku1A")) + _
                                    NDec(hyoDr("Fhyo2_2Kingaku1B")) + _
                                    NDec(hyoDr("Fhyo2_2Kingaku1C"))

        ' ④非課税売上額
        hyoDr("Fhyo2_2Kingaku4X") = NDec(shz10PerFuhyo21dr("Fhyo2_1Kingaku4F"))

        ' ⑦課税売上額
        hyoDr("Fhyo2_2Kingaku7X") = NDec(shz10PerFuhyo21dr("Fhyo2_1Kingaku7F"))

        '課税売上割合率
        hyoDr("KazeiUriageRate") = NDec(shz10PerFuhyo21dr("KazeiUriageRate"))

        ' ==============================================
        ' 中間申告による納付税額の計算(⑲)
        ' 再修正2 start
        ' ==============================================
        ' isF2Second AndAlso IsFuhyo2SecondCalc で判定すると第一表２のデータ計算中に計算されず、（第十表の２の２を計算中はfalse）空で作成され、印刷の際に失敗する。（LimitCheckをパスした後）
        If Me.isF2SecondCalc Then
            ' 再修正2 end

            ' ⑫計
            hyoDr("Fhyo2_2Kingaku9X") = NDec(hyoDr("Fhyo2_2Kingaku9A")) + _
                                        NDec(hyoDr("Fhyo2_2Kingaku9B")) + _
                                        NDec(hyoDr("Fhyo2_2Kingaku9C"))

            '----------------------------------------------------------------------------------
            ' 項目⑬(10A)
            '----------------------------------------------------------------------------------
            If Not NBool(hyoDr("Fhyo2_2Kingaku10AKbn")) Then

                ' Example: 9A = 103000 gives 103000 * 3 / 103 = 3000.
                hyoDr("Fhyo2_2Kingaku10A") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku9A")) * 3 / 103, 0)

            End If

            '----------------------------------------------------------------------------------
            ' 項目⑬(10B)
            '----------------------------------------------------------------------------------
            If Not NBool(hyoDr("Fhyo2_2Kingaku10BKbn")) Then

                ' Example: 9B = 105000 gives 105000 * 4 / 105 = 4000.
                hyoDr("Fhyo2_2Kingaku10B") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku9B")) * 4 / 105, 0)

            End If

            '----------------------------------------------------------------------------------
            ' 項目⑬(10C)
            '----------------------------------------------------------------------------------
            If Not NBool(hyoDr("Fhyo2_2Kingaku10CKbn")) Then

                ' The D suffix keeps the product a Decimal rather than a Double. Example: 9C =
                ' 108000 gives 108000 * 6.3 / 108 = 6300.
                hyoDr("Fhyo2_2Kingaku10C") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku9C")) * 6.3D / 108, 0)

            End If

            '⑬計
            hyoDr("Fhyo2_2Kingaku10X") = NDec(hyoDr("Fhyo2_2Kingaku10A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku10B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku10C"))

            '⑭控除することができない仕入れ税額
            hyoDr("Fhyo2_2Kingaku11X") = NDec(hyoDr("Fhyo2_2Kingaku11C"))

            '----------------------------------------------------------------------------------
            ' 項目⑮
            '----------------------------------------------------------------------------------
            If Not NBool(hyoDr("Fhyo2_2Kingaku12CKbn")) Then

                ' Unlike 10C, the base 11C is divided by 100, so 11C = 100000 gives 6300. Only
                ' column C has this field, which is why 12X below copies 12C alone.
                hyoDr("Fhyo2_2Kingaku12C") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku11C")) * 6.3D / 100, 0)

            End If

            hyoDr("Fhyo2_2Kingaku12X") = NDec(hyoDr("Fhyo2_2Kingaku12C"))

            '⑯返還等対価に係る税額
            hyoDr("Fhyo2_2Kingaku13X") = NDec(hyoDr("Fhyo2_2Kingaku13C"))

            '⑰合計
            hyoDr("Fhyo2_2Kingaku14X") = NDec(hyoDr("Fhyo2_2Kingaku14A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku14B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku14C"))

            '地方消費税
            hyoDr("Fhyo2_2Kingaku15A") = NDec(hyoDr("Fhyo2_2Kingaku10A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku14A"))

            ' 15A and 15B add only their 10 and 14 columns, while 15C also adds 12C and 13C, since
            ' those two fields exist only in column C.
            hyoDr("Fhyo2_2Kingaku15B") = NDec(hyoDr("Fhyo2_2Kingaku10B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku14B"))

            hyoDr("Fhyo2_2Kingaku15C") = NDec(hyoDr("Fhyo2_2Kingaku10C")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku12C")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku13C")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku14C"))

            ' 15X must follow the three column results. The 15 columns are the base used by codes
            ' "0" and "2" below.
            hyoDr("Fhyo2_2Kingaku15X") = NDec(hyoDr("Fhyo2_2Kingaku15A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku15B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku15C"))

            '----------------------------------------------------------------------------------
            ' 項目⑯
            '----------------------------------------------------------------------------------

            Dim shz5OkuOver As Boolean

            ' Check5OkuOver receives the return kind and period fields from the header row, plus
            ' 1F and 2F from the 2_1 row, with 0D as the last argument. Its result matters only
            ' when picking code "0".
            Dim get5OkuCheck As New ShzDacCommon()
            shz5OkuOver = get5OkuCheck.Check5OkuOver(userContext, _
                                                        NStr(shinkaDr("ShinkokushoKbn")), _
                                                        shinkaDr("FromChukanShinkokuKikan"), _
                                                        shinkaDr("ToChukanShinkokuKikan"), _
                                                        shinkaDr("FromKazeiKikan"), _
                                                        shinkaDr("ToKazeiKikan"), _
                                                        NDec(shz10PerFuhyo21dr("Fhyo2_1Kingaku1F")), _
                                                        NDec(shz10PerFuhyo21dr("Fhyo2_1Kingaku2F")), _
                                                        0D)

            ' The If below always assigns one of "0", "1" or "2", so each of the two Select Case
            ' blocks takes exactly one branch.
            Dim shirekojoAnbunKbn As String
            Dim shirekojoRate As Decimal

            ' ----------------------------------------------------------------------
            ' 仕様No.26対応 start
            ' 換算割合の計算方法変更
            ' ----------------------------------------------------------------------

            If Not NBool(shz10PerFuhyo21dr("KazeiUriageRateKbn")) Then

                ' When KazeiUriageRateKbn is false, the rate is worked out from 4F and 7F. A zero
                ' 7F is handled first to avoid dividing by zero: the rate is 0 when 4F is also
                ' zero and 100 otherwise.
                If NDec(shz10PerFuhyo21dr("Fhyo2_1Kingaku7F")) = 0 Then

                    If NDec(shz10PerFuhyo21dr("Fhyo2_1Kingaku4F")) = 0 Then
                        shirekojoRate = 0
                    Else
                        shirekojoRate = 100
                    End If

                Else
                    ' Example: 4F = 950000 and 7F = 1000000 give 95. That figure goes through
                    ' RoundFrom0To100 before the 95 test below.
                    shirekojoRate = NDec(shz10PerFuhyo21dr("Fhyo2_1Kingaku4F")) / NDec(shz10PerFuhyo21dr("Fhyo2_1Kingaku7F")) * 100
                    shirekojoRate = RoundFrom0To100(shirekojoRate)
                End If
            Else
                ' With the flag set, the rate already stored in the 2_1 row is used without
                ' recalculation.
                shirekojoRate = NDec(shz10PerFuhyo21dr("KazeiUriageRate"))
            End If

            ' 仕様No.26対応 end

            If Not shz5OkuOver AndAlso shirekojoRate >= 95 Then
                ' Code "0" needs both a false Check5OkuOver result and a rate of at least 95. A
                ' rate of 94.9, or a true check, sends the flow to the client flag instead.
                shirekojoAnbunKbn = "0"
            Else
                If Not NBool(cmnKomonsakiInfoDr("ShirekojoAnbunKbn")) Then
                    ' When code "0" was not chosen, the client's ShirekojoAnbunKbn flag decides:
                    ' false gives "2" and true gives "1".
                    shirekojoAnbunKbn = "2"
                Else
                    shirekojoAnbunKbn = "1"
                    ' For code "1", a nonzero JunzuruWariai replaces the rate worked out above; a
                    ' zero value leaves that rate in force.
                    If NDec(cmnKomonsakiInfoDr("JunzuruWariai")) <> 0 Then
                        shirekojoRate = NDec(cmnKomonsakiInfoDr("JunzuruWariai"))
                    End If
                End If
            End If

            ' The 16, 19 and 20 groups are zeroed first, so only the group that the chosen code
            ' fills can be nonzero and no earlier value leaks into the totals.
            hyoDr("Fhyo2_2Kingaku16A") = 0
            hyoDr("Fhyo2_2Kingaku16B") = 0
            hyoDr("Fhyo2_2Kingaku16C") = 0

            ' 17 and 18 are kept for code "1" because they are that branch's inputs. Under the
            ' other codes they are cleared, so 17X and 18X come out zero.
            If shirekojoAnbunKbn <> "1" Then
                hyoDr("Fhyo2_2Kingaku17A") = 0
                hyoDr("Fhyo2_2Kingaku17B") = 0
                hyoDr("Fhyo2_2Kingaku17C") = 0
                hyoDr("Fhyo2_2Kingaku18A") = 0
                hyoDr("Fhyo2_2Kingaku18B") = 0
                hyoDr("Fhyo2_2Kingaku18C") = 0
            End If

            hyoDr("Fhyo2_2Kingaku19A") = 0
            hyoDr("Fhyo2_2Kingaku19B") = 0
            hyoDr("Fhyo2_2Kingaku19C") = 0
            hyoDr("Fhyo2_2Kingaku20A") = 0
            hyoDr("Fhyo2_2Kingaku20B") = 0
            hyoDr("Fhyo2_2Kingaku20C") = 0

            Select Case shirekojoAnbunKbn
                Case "0"
                    hyoDr("Fhyo2_2Kingaku16A") = NDec(hyoDr("Fhyo2_2Kingaku15A"))
                    hyoDr("Fhyo2_2Kingaku16B") = NDec(hyoDr("Fhyo2_2Kingaku15B"))
                    hyoDr("Fhyo2_2Kingaku16C") = NDec(hyoDr("Fhyo2_2Kingaku15C"))
                Case "1"
                    ' Example at rate 80: 17A = 1000 and 18A = 2000 give 1000 + 2000 * 80 / 100 =
                    ' 2600.
                    hyoDr("Fhyo2_2Kingaku19A") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku17A")) + (NDec(hyoDr("Fhyo2_2Kingaku18A")) * shirekojoRate / 100), 0)
                    hyoDr("Fhyo2_2Kingaku19B") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku17B")) + (NDec(hyoDr("Fhyo2_2Kingaku18B")) * shirekojoRate / 100), 0)
                    hyoDr("Fhyo2_2Kingaku19C") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku17C")) + (NDec(hyoDr("Fhyo2_2Kingaku18C")) * shirekojoRate / 100), 0)

                Case "2"
                    ' Example: 15A = 5000 at rate 80 gives 5000 * 80 / 100 = 4000.
                    hyoDr("Fhyo2_2Kingaku20A") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku15A")) * shirekojoRate / 100, 0)
                    hyoDr("Fhyo2_2Kingaku20B") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku15B")) * shirekojoRate / 100, 0)
                    hyoDr("Fhyo2_2Kingaku20C") = Math.RoundDown(NDec(hyoDr("Fhyo2_2Kingaku15C")) * shirekojoRate / 100, 0)
            End Select

            ' The 16 to 20 totals are summed for every code. Only the groups the chosen code
            ' filled or kept can add up to a nonzero total.
            hyoDr("Fhyo2_2Kingaku16X") = NDec(hyoDr("Fhyo2_2Kingaku16A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku16B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku16C"))

            '⑰返還等 （国税）,（地方消費税）
            hyoDr("Fhyo2_2Kingaku17X") = NDec(hyoDr("Fhyo2_2Kingaku17A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku17B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku17C"))

            '⑱控除対象仕入（国税）,（地方消費税）
            hyoDr("Fhyo2_2Kingaku18X") = NDec(hyoDr("Fhyo2_2Kingaku18A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku18B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku18C"))

            '⑲控除不足還付額 （国税）（地方消費税）
            hyoDr("Fhyo2_2Kingaku19X") = NDec(hyoDr("Fhyo2_2Kingaku19A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku19B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku19C"))

            '⑳差引税額（国税）（地方消費税）
            hyoDr("Fhyo2_2Kingaku20X") = NDec(hyoDr("Fhyo2_2Kingaku20A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku20B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku20C"))

            '21（再掲）課税売上げにかかる消費税額（国税）
            '21（再掲）課税売上げにかかる消費税額（地方消費税）
            hyoDr("Fhyo2_2Kingaku21X") = NDec(hyoDr("Fhyo2_2Kingaku21A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku21B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku21C"))

            '22（再掲）課税売上げに係る消費税額（国税）
            '22（再掲）課税売上げに係る消費税額（地方消費税）
            hyoDr("Fhyo2_2Kingaku22X") = NDec(hyoDr("Fhyo2_2Kingaku22A")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku22B")) + _
                                         NDec(hyoDr("Fhyo2_2Kingaku22C"))

            '----------------------------------------------------------------------------------
            ' ここからチェック
            ' 国税計算①〜④
            ' 地方計算⑤〜⑧
            ' 国税と地方チェック
            '----------------------------------------------------------------------------------

            Dim _23A_1 As Decimal
            Dim _23B_2 As Decimal
            Dim _23C_3 As Decimal

            ' Each local takes the per-column result of the chosen code, from the 16, 19 or 20
            ' group. That result is the base for the 23 columns.
            Select Case shirekojoAnbunKbn
                Case "0"
                    _23A_1 = NDec(hyoDr("Fhyo2_2Kingaku16A"))
                    _23B_2 = NDec(hyoDr("Fhyo2_2Kingaku16B"))
                    _23C_3 = NDec(hyoDr("Fhyo2_2Kingaku16C"))
                Case "1"
                    _23A_1 = NDec(hyoDr("Fhyo2_2Kingaku19A"))
                    _23B_2 = NDec(hyoDr("Fhyo2_2Kingaku19B"))
                    _23C_3 = NDec(hyoDr("Fhyo2_2Kingaku19C"))
                Case "2"
                    _23A_1 = NDec(hyoDr("Fhyo2_2Kingaku20A"))
                    _23B_2 = NDec(hyoDr("Fhyo2_2Kingaku20B"))
                    _23C_3 = NDec(hyoDr("Fhyo2_2Kingaku20C"))
            End Select

            '国税　控除不足還付税額 -> No2

            If Not NBool(hyoDr("Fhyo2_2Kingaku24AKbn")) Then
                ' 24A is cleared before 23A is worked out, so a refund from an earlier run does
                ' not survive once the new sum is no longer negative. A true 24AKbn keeps the
                ' stored 24A.
                hyoDr("Fhyo2_2Kingaku24A") = 0 '一旦クリア
            End If

            If Not NBool(hyoDr("Fhyo2_2Kingaku23AKbn")) Then

                ' 23A is the chosen result plus 21A and 22A.
                hyoDr("Fhyo2_2Kingaku23A") = _23A_1 + NDec(hyoDr("Fhyo2_2Kingaku21A")) + NDec(hyoDr("Fhyo2_2Kingaku22A"))

                If Not NBool(hyoDr("Fhyo2_2Kingaku24AKbn")) Then
                    ' A negative sum moves into 24A as a positive amount, and 23A becomes zero;
                    ' for example, -500 gives 23A = 0 and 24A = 500. When 24AKbn is true, 23A is
                    ' set to zero whatever the sum.
                    If NDec(hyoDr("Fhyo2_2Kingaku23A")) < 0 Then
                        hyoDr("Fhyo2_2Kingaku24A") = NDec(hyoDr("Fhyo2_2Kingaku23A")) * -1
                        hyoDr("Fhyo2_2Kingaku23A") = 0
                    End If
                Else
                    hyoDr("Fhyo2_2Kingaku23A") = 0
                End If
            End If

            ' 地方　控除不足還付税額 -> No2

            If Not NBool(hyoDr("Fhyo2_2Kingaku24BKbn")) Then
                hyoDr("Fhyo2_2Kingaku24B") = 0 '一旦クリア
            End If

            If Not NBool(hyoDr("Fhyo2_2Kingaku23BKbn")) Then

                ' Column B follows the same steps as column A, holding the sum in a local before
                ' storing it.
                Dim _23B As Decimal = _23B_2 + NDec(hyoDr("Fhyo2_2Kingaku21B")) + NDec(hyoDr("Fhyo2_2Kingaku22B"))

                hyoDr("Fhyo2_2Kingaku23B") = _23B

                If Not NBool(hyoDr("Fhyo2_2Kingaku24BKbn")) Then
                    If NDec(hyoDr("Fhyo2_2Kingaku23B")) < 0 Then
                        hyoDr("Fhyo2_2Kingaku24B") = NDec(hyoDr("Fhyo2_2Kingaku23B")) * -1
                        hyoDr("Fhyo2_2Kingaku23B") = 0
                    End If
                Else
                    hyoDr("Fhyo2_2Kingaku23B") = 0
                End If
            End If

            ' 国税　控除不足還付税額 -> No2

            If Not NBool(hyoDr("Fhyo2_2Kingaku24CKbn")) Then
                hyoDr("Fhyo2_2Kingaku24C") = 0 '一旦クリア
            End If

            If Not NBool(hyoDr("Fhyo2_2Kingaku23CKbn")) Then

                ' Column C repeats these rules with 21C and 22C; 23CKbn and 24CKbn act as their
                ' column A counterparts do.
                hyoDr("Fhyo2_2Kingaku23C") = _23C_3 + NDec(hyoDr("Fhyo2_2Kingaku21C")) + NDec(hyoDr("Fhyo2_2Kingaku22C"))

                If Not NBool(hyoDr("Fhyo2_2Kingaku24CKbn")) Then
                    If NDec(hyoDr("Fhyo2_2Kingaku23C")) < 0 Then
                        hyoDr("Fhyo2_2Kingaku24C") = NDec(hyoDr("Fhyo2_2Kingaku23C")) * -1
                        hyoDr("Fhyo2_2Kingaku23C") = 0
                    End If
                Else
                    hyoDr("Fhyo2_2Kingaku23C") = 0
                End If
            End If

            ' Both totals are taken after any negative sum has moved into the 24 columns, so they
            ' reflect the split values.
            hyoDr("Fhyo2_2Kingaku23X") = NDec(hyoDr("Fhyo2_2Kingaku23A")) + NDec(hyoDr("Fhyo2_2Kingaku23B")) + NDec(hyoDr("Fhyo2_2Kingaku23C"))
            hyoDr("Fhyo2_2Kingaku24X") = NDec(hyoDr("Fhyo2_2Kingaku24A")) + NDec(hyoDr("Fhyo2_2Kingaku24B")) + NDec(hyoDr("Fhyo2_2Kingaku24C"))

            ' 25X only adds 25A, 25B and 25C as they stand in the row; none of them is computed in
            ' this method.
            hyoDr("Fhyo2_2Kingaku25X") = NDec(hyoDr("Fhyo2_2Kingaku25A")) + NDec(hyoDr("Fhyo2_2Kingaku25B")) + NDec(hyoDr("Fhyo2_2Kingaku25C"))

        End If
        ' ==============================================
        ' 中間申告による納付税額の計算(⑲)END
        ' ==============================================

        ' Mod4-end 【テンプレート調整Ｍ】Ｔ＿完The

        'LimitCheck

        ds = DatasetLimitCheck(ds, "T_Shz10PerFhyo2_2Ippan", 99999999999999D, -99999999999999D)

        ' ds is reassigned by the table-wide limit call just above, which gets bounds of plus and
        ' minus 99999999999999. The row is therefore fetched again from the returned DataSet.
        ' KazeiUriageRate then goes through LimitCheck with its own bounds of plus and minus
        ' 999.99.
        Dim fuhyo22Dr1 As DataRow = ds.Tables("T_Shz10PerFhyo2_2Ippan").Rows(0)
        fuhyo22Dr1("KazeiUriageRate") = LimitCheck(fuhyo22Dr1("KazeiUriageRate"), 999.99D, -999.99D)


        ' The DataSet is returned whether or not isF2SecondCalc let the later columns be
        ' recomputed.
        Return ds

    End Function

#End Region

End Class
