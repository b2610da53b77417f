' Fills the consumption-tax 附表２－１ (一般用) report form. OutputEdit opens the CorShz10PerFuhyo21 form,
' picks which layers to show from the report kind, then runs PositionSetting and EditDataSet
' before closing the form. EditDataSet copies the first row of three tables carried in info.Data
' (client master, return, and 附表２－１) into typed datasets. It then writes the taxable period, a
' name and each amount column to form fields of the same names. Amounts go through RSetFormat with
' comma-grouped patterns, and two rows switch pattern depending on whether related amounts are
' zero.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Text

Public Class Shz10PerFuhyo21IppanOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 様式出力設定
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' The form is opened before the Try, so the Finally only runs, and FormClose is only
        ' called, once FormOpen has returned without throwing.
        report.FormOpen("CorShz10PerFuhyo21", False)

        Try

            ' Only the three listed report kinds change layers; any other ReportSyurui value falls
            ' through with no LayerSet call. Layers A and B are shared by all three, with E added
            ' for 原稿 and F for 集計表.
            Select Case info.ReportSyurui
                Case ReportSyurui.仮受, ReportSyurui.仮払
                    report.LayerSet("A,B")
                Case ReportSyurui.原稿
                    report.LayerSet("A,B,E")
                Case ReportSyurui.集計表
                    report.LayerSet("A,B,F")
            End Select

            ' Layers are chosen first, then positions, then data, all on the form opened above.
            PositionSetting(report, info)
            EditDataSet(report, info)

        Finally
            ' Runs both on success and on an exception from the layer, position or data steps, so
            ' this method does not leave the form open.
            report.FormClose()

        End Try
    End Sub

    '------------------------------------------------------------------
    'データのセット
    '------------------------------------------------------------------
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Byte limit, counted in Shift_JIS, above which the name is written to the DaihyoshaName
        ' field instead of DAIHYO.
        Const nameLen As Integer = 36   '名称の許容バイト数

        ' Despite the comment, this holds a Shift_JIS byte count, not a character count.
        Dim len As Integer  '文字数
        ' Pattern chosen at run time for the 4F and 7F amounts.
        Dim F_Frmat As String
        Dim DaiTxt As String

        'データセットの初期化
        Dim dataKomonsakiInfo As New ShzKomonsakiInfoData()     '顧問先マスタ
        ' Each Merge copies the named table from info.Data into a typed dataset so its columns can
        ' be read through typed rows; info.Data must hold all three tables.
        dataKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        ' Only the first row of each table is used; an empty table makes this index throw.
        Dim komonsakiRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = dataKomonsakiInfo.M_CmmKomonsakiInfo(0)             '顧問先

        Dim dataShinkoku As New Shz10PerShinkokushoIppanData()  '申告書
        dataShinkoku.Merge(info.Data.Tables("T_Shz10PerShinkokushoIppan"))
        ' The return row supplies the taxable-period dates and the name flags. The client row
        ' supplies HojinKojinKbn, the fallback names and the 準ずる割合 settings used at the end.
        Dim shinkokushoRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = dataShinkoku.T_Shz10PerShinkokushoIppan(0)          '申告書

        Dim dataFuhyou As New Shz10PerFhyo2_1IppanData()     '附表２－１（一般用）
        dataFuhyou.Merge(info.Data.Tables("T_Shz10PerFhyo2_1Ippan"))
        Dim fuhyou21Row As Shz10PerFhyo2_1IppanData.T_Shz10PerFhyo2_1IppanRow = dataFuhyou.T_Shz10PerFhyo2_1Ippan(0)         '附表２－１（一般用）

        '年月　自（現在設定）（期間）
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkokushoRow.NFromKazeiKikan)

        '年月　至（現在設定）（期間）
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkokushoRow.NToKazeiKikan)


        ''屋号及び代表者の設定
        If komonsakiRow.HojinKojinKbn = False Then
            ' For an individual (HojinKojinKbn False), the trade name is used when YagoKbn is set
            ' and the client name otherwise. DaiTxt is assigned on every path, so the byte count
            ' below always has a value.
            If shinkokushoRow.YagoKbn = True Then
                '個人の場合は「屋号」を設定
                DaiTxt = shinkokushoRow.Yago
            Else
                '個人の場合は「顧問先名」を設定
                DaiTxt = komonsakiRow.KomonsakiName
            End If
        Else
            ' For a corporation YagoKbn is ignored, and DaihyoshaNameKbn picks the return's
            ' representative name over the one in the client master.
            If shinkokushoRow.DaihyoshaNameKbn = True Then
                '法人の場合は「申告書代表者名」を設定
                DaiTxt = shinkokushoRow.DaihyoshaName
            Else
                '法人の場合は「顧問先　代表者名」を設定
                DaiTxt = komonsakiRow.DaihyoshaName
            End If

        End If

        '漢字とかなの文字数を取得
        Dim UnicodeEncoding As Encoding = Encoding.GetEncoding("Shift_Jis")
        ' Counting bytes rather than Length makes full-width characters weigh double. For example,
        ' 18 kanji give 36 bytes and print in DAIHYO, while 19 kanji give 38 bytes and go to
        ' DaihyoshaName; half-width characters count one byte each.
        len = UnicodeEncoding.GetByteCount(DaiTxt)

        ' A name of exactly 36 bytes still goes to DAIHYO. Only one of the two fields receives the
        ' name; the other is not set.
        If len <= nameLen Then
            '名称が印字可能バイト数以下の場合
            report.Text("DAIHYO", DaiTxt)
        Else
            '名称が印字可能バイト数を超える場合
            report.Text("DaihyoshaName", DaiTxt)
        End If

        '１.課税標準額に対する消費税額の計算
        report.Text("Fhyo2_1Kingaku1X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku1X, "##,###,###,###,###", 19))
        ' Every amount is passed with width 19, one more than the 18 characters of the pattern.
        ' Each form field name matches the row column it is read from, with the X, D, E and F
        ' suffixes kept.
        report.Text("Fhyo2_1Kingaku1D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku1D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku1E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku1E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku1F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku1F, "##,###,###,###,###", 19))

        '２.返還等対価に係る税額
        report.Text("Fhyo2_1Kingaku2F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku2F, "##,###,###,###,###", 19))

        '３.貸倒れに係る税額
        report.Text("Fhyo2_1Kingaku3F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku3F, "##,###,###,###,###", 19))

        '４. 控除対象仕入税額の計算の基礎となる消費税額
        If fuhyou21Row.Fhyo2_1Kingaku1F = 0 AndAlso fuhyou21Row.Fhyo2_1Kingaku2F <> 0 Then
            ' The first branch and the Else give the same pattern, so 4F uses the trailing-0
            ' pattern unless 1F, 2F and 3F are all zero. For example, 1F=0, 2F=0 and 3F=500 fails
            ' both tests and reaches Else.
            F_Frmat = "##,###,###,###,##0"
        ElseIf fuhyou21Row.Fhyo2_1Kingaku1F = 0 AndAlso fuhyou21Row.Fhyo2_1Kingaku2F = 0 AndAlso fuhyou21Row.Fhyo2_1Kingaku3F = 0 Then
            ' The all-# pattern is picked only when all three amounts are zero. It differs from
            ' the other pattern only in its last placeholder.
            F_Frmat = "##,###,###,###,###"
        Else
            F_Frmat = "##,###,###,###,##0"
        End If

        ' 4F alone uses the pattern chosen above; the surrounding amounts keep the fixed all-#
        ' pattern.
        report.Text("Fhyo2_1Kingaku4F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku4F, F_Frmat, 19))

        '2012/02/17 add start
        report.Text("Fhyo2_1Kingaku5F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku5F, "##,###,###,###,###", 19))

        ' ５－２. 課税売上割合変動時の調整後
        report.Text("Fhyo2_1Kingaku6F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku6F, "##,###,###,###,###", 19))

        ' F_Frmat is reassigned for 7F, using the all-# pattern only when 5F and 6F are both zero.
        ' For example, 5F=0 with 6F=1200 gives the trailing-0 pattern.
        If fuhyou21Row.Fhyo2_1Kingaku5F = 0 AndAlso fuhyou21Row.Fhyo2_1Kingaku6F = 0 Then
            F_Frmat = "##,###,###,###,###"
        Else
            F_Frmat = "##,###,###,###,##0"
        End If

        '７. 控除対象仕入税額の計算式(<3>=<1>-<2>) または (<3>+<6>=<1>-<2>+<5>)

        report.Text("Fhyo2_1Kingaku7F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku7F, F_Frmat, 19))

        ' ６－２.課税売上割合
        If fuhyou21Row.KazeiUriageRate <> 0 Then

            ' The rate uses a two-decimal pattern whose six characters equal the width. A zero
            ' rate skips this call and leaves the field unset.
            report.Text("KazeiUriageRate", RSetFormat(fuhyou21Row.KazeiUriageRate, "##0.00", 6))

        End If

        'Ａ.課税売上げに係る消費税額　'⑧	課税標準額
        report.Text("Fhyo2_1Kingaku9X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku9X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku9D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku9D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku9E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku9E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku9F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku9F, "##,###,###,###,###", 19))

        '⑨	対価返還等に係る税額　'⑨	対価返還等に係る税額
        report.Text("Fhyo2_1Kingaku10X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku10X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku10D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku10D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku10E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku10E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku10F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku10F, "##,###,###,###,###", 19))

        'Ｂ.貸倒回収額
        report.Text("Fhyo2_1Kingaku11X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku11X, "##,###,###,###,###", 19))
        ' Rows 11 and 12 write only the X, E and F columns; no D field is set for them.
        report.Text("Fhyo2_1Kingaku11E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku11E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku11F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku11F, "##,###,###,###,###", 19))

        'Ｃ.売上げの返還等対価に係る税額の計算の基礎となる消費税額
        report.Text("Fhyo2_1Kingaku12X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku12X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku12E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku12E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku12F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku12F, "##,###,###,###,###", 19))

        'Ｄ．売上割り戻し等に係る消費税額　'課税売上げに係る消費税額
        report.Text("Fhyo2_1Kingaku13X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku13X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku13D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku13D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku13E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku13E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku13F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku13F, "##,###,###,###,###", 19))

        '『合計欄』Ｃ．売上割り戻し等に係る消費税額 'Ｃ.売上げの返還等対価に係る税額の計算の基礎となる消費税額
        report.Text("Fhyo2_1Kingaku14X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku14X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku14D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku14D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku14E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku14E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku14F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku14F, "##,###,###,###,###", 19))

        '{課税売上げに係る消費税額<7><14>（下様式）　'**課税売上げに係る消費税額(8)-(9)
        report.Text("Fhyo2_1Kingaku15X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku15X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku15D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku15D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku15E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku15E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku15F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku15F, "##,###,###,###,###", 19))

        '<15>	貸倒れに係る消費税額
        report.Text("Fhyo2_1Kingaku16X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku16X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku16D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku16D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku16E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku16E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku16F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku16F, "##,###,###,###,###", 19))

        'Ｅ．課税貸倒れ額
        report.Text("Fhyo2_1Kingaku17X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku17X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku17D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku17D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku17E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku17E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku17F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku17F, "##,###,###,###,###", 19))

        'Ｆ.売上げの返還等に係る税額の計算の基礎となる消費税額
        report.Text("Fhyo2_1Kingaku18X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku18X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku18D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku18D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku18E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku18E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku18F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku18F, "##,###,###,###,###", 19))

        'Ｇ．売上割戻し等に係る対価返還等に係る全額
        report.Text("Fhyo2_1Kingaku19X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku19X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku19D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku19D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku19E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku19E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku19F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku19F, "##,###,###,###,###", 19))

        '『合計欄』Ｆ．売上割り戻し等に係る消費税額 'Ｆ.売上げの返還等に係る税額の計算の基礎となる消費税額
        report.Text("Fhyo2_1Kingaku20X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku20X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku20D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku20D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku20E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku20E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku20F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku20F, "##,###,###,###,###", 19))

        'Ａ−Ｅ+Ｆ（下様式）'売上げの額の合計額に係る消費税額
        report.Text("Fhyo2_1Kingaku21X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku21X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku21D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku21D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku21E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku21E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku21F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku21F, "##,###,###,###,###", 19))

        '＊	１(1) &4構造に伴う入力箇所の追加　2013.9.3
        'Ｈ.仕入れに係る税額
        report.Text("Fhyo2_1Kingaku22X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku22X, "##,###,###,###,###", 19))
        ' Rows 22 to 25 use the same four columns, pattern and width as rows 13 to 21.
        report.Text("Fhyo2_1Kingaku22D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku22D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku22E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku22E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku22F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku22F, "##,###,###,###,###", 19))

        'Ｉ.控除対象外消費税額等
        report.Text("Fhyo2_1Kingaku23X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku23X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku23D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku23D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku23E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku23E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku23F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku23F, "##,###,###,###,###", 19))

        'J.売上対価の返還等に係る消費税額
        report.Text("Fhyo2_1Kingaku24X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku24X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku24D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku24D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku24E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku24E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku24F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku24F, "##,###,###,###,###", 19))

        ' 課税売上割合に準ずる割合の適用を受ける場合　課税仕入れに係る消費税額
        report.Text("Fhyo2_1Kingaku25X", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku25X, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku25D", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku25D, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku25E", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku25E, "##,###,###,###,###", 19))
        report.Text("Fhyo2_1Kingaku25F", RSetFormat(fuhyou21Row.Fhyo2_1Kingaku25F, "##,###,###,###,###", 19))

        '2012/02/17 add end

        '###1208 Start
        '個別対応方式に準ずる場合
        If komonsakiRow.ShirekojoAnbunKbn = True Then
            ' The note is printed only when ShirekojoAnbunKbn is set and JunzuruWariai is
            ' non-zero. The ratio is formatted with the five-character two-decimal pattern at
            ' width 5 and placed at {0} in the fixed sentence.
            If komonsakiRow.JunzuruWariai <> 0 Then
                report.Text("Junzuruwariai", _
                            String.Format( _
                            "※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。",
                            RSetFormat(komonsakiRow.JunzuruWariai, "#0.00", 5)))
            End If
        End If
        '###1208 End

        'メモリ開放
        dataKomonsakiInfo.Dispose()
        ' The three typed datasets are released only after every field is written. None of the
        ' rows read from them are used past this point.
        dataKomonsakiInfo = Nothing
        dataShinkoku.Dispose()
        dataShinkoku = Nothing
        dataFuhyou.Dispose()
        dataFuhyou = Nothing

    End Sub

End Class
