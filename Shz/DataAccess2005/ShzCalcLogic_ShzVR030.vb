Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "消費税確定申告書・付表２-３"

  ''' <summary>
  ''' 消費税確定申告書・付表２-３
  ''' </summary>
  ''' <param name="userContext"></param>
  ''' <param name="ds">計算対象データセット</param>
  ''' <returns>計算済データセット</returns>
  ''' <remarks></remarks>
  Public Function ShzVR030Fuhyo23(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

    ' Without the target table nothing is computed and the DataSet comes back untouched; every
    ' other table read below is expected to exist with at least one row, and only that first row
    ' is used.
    If Not ds.Tables.Contains("T_ShzVR030Fhyo2_3Ippan") Then
      Return ds
    End If

    Dim shz030Data As DataRow = ds.Tables("T_ShzVR030Fhyo2_3Ippan").Rows(0)
    Dim commonData As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
    Dim baseData As DataRow = ds.Tables("T_ShzBase").Rows(0)


    ' Source amounts are copied only when HojinKojinKbn is true and both 10% summary tables are
    ' present; otherwise the 1A, 1B, 9A and 9B columns keep whatever the row already holds.
    If NBool(commonData("HojinKojinKbn")) _
        AndAlso ds.Tables.Contains("T_Shz10PerKazeiUriage") _
        AndAlso ds.Tables.Contains("T_Shz10PerKazeiShiire") Then

      Dim shz10PerKazeiUriageData As DataRow = ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
      Dim shz10PerKazeiShiireData As DataRow = ds.Tables("T_Shz10PerKazeiShiire").Rows(0)
      ' Both special-case tables are read regardless of which KeigenTokurei flag is set, so they
      ' must be present whenever this branch runs.
      Dim t05x01x As DataRow = ds.Tables("T_Shz10PerT05x01x").Rows(0)
      Dim t05x02x As DataRow = ds.Tables("T_Shz10PerT05x02x").Rows(0)

      If NBool(shz030Data("Fhyo2_3Kingaku1AKbn")) = False Then
        ' KeigenTokurei5_1Kbn wins over 5_2Kbn; when neither is set, the plain taxable sales
        ' summary supplies the figure.
        If NBool(baseData("KeigenTokurei5_1Kbn")) Then
          '10%適用分
          shz030Data("Fhyo2_3Kingaku1A") = NDec(t05x01x("Kingaku10"))
        ElseIf NBool(baseData("KeigenTokurei5_2Kbn")) Then
          '10%適用分
          shz030Data("Fhyo2_3Kingaku1A") = NDec(t05x02x("Kingaku12"))
        Else
          '10%適用分
          shz030Data("Fhyo2_3Kingaku1A") = NDec(shz10PerKazeiUriageData("KazeiUriageKingaku12"))
        End If
      End If

      If NBool(shz030Data("Fhyo2_3Kingaku1BKbn")) = False Then
        If NBool(baseData("KeigenTokurei5_1Kbn")) Then
          '10%適用分
          shz030Data("Fhyo2_3Kingaku1B") = NDec(t05x01x("Kingaku11"))
        ElseIf NBool(baseData("KeigenTokurei5_2Kbn")) Then
          '10%適用分
          shz030Data("Fhyo2_3Kingaku1B") = NDec(t05x02x("Kingaku13"))
        Else
          '10%適用分
          shz030Data("Fhyo2_3Kingaku1B") = NDec(shz10PerKazeiUriageData("KazeiUriageKingaku13"))
        End If
      End If

      If NBool(shz030Data("Fhyo2_3Kingaku9AKbn")) = False Then
        '10%適用分
        shz030Data("Fhyo2_3Kingaku9A") = NDec(shz10PerKazeiShiireData("KazeiShiireZeikomi12"))
      End If

      If NBool(shz030Data("Fhyo2_3Kingaku9BKbn")) = False Then
        '10%適用分
        shz030Data("Fhyo2_3Kingaku9B") = NDec(shz10PerKazeiShiireData("KazeiShiireZeikomi13"))
      End If

    End If

    shz030Data("Fhyo2_3Kingaku1C") = _
          NDec(shz030Data("Fhyo2_3Kingaku1A")) + _
          NDec(shz030Data("Fhyo2_3Kingaku1B"))

    ' For example, 1C 800,000, 2C 0 and 3C -900,000 give -100,000, which the floor below turns
    ' into 0.
    shz030Data("Fhyo2_3Kingaku4C") = _
          NDec(shz030Data("Fhyo2_3Kingaku1C")) + _
          NDec(shz030Data("Fhyo2_3Kingaku2C")) + _
          NDec(shz030Data("Fhyo2_3Kingaku3C"))

    ' 4C is floored at 0 and 5C takes it. 7C is clamped again, so the ratio never has a negative
    ' numerator or denominator.
    If NDec(shz030Data("Fhyo2_3Kingaku4C")) < 0 Then
      shz030Data("Fhyo2_3Kingaku4C") = 0
    End If

    shz030Data("Fhyo2_3Kingaku5C") = _
          NDec(shz030Data("Fhyo2_3Kingaku4C"))

    shz030Data("Fhyo2_3Kingaku7C") = _
          NDec(shz030Data("Fhyo2_3Kingaku5C")) + _
          NDec(shz030Data("Fhyo2_3Kingaku6C"))

    If NDec(shz030Data("Fhyo2_3Kingaku7C")) < 0 Then
      shz030Data("Fhyo2_3Kingaku7C") = 0
    End If

    ' The ratio is recomputed only while KazeiUriageRateKbn is false; otherwise the stored rate is
    ' used as is for the method choice and the apportionment below.
    If NBool(shz030Data("KazeiUriageRateKbn")) = False Then
      ' 7C can be 0 while 4C is positive when 6C is negative enough; that case yields 100, while
      ' both being 0 yields 0.
      If NDec(shz030Data("Fhyo2_3Kingaku7C")) = 0 Then
        If NDec(shz030Data("Fhyo2_3Kingaku4C")) = 0 Then
          shz030Data("KazeiUriageRate") = 0
        Else
          shz030Data("KazeiUriageRate") = 100
        End If
      Else
        ' For example, 4C 950,000 over 7C 1,000,000 gives 95 before RoundFrom0To100 is applied.
        shz030Data("KazeiUriageRate") = _
            NDec(shz030Data("Fhyo2_3Kingaku4C")) / _
            NDec(shz030Data("Fhyo2_3Kingaku7C")) * _
            100 ' [00]計算式から四捨五入
        shz030Data("KazeiUriageRate") = RoundFrom0To100(NDec(shz030Data("KazeiUriageRate")))
      End If
    End If


    shz030Data("Fhyo2_3Kingaku9C") = _
          NDec(shz030Data("Fhyo2_3Kingaku9A")) + _
          NDec(shz030Data("Fhyo2_3Kingaku9B"))

    ' [01]Round　Floor
    If NBool(shz030Data("Fhyo2_3Kingaku10AKbn")) = False Then
      ' For example, a tax-inclusive 108,000 gives 108,000 * 6.24 / 108 = 6,240; 100,000 gives
      ' 5,777.77…, which RoundDown cuts to 5,777.
      shz030Data("Fhyo2_3Kingaku10A") = _
            RoundDown(NDec(shz030Data("Fhyo2_3Kingaku9A")) * 6.24D / 108, 0)
    End If

    If NBool(shz030Data("Fhyo2_3Kingaku10BKbn")) = False Then
      ' For example, 110,000 * 7.8 / 110 = 7,800.
      shz030Data("Fhyo2_3Kingaku10B") = _
            RoundDown(NDec(shz030Data("Fhyo2_3Kingaku9B")) * 7.8D / 110, 0)
    End If

    shz030Data("Fhyo2_3Kingaku10C") = _
          NDec(shz030Data("Fhyo2_3Kingaku10A")) + _
          NDec(shz030Data("Fhyo2_3Kingaku10B"))

    shz030Data("Fhyo2_3Kingaku11C") = _
          NDec(shz030Data("Fhyo2_3Kingaku11B"))

    ' [02]Round　Digit
    If NBool(shz030Data("Fhyo2_3Kingaku12BKbn")) = False Then
      ' For example, an 11B of 12,345 gives 962.91 before rounding down to 962.
      shz030Data("Fhyo2_3Kingaku12B") = _
            RoundDown(NDec(shz030Data("Fhyo2_3Kingaku11B")) * 7.8D / 100, 0)
    End If

    shz030Data("Fhyo2_3Kingaku12C") = _
          NDec(shz030Data("Fhyo2_3Kingaku12B"))

    shz030Data("Fhyo2_3Kingaku13C") = _
          NDec(shz030Data("Fhyo2_3Kingaku13A")) + _
          NDec(shz030Data("Fhyo2_3Kingaku13B"))

    shz030Data("Fhyo2_3Kingaku14C") = _
          NDec(shz030Data("Fhyo2_3Kingaku14A")) + _
          NDec(shz030Data("Fhyo2_3Kingaku14B"))

    ' This table is read unconditionally, so it must exist even when KeigenTokurei5_3Kbn is off.
    Dim shz10PerT05x03x As DataRow = ds.Tables("T_Shz10PerT05x03x").Rows(0)

    '特例計算区分5(3項)がONである場合、国税額の上段・下段の額欄を特例用金額で設定
    If NBool(baseData("KeigenTokurei5_3Kbn")) Then
      ' Under this special case, 15A and 15B come straight from the special table instead of being
      ' summed; the detail columns feeding the normal sum are zeroed further down.
      shz030Data("Fhyo2_3Kingaku15A") = NDec(shz10PerT05x03x("Kingaku19"))
      shz030Data("Fhyo2_3Kingaku15B") = NDec(shz10PerT05x03x("Kingaku20"))
    Else
      shz030Data("Fhyo2_3Kingaku15A") = _
            NDec(shz030Data("Fhyo2_3Kingaku10A")) + _
            NDec(shz030Data("Fhyo2_3Kingaku13A")) + _
            NDec(shz030Data("Fhyo2_3Kingaku14A"))
      shz030Data("Fhyo2_3Kingaku15B") = _
            NDec(shz030Data("Fhyo2_3Kingaku10B")) + _
            NDec(shz030Data("Fhyo2_3Kingaku12B")) + _
            NDec(shz030Data("Fhyo2_3Kingaku13B")) + _
            NDec(shz030Data("Fhyo2_3Kingaku14B"))
    End If

    shz030Data("Fhyo2_3Kingaku15C") = _
          NDec(shz030Data("Fhyo2_3Kingaku15A")) + _
          NDec(shz030Data("Fhyo2_3Kingaku15B"))


    ' This row supplies the return type and periods that Check5OkuOver needs, together with 1C and
    ' 2C.
    Dim shinkokushoData As DataRow = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)

    ' 消費税消費税率計算
    Dim shzDacCommon As New ShzDacCommon()

    ' 期間が5億超フラグを返却する
    Dim check5OkuOver As Boolean = shzDacCommon.Check5OkuOver(userContext _
        , NStr(shinkokushoData("ShinkokushoKbn")) _
        , shinkokushoData("FromChukanShinkokuKikan") _
        , shinkokushoData("ToChukanShinkokuKikan") _
        , shinkokushoData("FromKazeiKikan") _
        , shinkokushoData("ToKazeiKikan") _
        , NDec(shz030Data("Fhyo2_3Kingaku1C")) _
        , NDec(shz030Data("Fhyo2_3Kingaku2C")) _
        , 0D)

    ' A local copy, so the JunzuruWariai override below affects only the apportionment and never
    ' the stored rate.
    Dim kazeiUriageRate As Decimal = NDec(shz030Data("KazeiUriageRate"))


    Dim hosoku As String
    ' Full deduction ("0") needs both the threshold check to be false and a rate of at least 95;
    ' for example, 94.9 falls through to the ShirekojoAnbunKbn test.
    If check5OkuOver = False _
        AndAlso kazeiUriageRate >= 95 Then
      hosoku = "0"
    ElseIf NBool(commonData("ShirekojoAnbunKbn")) = False Then
      hosoku = "2"
    Else
      hosoku = "1"

      ' A nonzero JunzuruWariai replaces the rate only for method "1"; zero keeps the computed
      ' ratio.
      If NDec(commonData("JunzuruWariai")) <> 0 Then
        '純課税売上割合を適用する
        kazeiUriageRate = NDec(commonData("JunzuruWariai"))
      End If
    End If

    If NBool(baseData("KeigenTokurei5_3Kbn")) Then
      shz030Data("Fhyo2_3Kingaku9A") = 0
      shz030Data("Fhyo2_3Kingaku9B") = 0
      shz030Data("Fhyo2_3Kingaku9C") = 0
      shz030Data("Fhyo2_3Kingaku10A") = 0
      shz030Data("Fhyo2_3Kingaku10B") = 0
      shz030Data("Fhyo2_3Kingaku10C") = 0
      shz030Data("Fhyo2_3Kingaku11B") = 0
      shz030Data("Fhyo2_3Kingaku11C") = 0
      shz030Data("Fhyo2_3Kingaku12B") = 0
      shz030Data("Fhyo2_3Kingaku12C") = 0
      shz030Data("Fhyo2_3Kingaku13A") = 0
      shz030Data("Fhyo2_3Kingaku13B") = 0
      shz030Data("Fhyo2_3Kingaku13C") = 0
      shz030Data("Fhyo2_3Kingaku14A") = 0
      shz030Data("Fhyo2_3Kingaku14B") = 0
      shz030Data("Fhyo2_3Kingaku14C") = 0
    End If

    shz030Data("Fhyo2_3Kingaku16A") = 0
    shz030Data("Fhyo2_3Kingaku16B") = 0

    '個別対応方式以外
    If hosoku <> "1" Then
      'クリア
      shz030Data("Fhyo2_3Kingaku17A") = 0
      shz030Data("Fhyo2_3Kingaku17B") = 0
      shz030Data("Fhyo2_3Kingaku18A") = 0
      shz030Data("Fhyo2_3Kingaku18B") = 0
    End If


    shz030Data("Fhyo2_3Kingaku19A") = 0
    shz030Data("Fhyo2_3Kingaku19B") = 0
    shz030Data("Fhyo2_3Kingaku20A") = 0
    shz030Data("Fhyo2_3Kingaku20B") = 0

    ' 本則課税方式　設定区分
    Select Case hosoku
      Case "0" ' 全額控除
        shz030Data("Fhyo2_3Kingaku16A") = NDec(shz030Data("Fhyo2_3Kingaku15A"))
        shz030Data("Fhyo2_3Kingaku16B") = NDec(shz030Data("Fhyo2_3Kingaku15B"))
      Case "1" ' 個別対応方式
        ' For example, 17A 50,000, 18A 20,000 and a rate of 60 give 50,000 + 12,000 = 62,000.
        shz030Data("Fhyo2_3Kingaku19A") = _
            RoundDown(NDec(shz030Data("Fhyo2_3Kingaku17A")) + _
            ((NDec(shz030Data("Fhyo2_3Kingaku18A")) * kazeiUriageRate) / 100), 0)
        shz030Data("Fhyo2_3Kingaku19B") = _
            RoundDown(NDec(shz030Data("Fhyo2_3Kingaku17B")) + _
            ((NDec(shz030Data("Fhyo2_3Kingaku18B")) * kazeiUriageRate) / 100), 0)
      Case "2" ' 一括比例配分方式
        ' For example, 15A 100,000 at a rate of 80.5 gives 80,500.
        shz030Data("Fhyo2_3Kingaku20A") = _
            RoundDown((NDec(shz030Data("Fhyo2_3Kingaku15A")) * kazeiUriageRate) / 100, 0)
        shz030Data("Fhyo2_3Kingaku20B") = _
            RoundDown((NDec(shz030Data("Fhyo2_3Kingaku15B")) * kazeiUriageRate) / 100, 0)
    End Select
    ' The C totals are built after the Select so they reflect both the cleared and the newly set
    ' A/B values.
    shz030Data("Fhyo2_3Kingaku16C") = _
        NDec(shz030Data("Fhyo2_3Kingaku16A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku16B"))

    shz030Data("Fhyo2_3Kingaku17C") = _
        NDec(shz030Data("Fhyo2_3Kingaku17A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku17B"))

    shz030Data("Fhyo2_3Kingaku18C") = _
        NDec(shz030Data("Fhyo2_3Kingaku18A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku18B"))

    shz030Data("Fhyo2_3Kingaku19C") = _
        NDec(shz030Data("Fhyo2_3Kingaku19A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku19B"))

    shz030Data("Fhyo2_3Kingaku20C") = _
        NDec(shz030Data("Fhyo2_3Kingaku20A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku20B"))


    shz030Data("Fhyo2_3Kingaku21C") = _
        NDec(shz030Data("Fhyo2_3Kingaku21A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku21B"))

    shz030Data("Fhyo2_3Kingaku22C") = _
        NDec(shz030Data("Fhyo2_3Kingaku22A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku22B"))


    Dim kazeiUriageAmount As Decimal = 0 '国税額の課税売上に対応する仕入れ係る消費税額 上段
    Dim kazeiUriageAmount2 As Decimal = 0 '国税額の課税売上に対応する仕入れ係る消費税額 下段

    '国税額の課税売上に対応するの仕入れ係る消費税額
    Select Case hosoku
      Case "0"
        kazeiUriageAmount = NDec(shz030Data("Fhyo2_3Kingaku16A"))
        kazeiUriageAmount2 = NDec(shz030Data("Fhyo2_3Kingaku16B"))
      Case "1"
        kazeiUriageAmount = NDec(shz030Data("Fhyo2_3Kingaku19A"))
        kazeiUriageAmount2 = NDec(shz030Data("Fhyo2_3Kingaku19B"))
      Case "2"
        kazeiUriageAmount = NDec(shz030Data("Fhyo2_3Kingaku20A"))
        kazeiUriageAmount2 = NDec(shz030Data("Fhyo2_3Kingaku20B"))
    End Select

    ' Unless flagged, 25A is cleared so that a figure from an earlier run cannot linger.
    If NBool(shz030Data("Fhyo2_3Kingaku25AKbn")) = False Then
      shz030Data("Fhyo2_3Kingaku25A") = 0
    End If

    If NBool(shz030Data("Fhyo2_3Kingaku24AKbn")) = False Then
      ' For example, an amount of 10,000 with 22A -13,000 and 21A and 23A at 0 gives -3,000, so
      ' 25A becomes 3,000 and 24A becomes 0. If 25AKbn is true, 24A is forced to 0 and the entered
      ' 25A is kept. If 24AKbn is true, 24A is left alone.
      shz030Data("Fhyo2_3Kingaku24A") = _
          kazeiUriageAmount + _
          NDec(shz030Data("Fhyo2_3Kingaku21A")) + _
          NDec(shz030Data("Fhyo2_3Kingaku22A")) + _
          NDec(shz030Data("Fhyo2_3Kingaku23A"))
      If NBool(shz030Data("Fhyo2_3Kingaku25AKbn")) = False Then
        If NDec(shz030Data("Fhyo2_3Kingaku24A")) < 0 Then
          shz030Data("Fhyo2_3Kingaku25A") = NDec(shz030Data("Fhyo2_3Kingaku24A")) * -1
          shz030Data("Fhyo2_3Kingaku24A") = 0
        End If
      Else
        shz030Data("Fhyo2_3Kingaku24A") = 0
      End If
    End If


    If NBool(shz030Data("Fhyo2_3Kingaku25BKbn")) = False Then
      shz030Data("Fhyo2_3Kingaku25B") = 0
    End If

    If NBool(shz030Data("Fhyo2_3Kingaku24BKbn")) = False Then
      ' Same rule as the A side, driven by kazeiUriageAmount2.
      shz030Data("Fhyo2_3Kingaku24B") = _
          kazeiUriageAmount2 + _
          NDec(shz030Data("Fhyo2_3Kingaku21B")) + _
          NDec(shz030Data("Fhyo2_3Kingaku22B")) + _
          NDec(shz030Data("Fhyo2_3Kingaku23B"))
      If NBool(shz030Data("Fhyo2_3Kingaku25BKbn")) = False Then
        If NDec(shz030Data("Fhyo2_3Kingaku24B")) < 0 Then
          shz030Data("Fhyo2_3Kingaku25B") = NDec(shz030Data("Fhyo2_3Kingaku24B")) * -1
          shz030Data("Fhyo2_3Kingaku24B") = 0
        End If
      Else
        shz030Data("Fhyo2_3Kingaku24B") = 0
      End If
    End If

    ' These totals come last, so they see the final 24 and 25 values after any negative has been
    ' moved.
    shz030Data("Fhyo2_3Kingaku23C") = _
        NDec(shz030Data("Fhyo2_3Kingaku23A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku23B"))
    shz030Data("Fhyo2_3Kingaku24C") = _
        NDec(shz030Data("Fhyo2_3Kingaku24A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku24B"))
    shz030Data("Fhyo2_3Kingaku25C") = _
        NDec(shz030Data("Fhyo2_3Kingaku25A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku25B"))
    shz030Data("Fhyo2_3Kingaku26C") = _
        NDec(shz030Data("Fhyo2_3Kingaku26A")) + _
        NDec(shz030Data("Fhyo2_3Kingaku26B"))

    ' [03]Round
    shz030Data("KazeiUriageRate") = _
        RoundDown(NDec(shz030Data("KazeiUriageRate")), 2)

    ' The method choice and apportionment above used the rate before its two-decimal truncation.
    ' The limit checks below reach this same row again through ds.
    shz030Data = Nothing

    ' Every column of the table is checked against ±99,999,999,999,999, and the rate is then
    ' checked separately against the narrower ±999.99.
    ds = DatasetLimitCheck(ds, "T_ShzVR030Fhyo2_3Ippan", 99999999999999D, -99999999999999D)

    ' 4桁以上のため、100%を超える可能性あり
    ds.Tables("T_ShzVR030Fhyo2_3Ippan").Rows(0)("KazeiUriageRate") = _
        LimitCheck(ds.Tables("T_ShzVR030Fhyo2_3Ippan").Rows(0)("KazeiUriageRate"), 999.99D, -999.99D)

    ' The caller receives the DataSet returned by DatasetLimitCheck, after the separate rate
    ' check.
    Return ds

  End Function

#End Region

End Class
