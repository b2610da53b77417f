'************************************************************************************************
'* クラス名      ：Shz8PerFuhyo22OutputEdit(財務処理・消８プレオフッシャー
'*                ：ンＦｏｒｍ２－２へ出力編集の内容を記述するクラス)
'* 機能          ：（現在確定申告では未使用の帳票編集）
'* 備考          ：なし
'************************************************************************************************
Public Class Shz8PerFuhyo22OutputEdit
    Inherits Framework.Report.Engine.EditBase

    '************************************************************************************************
    '* メソッド名    ：OutputEdit
    '* 機能          ：帳票への出力編集を行う
    '* 戻り値        ：なし
    '* 備考          ：旧OutputEdit.vb
    '************************************************************************************************
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, _
        ByVal info As Framework.Report.Engine.OutputInfoItem)

        'フォームオープン（消８プレ様式）
        report.FormOpen("CorShz8PerFuhyo22", False)

        ' FormOpen sits outside the Try, so FormClose runs only after the form has opened. From
        ' then on it runs even when PositionSetting or EditDataSet throws, which keeps each open
        ' paired with a close.
        Try

            '各様式毎レイヤ設定
            Select Case info.ReportSyurui
                ' ReportSyurui picks the layer set. Every matched case keeps layers A and B, and
                ' the two later cases add E or F. Any other kind matches no Case, so LayerSet is
                ' not called before positioning and data output.
                Case Framework.Report.Engine.ReportSyurui.SEIGYOMEISHO, Framework.Report.Engine.ReportSyurui.SONOTA
                    'レイヤ設定（白紙）
                    report.LayerSet("A,B")
                Case Framework.Report.Engine.ReportSyurui.SHIMEKESEKKEI_FUKUSHIKI
                    'レイヤ設定（白紙）
                    report.LayerSet("A,B,E")
                Case Framework.Report.Engine.ReportSyurui.HANKAKU
                    'レイヤ設定（白紙）
                    report.LayerSet("A,B,F")
            End Select

            '帳票位置の設定
            PositionSetting(report, info)

            '帳票へ印刷をする処理
            EditDataSet(report, info)

        Finally

            'フォームクローズ（消８プレ様式の設定）
            report.FormClose()

        End Try

    End Sub

    '***********************************************************************************************
    '* メソッド名    ：EditDataSet
    '* 機能          ：帳票にデータを出力する処理を行う
    '* 戻り値        ：なし
    '* 備考          ：旧Shz8PerFuhyo22OutputEdit.vb
    '***********************************************************************************************
    Private Sub EditDataSet(ByVal report As Framework.Report.Engine.EngineBase, _
        ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' Each typed dataset below is paired with one row variable. EditDataSet reads only row 0
        ' of each table and ignores any further rows.
        Dim Shz8perFhyo2_2Ippan As Data2005.Shz8perFhyo2_2IppanData
        Dim Shz8perFhyo2_2IppanRow As Data2005.Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow

        Dim Shz8PerShinkokushoIppan As Data2005.Shz8perShinkokushoIppanData
        Dim Shz8PerShinkokushoIppanRow As Data2005.Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow

        Dim ShzKomonsakiInfo As Data2005.ShzKomonsakiInfoData
        Dim ShzKomonsakiInfoRow As Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

        ' strLen, encod and str serve only to choose which name field receives the business name.
        ' Format holds the mask chosen separately for rows 4 and 7.
        Dim strLen As Integer
        Dim encod As System.Text.Encoding
        Dim str As String
        Dim Format As String

        ' Merge copies the M_CmmKomonsakiInfo table from the shared info.Data into this typed set
        ' so its columns read as typed properties. If that table has no rows, the (0) index throws
        ' before anything is written, and the exception leaves through OutputEdit's Finally.
        ShzKomonsakiInfo = New Data2005.ShzKomonsakiInfoData
        ShzKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        ShzKomonsakiInfoRow = ShzKomonsakiInfo.M_CmmKomonsakiInfo(0)

        ' The declaration row supplies both taxation period dates, plus the flags and names used
        ' to pick the business name below.
        Shz8PerShinkokushoIppan = New Data2005.Shz8perShinkokushoIppanData
        Shz8PerShinkokushoIppan.Merge(info.Data.Tables("T_Shz8perShinkokushoIppan"))
        Shz8PerShinkokushoIppanRow = Shz8PerShinkokushoIppan.T_Shz8perShinkokushoIppan(0)

        ' Every amount written on this form, and KazeiUriageRate, comes from row 0 of this
        ' form-specific table.
        Shz8perFhyo2_2Ippan = New Data2005.Shz8perFhyo2_2IppanData
        Shz8perFhyo2_2Ippan.Merge(info.Data.Tables("T_Shz8perFhyo2_2Ippan"))

        Shz8perFhyo2_2IppanRow = Shz8perFhyo2_2Ippan.T_Shz8perFhyo2_2Ippan(0)

        '(消８プレ)課税期間(自)_その他
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", Shz8PerShinkokushoIppanRow.NFromKazeiKikan)

        '(消８プレ)課税期間(至)_その他
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", Shz8PerShinkokushoIppanRow.NToKazeiKikan)

        '事業者名
        If ShzKomonsakiInfoRow.HojinKojinKbn = False Then
            ' With HojinKojinKbn False, the declaration row's Yago is used when YagoKbn is set.
            ' Otherwise the master row's KomonsakiName is used.
            If Shz8PerShinkokushoIppanRow.YagoKbn = True Then
                str = Shz8PerShinkokushoIppanRow.Yago  '法人の場合、屋号名
            Else
                str = ShzKomonsakiInfoRow.KomonsakiName '個人の場合、作成者名
            End If

        Else
            ' With HojinKojinKbn True, the declaration row's DaihyoshaName wins when
            ' DaihyoshaNameKbn is set. Otherwise the master row's DaihyoshaName is used. So each
            ' flag decides between a declaration-level and a master-level name.
            If Shz8PerShinkokushoIppanRow.DaihyoshaNameKbn = True Then
                str = Shz8PerShinkokushoIppanRow.DaihyoshaName  '法人の場合、依頼先の代表者名
            Else
                str = ShzKomonsakiInfoRow.DaihyoshaName '個人の場合、作成者名
            End If

        End If

        ' Length is measured in Shift_JIS bytes, not characters. Full-width characters count 2
        ' bytes, while ASCII and half-width katakana count 1. The 36-byte limit therefore fits 18
        ' full-width or 36 half-width characters.
        encod = System.Text.Encoding.GetEncoding("Shift_Jis")
        strLen = encod.GetByteCount(str)

        ' Example: a name of 18 kanji is 36 bytes and goes to DAIHYO, while 19 kanji is 38 bytes
        ' and goes to DaihyoshaName. Exactly one of the two fields is filled.
        If strLen <= 36 Then
            report.Text("DAIHYO", str)
        Else
            report.Text("DaihyoshaName", str)
        End If

        '10%適用分
        '消８プレ  課税売上に係る消費税額（１）
        report.Text("ZeiritsuA(1)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku1A, "##,###,###,###,###", 19))

        ' Field names follow the amount columns. Fhyo2_2KingakuNX is written to ZeiritsuX(N) when
        ' X is A, B or C, and to GokeiD(N) when X is D. Row 1 fills all four columns, while rows 2
        ' to 7 fill only the D column.
        report.Text("ZeiritsuB(1)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku1B, "##,###,###,###,###", 19))
        ' The mask holds 14 digit placeholders and 4 separators. The widest grouped value,
        ' 99,999,999,999,999, is 18 characters, one less than the width of 19 passed alongside.
        report.Text("ZeiritsuC(1)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku1C, "##,###,###,###,###", 19))

        '消８プレ  貸倒れに係る消費税額（２）
        report.Text("GokeiD(1)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku1D, "##,###,###,###,###", 19))
        ' Rows 2 and 3 are written before the row 4 mask is chosen. The choice below reads 1D, 2D
        ' and 3D directly from the row, so the order of these writes does not affect it.
        report.Text("GokeiD(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku2D, "##,###,###,###,###", 19))

        '消８プレ  返還等対価に係る税額（３）
        report.Text("GokeiD(3)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku3D, "##,###,###,###,###", 19))

        ' The two masks differ only in the last placeholder. In .NET-style custom numeric formats,
        ' an all-# mask renders zero as nothing, while a trailing 0 prints 0. Example: 1D=0, 2D=0,
        ' 3D=0 keeps a zero 4D blank, but with 3D=500 a zero 4D prints as 0.
        If Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku1D = 0 AndAlso Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku2D = 0 AndAlso Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku3D = 0 Then
            Format = "##,###,###,###,###"
        Else
            Format = "##,###,###,###,##0"
        End If
        '消８プレ  控除対象仕入税額の計算の基礎となる消費税額（４）
        report.Text("GokeiD(4)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku4D, Format, 19))

        '消８プレ  控除税額小計(５)
        report.Text("GokeiD(5)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku5D, "##,###,###,###,###", 19))

        '消８プレ  控除不足還付税額(６)
        report.Text("GokeiD(6)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku6D, "##,###,###,###,###", 19))

        ' Row 7 gets the trailing-0 mask once either 5D or 6D is nonzero. If both are zero, the
        ' all-# mask is used. Example: 5D=0 and 6D=1200 selects the trailing-0 mask, so a zero 7D
        ' still shows 0.
        If Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku5D <> 0 OrElse Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku6D <> 0 Then
            Format = "##,###,###,###,##0"
        Else
            Format = "##,###,###,###,###"
        End If

        '消８プレ  差引税額(７)
        report.Text("GokeiD(7)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku7D, Format, 19))

        '消８プレ  課税売上割合が95%未満の場合
        If Shz8perFhyo2_2IppanRow.KazeiUriageRate <> 0 Then
            '消８プレ  課税売上割合（付表２-２(5)）
            report.Text("KazeiUriageWariai", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.KazeiUriageRate, "##0.00", 6))
        End If

        '消８プレ  事業区分別の集計（課税資産の譲渡等の対価の額の合計額(課税売上げにつ
        '消８プレ  き税抜き経理方式を適用する場合には、(1)から（4)に掲げる金額の合計額に
        '消８プレ  係る対価の額の合計額)）（８）
        report.Text("ZeiritsuA(8)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku8A, "##,###,###,###,###", 19))
        ' Every row from 8 through 22 fills all four columns A, B, C and D with the all-# mask.
        ' Unlike rows 4 and 7, no amount in these rows ever takes the trailing-0 mask.
        report.Text("ZeiritsuB(8)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku8B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(8)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku8C, "##,###,###,###,###", 19))
        report.Text("GokeiD(8)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku8D, "##,###,###,###,###", 19))


        '消８プレ  控除対象仕入税額（９）
        report.Text("ZeiritsuA(9)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku9A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(9)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku9B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(9)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku9C, "##,###,###,###,###", 19))
        report.Text("GokeiD(9)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku9D, "##,###,###,###,###", 19))


        '消８プレ  変換に係る消費税額（１０）
        report.Text("ZeiritsuA(10)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku10A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(10)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku10B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(10)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku10C, "##,###,###,###,###", 19))
        ' Each GokeiD value is printed exactly as stored. This method never adds A, B and C to
        ' obtain D, so the data must already carry a consistent D column.
        report.Text("GokeiD(10)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku10D, "##,###,###,###,###", 19))

        '消８プレ  仕入に係る消費税額（１１）
        report.Text("ZeiritsuA(11)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku11A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(11)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku11B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(11)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku11C, "##,###,###,###,###", 19))
        report.Text("GokeiD(11)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku11D, "##,###,###,###,###", 19))

        '消８プレ  貸倒れに係る消費税額（１２）
        report.Text("ZeiritsuA(12)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku12A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(12)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku12B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(12)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku12C, "##,###,###,###,###", 19))
        report.Text("GokeiD(12)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku12D, "##,###,###,###,###", 19))


        '消８プレ  返還等対価に係る税額（１３）
        report.Text("ZeiritsuA(13)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku13A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(13)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku13B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(13)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku13C, "##,###,###,###,###", 19))
        report.Text("GokeiD(13)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku13D, "##,###,###,###,###", 19))


        '消８プレ  地方消費税の課税標準となる消費税額（１４）
        report.Text("ZeiritsuA(14)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku14A, "##,###,###,###,###", 19))
        ' Rows 14 and 22 repeat the same column pattern as rows 8 to 13. The only difference
        ' between any two of these rows is the row number in the field name and property.
        report.Text("ZeiritsuB(14)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku14B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(14)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku14C, "##,###,###,###,###", 19))
        report.Text("GokeiD(14)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku14D, "##,###,###,###,###", 19))

        '消８プレ  控除対象仕入税額（１５）
        report.Text("ZeiritsuA(15)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku15A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(15)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku15B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(15)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku15C, "##,###,###,###,###", 19))
        report.Text("GokeiD(15)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku15D, "##,###,###,###,###", 19))

        '消８プレ  控除不足還付税額（１６）
        report.Text("ZeiritsuA(16)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku16A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(16)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku16B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(16)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku16C, "##,###,###,###,###", 19))
        report.Text("GokeiD(16)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku16D, "##,###,###,###,###", 19))

        '消８プレ  差引税額（１７）
        report.Text("ZeiritsuA(17)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku17A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(17)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku17B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(17)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku17C, "##,###,###,###,###", 19))
        report.Text("GokeiD(17)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku17D, "##,###,###,###,###", 19))

        '消８プレ  譲渡割額（１８）
        report.Text("ZeiritsuA(18)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku18A, "##,###,###,###,###", 19))
        ' To add or move a row, both the Fhyo2_2KingakuNX property and the ZeiritsuX(N) or
        ' GokeiD(N) field name must change together, because the form is addressed by field name
        ' alone.
        report.Text("ZeiritsuB(18)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku18B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(18)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku18C, "##,###,###,###,###", 19))
        report.Text("GokeiD(18)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku18D, "##,###,###,###,###", 19))

        '消８プレ  課税仕入れに係る消費税額（１９）
        report.Text("ZeiritsuA(19)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku19A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(19)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku19B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(19)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku19C, "##,###,###,###,###", 19))
        report.Text("GokeiD(19)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku19D, "##,###,###,###,###", 19))

        '消８プレ  貸倒れに係る消費税額（２０）
        report.Text("ZeiritsuA(20)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku20A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(20)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku20B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(20)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku20C, "##,###,###,###,###", 19))
        report.Text("GokeiD(20)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku20D, "##,###,###,###,###", 19))

        '消８プレ  返還に係る消費税額（２１）
        report.Text("ZeiritsuA(21)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku21A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(21)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku21B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(21)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku21C, "##,###,###,###,###", 19))
        report.Text("GokeiD(21)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku21D, "##,###,###,###,###", 19))

        '消８プレ  地方消費税の課税標準となる消費税額（２２）
        report.Text("ZeiritsuA(22)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku22A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(22)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku22B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(22)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku22C, "##,###,###,###,###", 19))
        ' Row 22 is the last amount row. Nothing after it totals or cross-checks the amounts; only
        ' the optional footnote and disposal follow.
        report.Text("GokeiD(22)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2_2IppanRow.Fhyo2_2Kingaku22D, "##,###,###,###,###", 19))


        ' The footnote appears only when ShirekojoAnbunKbn is set and JunzuruWariai is nonzero.
        ' The rate uses the "#0.00" mask at width 5, so, for example, 87.5 becomes 87.50 inside
        ' the sentence.
        If ShzKomonsakiInfoRow.ShirekojoAnbunKbn AndAlso ShzKomonsakiInfoRow.JunzuruWariai <> 0 Then
            report.Text("Junzuruwariai", String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", Framework.Library.Strings.RSetFormat(ShzKomonsakiInfoRow.JunzuruWariai, "#0.00", 5)))
        End If

        ' The three typed sets are disposed only after the last report.Text call, because the row
        ' variables above still point into them. Any new output must be added before this point.
        ShzKomonsakiInfo.Dispose()
        ShzKomonsakiInfo = Nothing


        Shz8PerShinkokushoIppan.Dispose()
        Shz8PerShinkokushoIppan = Nothing


        Shz8perFhyo2_2Ippan.Dispose()
        Shz8perFhyo2_2Ippan = Nothing

    End Sub

End Class
