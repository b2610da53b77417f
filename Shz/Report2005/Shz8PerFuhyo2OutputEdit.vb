'************************************************************************************************
'* クラス名      ：Shz8PerFuhyo2OutputEdit(財務処理・消８プレオフッシャー
'*                ：ンＦｏｒｍ２へ出力編集の内容を記述するクラス)
'* 機能          ：（現在確定申告では未使用の帳票編集）
'* 備考          ：なし
'************************************************************************************************
Public Class Shz8PerFuhyo2OutputEdit
    Inherits Framework.Report.Engine.EditBase

    '************************************************************************************************
    '* メソッド名    ：Shz8PerFuhyo2OutputEdit
    '* 機能          ：コンストラクタ
    '* 戻り値        ：なし
    '* 備考          ：旧Ctor.vb
    '************************************************************************************************
    Public Sub New()

        ' This constructor only runs EditBase's parameterless constructor. The class keeps no
        ' fields of its own, so every call works solely from its arguments.
        MyBase.New()

    End Sub

    '************************************************************************************************
    '* メソッド名    ：OutputEdit
    '* 機能          ：帳票への出力編集を行う
    '* 戻り値        ：なし
    '* 備考          ：旧OutputEdit.vb
    '************************************************************************************************
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, _
        ByVal info As Framework.Report.Engine.OutputInfoItem)

        'フォームオープン（消８プレ様式）
        report.FormOpen("CorShz8PerFuhyo2", False)

        ' FormOpen stays outside the Try, so FormClose in the Finally runs only for an opened
        ' form. It still runs when PositionSetting or EditDataSet throws.
        Try

            '各様式毎レイヤ設定
            Select Case info.ReportSyurui
                ' Layer choice matches the Fuhyo2_2 editor: A and B for every matched kind, plus E
                ' or F for the two later cases. A ReportSyurui value not listed here calls no
                ' LayerSet.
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
    '* 備考          ：旧Shz8PerFuhyo2OutputEdit.vb
    '***********************************************************************************************
    Private Sub EditDataSet(ByVal report As Framework.Report.Engine.EngineBase, _
        ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' Only row 0 of each merged table is read. An empty table makes that index throw before
        ' anything reaches the form.
        Dim Shz8perFhyo2Ippan As Data2005.Shz8perFhyo2IppanData
        Dim Shz8perFhyo2IppanRow As Data2005.Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow

        Dim Shz8PerShinkokushoIppan As Data2005.Shz8perShinkokushoIppanData
        Dim Shz8PerShinkokushoIppanRow As Data2005.Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow

        Dim ShzKomonsakiInfo As Data2005.ShzKomonsakiInfoData
        Dim ShzKomonsakiInfoRow As Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

        Dim strLen As Integer
        Dim encod As System.Text.Encoding
        Dim str As String
        Dim Format As String

        ' Merge copies each named table out of info.Data into a typed set, so its columns can be
        ' read as typed properties.
        ShzKomonsakiInfo = New Data2005.ShzKomonsakiInfoData
        ShzKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        ShzKomonsakiInfoRow = ShzKomonsakiInfo.M_CmmKomonsakiInfo(0)

        Shz8PerShinkokushoIppan = New Data2005.Shz8perShinkokushoIppanData
        Shz8PerShinkokushoIppan.Merge(info.Data.Tables("T_Shz8perShinkokushoIppan"))
        Shz8PerShinkokushoIppanRow = Shz8PerShinkokushoIppan.T_Shz8perShinkokushoIppan(0)

        Shz8perFhyo2Ippan = New Data2005.Shz8perFhyo2IppanData
        Shz8perFhyo2Ippan.Merge(info.Data.Tables("T_Shz8perFhyo2Ippan"))

        ' Amounts 1 to 9 go to FY22-SIN1(2) through FY22-SIN9(2), while amounts 10 to 22 go to
        ' FY22-SIN11(2) through FY22-SIN23(2). No FY22-SIN10(2) field is written. Each amount
        ' keeps the same "(2)" suffix.
        Shz8perFhyo2IppanRow = Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0)

        '(消８プレ)課税期間(自)_その他
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", Shz8PerShinkokushoIppanRow.NFromKazeiKikan)

        '(消８プレ)課税期間(至)_その他
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", Shz8PerShinkokushoIppanRow.NToKazeiKikan)

        '事業者名
        If ShzKomonsakiInfoRow.HojinKojinKbn = False Then
            ' When HojinKojinKbn is False, YagoKbn chooses between the declaration row's Yago and
            ' the master row's KomonsakiName.
            If Shz8PerShinkokushoIppanRow.YagoKbn = True Then
                str = Shz8PerShinkokushoIppanRow.Yago  '法人の場合、屋号名
            Else
                str = ShzKomonsakiInfoRow.KomonsakiName '個人の場合、作成者名
            End If

        Else
            ' When HojinKojinKbn is True, DaihyoshaNameKbn chooses between the declaration row's
            ' DaihyoshaName and the master row's DaihyoshaName.
            If Shz8PerShinkokushoIppanRow.DaihyoshaNameKbn = True Then
                str = Shz8PerShinkokushoIppanRow.DaihyoshaName  '法人の場合、依頼先の代表者名
            Else
                str = ShzKomonsakiInfoRow.DaihyoshaName '個人の場合、作成者名
            End If

        End If

        ' The byte count is taken in Shift_JIS, where full-width characters count 2 and ASCII
        ' counts 1. Example: "ABC株式会社" is 3 + 8 = 11 bytes and goes to DAIHYO, while 20 kanji make
        ' 40 bytes and go to DaihyoshaName.
        encod = System.Text.Encoding.GetEncoding("Shift_Jis")
        strLen = encod.GetByteCount(str)

        If strLen <= 36 Then
            report.Text("DAIHYO", str)
        Else
            report.Text("DaihyoshaName", str)
        End If

        '消８プレ  課税売上に係る消費税額（１）
        report.Text("FY22-SIN1(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku1, "##,###,###,###,###", 19))

        '消８プレ  貸倒れに係る消費税額（２）
        report.Text("FY22-SIN2(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku2, "##,###,###,###,###", 19))

        '消８プレ  返還等対価に係る税額（３）
        report.Text("FY22-SIN3(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku3, "##,###,###,###,###", 19))

        ' When amounts 1, 2 and 3 are all zero, row 4 uses the all-# mask, which renders zero as
        ' nothing in .NET-style custom formats. Otherwise the trailing-0 mask prints a zero row 4
        ' as 0. Example: amounts 0, 0 and 300 select the trailing-0 mask.
        If Shz8perFhyo2IppanRow.Fhyo2Kingaku1 = 0 AndAlso Shz8perFhyo2IppanRow.Fhyo2Kingaku2 = 0 AndAlso Shz8perFhyo2IppanRow.Fhyo2Kingaku3 = 0 Then
            Format = "##,###,###,###,###"
        Else
            Format = "##,###,###,###,##0"
        End If
        '消８プレ  控除対象仕入税額の計算の基礎となる消費税額（４）
        report.Text("FY22-SIN4(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku4, Format, 19))

        '消８プレ  控除税額小計(５)
        report.Text("FY22-SIN5(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku5, "##,###,###,###,###", 19))

        '消８プレ  控除不足還付税額(６)
        report.Text("FY22-SIN6(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku6, "##,###,###,###,###", 19))

        ' Row 7 switches to the trailing-0 mask as soon as amount 5 or amount 6 is nonzero. Only
        ' both being zero leaves a zero row 7 blank.
        If Shz8perFhyo2IppanRow.Fhyo2Kingaku5 <> 0 OrElse Shz8perFhyo2IppanRow.Fhyo2Kingaku6 <> 0 Then
            Format = "##,###,###,###,##0"
        Else
            Format = "##,###,###,###,###"
        End If

        '消８プレ  差引税額(７)
        report.Text("FY22-SIN7(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku7, Format, 19))

        '消８プレ  課税売上割合が95%未満の場合
        If Shz8perFhyo2IppanRow.KazeiUriageRate <> 0 Then
            '消８プレ  課税売上割合（付表２-２(5)）
            report.Text("FY22-URIWARI", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.KazeiUriageRate, "##0.00", 6))
        End If

        '消８プレ  事業区分別の集計（課税資産の譲渡等の対価の額の合計額(課税売上げにつ
        '消８プレ  き税抜き経理方式を適用する場合には、(1)から（4)に掲げる金額の合計額に
        '消８プレ  係る対価の額の合計額)）（８）
        report.Text("FY22-SIN8(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku8, "##,###,###,###,###", 19))


        '消８プレ  控除対象仕入税額（９）
        report.Text("FY22-SIN9(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku9, "##,###,###,###,###", 19))


        '消８プレ  変換に係る消費税額（１０）
        report.Text("FY22-SIN11(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku10, "##,###,###,###,###", 19))

        '消８プレ  仕入に係る消費税額（１１）
        report.Text("FY22-SIN12(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku11, "##,###,###,###,###", 19))

        '消８プレ  貸倒れに係る消費税額（１２）
        report.Text("FY22-SIN13(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku12, "##,###,###,###,###", 19))

        '消８プレ  返還等対価に係る税額（１３）
        report.Text("FY22-SIN14(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku13, "##,###,###,###,###", 19))

        '消８プレ  地方消費税の課税標準となる消費税額（１４）
        report.Text("FY22-SIN15(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku14, "##,###,###,###,###", 19))

        '消８プレ  控除対象仕入税額（１５）
        report.Text("FY22-SIN16(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku15, "##,###,###,###,###", 19))

        '消８プレ  控除不足還付税額（１６）
        report.Text("FY22-SIN17(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku16, "##,###,###,###,###", 19))


        '消８プレ  差引税額（１７）
        report.Text("FY22-SIN18(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku17, "##,###,###,###,###", 19))


        '消８プレ  譲渡割額（１８）
        report.Text("FY22-SIN19(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku18, "##,###,###,###,###", 19))

        '消８プレ  課税仕入れに係る消費税額（１９）
        report.Text("FY22-SIN20(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku19, "##,###,###,###,###", 19))

        '消８プレ  貸倒れに係る消費税額（２０）
        report.Text("FY22-SIN21(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku20, "##,###,###,###,###", 19))

        '消８プレ  返還に係る消費税額（２１）
        report.Text("FY22-SIN22(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku21, "##,###,###,###,###", 19))

        '消８プレ  地方消費税の課税標準となる消費税額（２２）
        report.Text("FY22-SIN23(2)", Framework.Library.Strings.RSetFormat(Shz8perFhyo2IppanRow.Fhyo2Kingaku22, "##,###,###,###,###", 19))

        ' The footnote is written only when ShirekojoAnbunKbn is set and JunzuruWariai is nonzero.
        ' With the "#0.00" mask at width 5, a rate of 66.6 appears as 66.60 in the sentence.
        If ShzKomonsakiInfoRow.ShirekojoAnbunKbn AndAlso ShzKomonsakiInfoRow.JunzuruWariai <> 0 Then
            report.Text("FY22-JYNZURU", String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", Framework.Library.Strings.RSetFormat(ShzKomonsakiInfoRow.JunzuruWariai, "#0.00", 5)))
        End If

        ' Disposal comes after the final report.Text call, because every row read above belongs to
        ' one of these three sets.
        ShzKomonsakiInfo.Dispose()
        ShzKomonsakiInfo = Nothing


        Shz8PerShinkokushoIppan.Dispose()
        Shz8PerShinkokushoIppan = Nothing


        Shz8perFhyo2Ippan.Dispose()
        Shz8perFhyo2Ippan = Nothing

    End Sub

End Class
