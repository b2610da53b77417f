' Fills the separate capital-gains stage-two sheet. OutputEdit picks one of two form layouts from
' the e-Tax flag, selects print layers by report kind, applies base-class positioning and then
' calls EditDataSet, closing the form in a Finally block. EditDataSet copies three source tables
' (client info, the simplified return and the stage-two amounts) into typed datasets and reads the
' first row of each. It then writes the tax period, the representative name, formatted amounts and
' circle marks to named form fields. Many amount fields go through SetReportMoneyText, which
' leaves zero blank unless one of a set of related amounts is nonzero.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
''' <summary>
''' 申告 - 第2表１枚（分離譲渡所得の金額）帳票を編集するクラス.
''' </summary>
''' <remarks></remarks>
Public Class Shz8PerFuhyo5OutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 申告 - 第２表１枚（分離譲渡所得の金額）帳票出力処理.
    ''' </summary>
    ''' <param name="report">出力先のレポートオブジェクト</param>
    ''' <param name="info">印刷対象の印刷出力情報</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The e-Tax flag on the shared ReportCommonInfo instance decides which form is opened, and
        ' the field names written below are then sent to whichever of the two forms is open.
        If ReportCommonInfo.Instance.Etax Then
            report.FormOpen("CORZA46G", False)
        Else
            report.FormOpen("CorShz8PerFuhyo5", False)
        End If
        ' --------------------------------------
        '  レポート制御処理を行う箇所
        ' --------------------------------------
        Try
            ' Report kinds other than the four listed call no LayerSet, so the form keeps the
            ' layer selection it was opened with; the blank PDF variant shares layers A and B with
            ' the plain PDF kind.
            Select Case info.ReportSyurui
                Case ReportSyurui.PDFKakunou, ReportSyurui.SyomenBlankPDFKakunou
                    report.LayerSet("A,B")
                Case ReportSyurui.SyomenPDFKakunou
                    report.LayerSet("A,B,E")
                Case ReportSyurui.SyomenPrint
                    report.LayerSet("A,B,F")
            End Select
            ' ''ポジション設定
            PositionSetting(report, info)

            ' ''データセット
            EditDataSet(report, info)

        Finally
            ' FormClose runs in Finally, so the form opened above is closed even when positioning
            ' or data setting throws.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' データセット.
    ''' </summary>
    ''' <param name="report">出力先のレポートオブジェクト</param>
    ''' <param name="info">印刷対象の印刷出力情報</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' This is the byte limit for the representative name, measured in Shift_JIS, where most
        ' full-width characters count as two bytes: 18 such characters (36 bytes) still fit, while
        ' 19 (38 bytes) overflow to the alternate field.
        Const TEXTLINES_NAME As Integer = 36
        Dim iByteSize As Integer
        Dim DaihyousyaName As String
        Dim sjis As System.Text.Encoding
        'データセットオブジェクトを作成しデータをマージ処理
        Dim KomonDs As New ShzKomonsakiInfoData
        ' Merge copies the passed table into the typed dataset so that the typed row properties
        ' can be used; indexing row 0 here and for the two tables below requires each table to
        ' hold at least one row, otherwise the index throws.
        KomonDs.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim KomonInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = KomonDs.M_CmmKomonsakiInfo(0)

        '確定申告書A様式
        Dim ds As New Shz8PerShinkokushoKaniData
        ds.Merge(info.Data.Tables("T_Shz8perShinkokushoKani"))
        Dim shinkoku As Shz8PerShinkokushoKaniData.T_Shz8perShinkokushoKaniRow = ds.T_Shz8perShinkokushoKani(0)

        '第2表（分離譲渡所得の金額)
        Dim fy5Ds As New Shz8PerFhyo5KaniData
        fy5Ds.Merge(info.Data.Tables("T_Shz8perFhyo5Kani"))
        Dim fuhyo5 As Shz8PerFhyo5KaniData.T_Shz8perFhyo5KaniRow = fy5Ds.T_Shz8perFhyo5Kani(0)

        '課税期間（自）
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shinkoku.NFromKazeiKikan)
        '課税期間（至）
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shinkoku.NToKazeiKikan)

        '代表者情報
        '法人：代表者名を表示
        If KomonInfo.HojinKojinKbn = False Then
            '個人
            If shinkoku.YagoKbn = True Then
                ' When HojinKojinKbn is False, the name is the return's trade name if YagoKbn is
                ' set, and otherwise the client name. When it is True, the name is the return's
                ' own representative name if DaihyoshaNameKbn is set, and otherwise the client
                ' record's representative name.
                DaihyousyaName = shinkoku.Yago
            Else
                DaihyousyaName = KomonInfo.KomonsakiName
            End If
        Else
            '法人
            If shinkoku.DaihyoshaNameKbn = True Then
                DaihyousyaName = shinkoku.DaihyoshaName
            Else
                DaihyousyaName = KomonInfo.DaihyoshaName
            End If
        End If
        ' The name is measured in Shift_JIS bytes rather than in characters because half-width
        ' characters count as one byte and full-width ones as two.
        sjis = System.Text.Encoding.GetEncoding("Shift_Jis")
        iByteSize = sjis.GetByteCount(DaihyousyaName)
        ' Names within the limit go to DAIHYO and longer ones to DaihyoshaName, so exactly one of
        ' the two fields receives text.
        If iByteSize <= TEXTLINES_NAME Then

            report.Text("DAIHYO", DaihyousyaName)
        Else
            report.Text("DaihyoshaName", DaihyousyaName)
        End If

        '一般株式等に係る譲渡所得等（短期）
        report.Text("FY52-SIN1(2)", RSetFormat(fuhyo5.Fhyo5Kingaku1, "##,###,###,###,###", 19))
        '一般株式等に係る譲渡所得等（長_軽減）
        report.Text("FY52-SIN2(2)", RSetFormat(fuhyo5.Fhyo5Kingaku2, "##,###,###,###,###", 19))
        '一般株式等に係る譲渡所得等（長_所得税）
        report.Text("FY52-SIN3(2)", RSetFormat(fuhyo5.Fhyo5Kingaku3, "##,###,###,###,###", 19))
        '一般株式等に係る譲渡所得等（長_所得税）
        report.Text("FY52-SIN4(2)", RSetFormat(fuhyo5.Fhyo5Kingaku4, "##,###,###,###,###", 19))
        '上場株式等に係る譲渡所得等（短期）
        ' 非表示項目 事業内容が入力されていない場合 (かつ 所得分類３（復興特別所得税）に対応する金額がない場合) 
        If KomonInfo.JigyoKbn1 = False Then
            ' Each of the marks CIRCLE5-90, -70, -60 and -50 is shown only when its matching flag
            ' (JigyoKbn1, 3, 4 or 5) is True, Fhyo5Kingaku5 is nonzero and JigyobunruiKbn is
            ' False. Every other combination hides the mark, so each mark is set explicitly on
            ' every call.
            report.Visible("CIRCLE5-90", False)
        Else
            If fuhyo5.Fhyo5Kingaku5 = 0 Then
                report.Visible("CIRCLE5-90", False)
            Else
                If KomonInfo.JigyobunruiKbn = False Then
                    report.Visible("CIRCLE5-90", True)
                Else
                    report.Visible("CIRCLE5-90", False)
                End If
            End If
        End If
        ' 非表示項目 事業内容が入力されていない場合 (かつ 所得分類３（復興特別所得税）に対応する金額がない場合) 
        If KomonInfo.JigyoKbn1 = False AndAlso KomonInfo.JigyoKbn2 = False AndAlso KomonInfo.JigyoKbn3 = False AndAlso
           KomonInfo.JigyoKbn4 = False AndAlso KomonInfo.JigyoKbn5 = False AndAlso fuhyo5.Fhyo5Kingaku5 <> 0 AndAlso KomonInfo.JigyobunruiKbn = False Then
            ' CIRCLE5-80 has an extra path. When all five JigyoKbn flags are False, Fhyo5Kingaku5
            ' is nonzero and JigyobunruiKbn is False, it is shown even though JigyoKbn2 is False.
            ' For example, all flags False with Kingaku5 = 1,000 shows only this mark among the
            ' five, and JigyoKbn2 True with the same amount also shows it through the inner
            ' branches.
            report.Visible("CIRCLE5-80", True)
        Else
            If KomonInfo.JigyoKbn2 = False Then
                report.Visible("CIRCLE5-80", False)
            Else
                If fuhyo5.Fhyo5Kingaku5 = 0 Then
                    report.Visible("CIRCLE5-80", False)
                Else
                    If KomonInfo.JigyobunruiKbn = False Then
                        report.Visible("CIRCLE5-80", True)
                    Else
                        report.Visible("CIRCLE5-80", False)
                    End If
                End If
            End If
        End If
        ' 非表示項目 事業内容が入力されていない場合 (かつ 所得分類３（復興特別所得税）に対応する金額がない場合) 
        If KomonInfo.JigyoKbn3 = False Then
            report.Visible("CIRCLE5-70", False)
        Else
            If fuhyo5.Fhyo5Kingaku5 = 0 Then
                report.Visible("CIRCLE5-70", False)
            Else
                If KomonInfo.JigyobunruiKbn = False Then
                    report.Visible("CIRCLE5-70", True)
                Else
                    report.Visible("CIRCLE5-70", False)
                End If
            End If
        End If
        ' 非表示項目 事業内容が入力されていない場合 (かつ 所得分類３（復興特別所得税）に対応する金額がない場合) 
        If KomonInfo.JigyoKbn4 = False Then
            report.Visible("CIRCLE5-60", False)
        Else
            If fuhyo5.Fhyo5Kingaku5 = 0 Then
                report.Visible("CIRCLE5-60", False)
            Else
                If KomonInfo.JigyobunruiKbn = False Then
                    report.Visible("CIRCLE5-60", True)
                Else
                    report.Visible("CIRCLE5-60", False)
                End If
            End If
        End If
        ' 非表示項目 事業内容が入力されていない場合 (かつ 所得分類３（復興特別所得税）に対応する金額がない場合) 
        If KomonInfo.JigyoKbn5 = False Then
            report.Visible("CIRCLE5-50", False)
        Else
            If fuhyo5.Fhyo5Kingaku5 = 0 Then
                report.Visible("CIRCLE5-50", False)
            Else
                If KomonInfo.JigyobunruiKbn = False Then
                    report.Visible("CIRCLE5-50", True)
                Else
                    report.Visible("CIRCLE5-50", False)
                End If
            End If
        End If
        ' Amounts written directly with the all-# pattern get no zero-forcing. Only
        ' SetReportMoneyText swaps in the pattern ending in 0, and it does so only when one of its
        ' condition amounts is nonzero.
        report.Text("FY52-SIN5(2)", RSetFormat(fuhyo5.Fhyo5Kingaku5, "##,###,###,###,###", 19))
        '上場株式等に係る譲渡所得等（長_適用税率＿５％）
        SetReportMoneyText(report, "FY52-SIN6(2)", fuhyo5.Fhyo5KazeiUriage6,
                            fuhyo5.Fhyo5KazeiUriage6,
                            fuhyo5.Fhyo5KazeiUriage7,
                            fuhyo5.Fhyo5KazeiUriage8,
                            fuhyo5.Fhyo5KazeiUriage9,
                            fuhyo5.Fhyo5KazeiUriage10,
                            fuhyo5.Fhyo5KazeiUriage11)
        '（2）課税の譲渡所得等の金額 譲渡（イ）
        SetReportMoneyText(report, "FY52-SIN7(2)", fuhyo5.Fhyo5KazeiUriage7, fuhyo5.Fhyo5KazeiUriage7)
        '（2）課税の譲渡所得等の金額 譲渡（イ） 換算率(分離短期用)
        If Not fuhyo5.Fhyo5KazeiUriage7 = 0 Then
            ' The rate beside each of the taxable amounts 7 to 11 is written only when that amount
            ' is nonzero, so a zero amount leaves its rate field empty. The "##0.0" pattern keeps
            ' one decimal place, so a rate of 78 becomes 78.0.
            report.Text("FY52-SIN7-WAR(2)", RSetFormat(fuhyo5.Fhyo5UriageRate7, "##0.0", 5))
        End If

        '（2）課税の譲渡所得等の金額 譲渡（ロ）
        SetReportMoneyText(report, "FY52-SIN8(2)", fuhyo5.Fhyo5KazeiUriage8, fuhyo5.Fhyo5KazeiUriage8)
        '（2）課税の譲渡所得等の金額 譲渡（ロ） 換算率(分離短期用)
        If Not fuhyo5.Fhyo5KazeiUriage8 = 0 Then
            report.Text("FY52-SIN8-WAR(2)", RSetFormat(fuhyo5.Fhyo5UriageRate8, "##0.0", 5))
        End If


        '（2）課税の譲渡所得等の金額 譲渡（ハ）（長_５％_所得税）
        SetReportMoneyText(report, "FY52-SIN9(2)", fuhyo5.Fhyo5KazeiUriage9, fuhyo5.Fhyo5KazeiUriage9)
        '（2）課税の譲渡所得等の金額 譲渡（ハ）（長_５％_所得税） 換算率(分離短期用)
        If Not fuhyo5.Fhyo5KazeiUriage9 = 0 Then
            report.Text("FY52-SIN9-WAR(2)", RSetFormat(fuhyo5.Fhyo5UriageRate9, "##0.0", 5))
        End If

        '（2）課税の譲渡所得等の金額 譲渡（ニ）（長_５％_譲渡住民税）
        SetReportMoneyText(report, "FY52-SIN10(2)", fuhyo5.Fhyo5KazeiUriage10, fuhyo5.Fhyo5KazeiUriage10)
        '（2）課税の譲渡所得等の金額 譲渡（ニ）（長_５％_譲渡住民税）
        If Not fuhyo5.Fhyo5KazeiUriage10 = 0 Then
            report.Text("FY52-SIN10-WAR(2)", RSetFormat(fuhyo5.Fhyo5UriageRate10, "##0.0", 5))
        End If

        '（2）課税の譲渡所得等の金額 譲渡（ホ）（長_５％_復_所得税）
        SetReportMoneyText(report, "FY52-SIN11(2)", fuhyo5.Fhyo5KazeiUriage11, fuhyo5.Fhyo5KazeiUriage11)
        '（2）課税の譲渡所得等の金額 譲渡（ホ）（長_５％_復_所得税）
        If Not fuhyo5.Fhyo5KazeiUriage11 = 0 Then
            report.Text("FY52-SIN11-WAR(2)", RSetFormat(fuhyo5.Fhyo5UriageRate11, "##0.0", 5))
        End If

        '上場株式等に係る譲渡所得等（長_能動的なもの_所得税）
        SetReportMoneyText(report, "FY52-SIN12(2)", fuhyo5.Fhyo5Shouhizei12,
                           fuhyo5.Fhyo5KazeiUriage6,
                           fuhyo5.Fhyo5KazeiUriage7,
                           fuhyo5.Fhyo5KazeiUriage8,
                           fuhyo5.Fhyo5KazeiUriage9,
                           fuhyo5.Fhyo5KazeiUriage10,
                           fuhyo5.Fhyo5KazeiUriage11,
                           fuhyo5.Fhyo5Shouhizei13,
                           fuhyo5.Fhyo5Shouhizei14,
                           fuhyo5.Fhyo5Shouhizei15,
                           fuhyo5.Fhyo5Shouhizei16,
                           fuhyo5.Fhyo5Shouhizei17)
        '上場株式等に係る譲渡所得等（短期_所得税）
        SetReportMoneyText(report, "FY52-SIN13(2)", fuhyo5.Fhyo5Shouhizei13, fuhyo5.Fhyo5KazeiUriage7)
        '上場株式等に係る譲渡所得等（短期_譲渡住民税）
        SetReportMoneyText(report, "FY52-SIN14(2)", fuhyo5.Fhyo5Shouhizei14, fuhyo5.Fhyo5KazeiUriage8)
        '上場株式等に係る譲渡所得等（長_所得税）
        SetReportMoneyText(report, "FY52-SIN15(2)", fuhyo5.Fhyo5Shouhizei15, fuhyo5.Fhyo5KazeiUriage9)
        '上場株式等に係る譲渡所得等（長_譲渡住民税）
        SetReportMoneyText(report, "FY52-SIN16(2)", fuhyo5.Fhyo5Shouhizei16, fuhyo5.Fhyo5KazeiUriage10)
        '上場株式等に係る譲渡所得等（長_復_所得税）
        SetReportMoneyText(report, "FY52-SIN17(2)", fuhyo5.Fhyo5Shouhizei17, fuhyo5.Fhyo5KazeiUriage11)
        '先物取引に係る雑所得等（一般先物取引に係る雑所得等の金額）
        report.Text("FY52-SIN18(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu18, "##,###,###,###,###", 19))
        '先物取引に係る雑所得等（金区分）
        Select Case fuhyo5.Fhyo5Sanshutsu19MinashiKbn
            ' The codes "1" to "5" in Fhyo5Sanshutsu19MinashiKbn each show exactly one of
            ' CIRCLE19-90, -80, -70, -60 and -50, in that order, and hide the other four. Any
            ' other value hides all five.
            Case "1"
                report.Visible("CIRCLE19-90", True) 'F9
                report.Visible("CIRCLE19-80", False)
                report.Visible("CIRCLE19-70", False)
                report.Visible("CIRCLE19-60", False)
                report.Visible("CIRCLE19-50", False)
            Case "2"
                report.Visible("CIRCLE19-90", False) 'F9
                report.Visible("CIRCLE19-80", True)
                report.Visible("CIRCLE19-70", False)
                report.Visible("CIRCLE19-60", False)
                report.Visible("CIRCLE19-50", False)
            Case "3"
                report.Visible("CIRCLE19-90", False) 'F9
                report.Visible("CIRCLE19-80", False)
                report.Visible("CIRCLE19-70", True)
                report.Visible("CIRCLE19-60", False)
                report.Visible("CIRCLE19-50", False)
            Case "4"
                report.Visible("CIRCLE19-90", False) 'F9
                report.Visible("CIRCLE19-80", False)
                report.Visible("CIRCLE19-70", False)
                report.Visible("CIRCLE19-60", True)
                report.Visible("CIRCLE19-50", False)
            Case "5"
                report.Visible("CIRCLE19-90", False) 'F9
                report.Visible("CIRCLE19-80", False)
                report.Visible("CIRCLE19-70", False)
                report.Visible("CIRCLE19-60", False)
                report.Visible("CIRCLE19-50", True)
            Case Else
                report.Visible("CIRCLE19-90", False) 'F9
                report.Visible("CIRCLE19-80", False)
                report.Visible("CIRCLE19-70", False)
                report.Visible("CIRCLE19-60", False)
                report.Visible("CIRCLE19-50", False)
        End Select
        '先物取引に係る雑所得等（金額）
        report.Text("FY52-SIN19(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu19, "##,###,###,###,###", 19))
        '先物取引に係る雑所得等（産出または成立した日から譲渡した日までの保有期間１年以下8分の2または5分の2）
        report.Text("FY52-SIN20(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu20, "##,###,###,###,###", 19))
        '先物取引に係る雑所得等（その他8分の2または5分の2）
        report.Text("FY52-SIN21(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu21, "##,###,###,###,###", 19))
        '先物取引に係る雑所得等（産出または成立した日から譲渡した日までの保有期間１年を超え2年以下8分の2）
        report.Text("FY52-SIN22(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu22, "##,###,###,###,###", 19))
        '先物取引に係る雑所得等（その他8分の2）
        report.Text("FY52-SIN23(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu23, "##,###,###,###,###", 19))
        '先物取引に係る雑所得等（産出または成立した日から譲渡した日までの保有期間１年を超え2年以下5分の2）
        report.Text("FY52-SIN24(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu24, "##,###,###,###,###", 19))
        '先物取引に係る雑所得等（その他5分の2）
        report.Text("FY52-SIN25(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu25, "##,###,###,###,###", 19))
        'フォーム．FY52-SIN26(2)	金額（Ｆ９．小数点なし．整数７桁目まで．３桁ごと区切り．）	譲渡所得の申告書第一表．08(2).1-3-2 短期（千円未満四捨五入）
        report.Text("FY52-SIN26(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu26, "##,###,###,###,###", 19))
        'フォーム．FY52-SIN27(2)	金額（Ｆ９．小数点なし．整数７桁目まで．３桁ごと区切り．）		'譲渡所得の申告書第一表．08(4).1-3-2 長（千円未満四捨五入）
        report.Text("FY52-SIN27(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu27, "##,###,###,###,###", 19))
        'フォーム．FY52-SIN28(2)	金額（Ｆ９．小数点なし．整数７桁目まで．３桁ごと区切り．）	譲渡所得の申告書第一表．08(6).1-3-2 短期（千円未満四捨五入）
        report.Text("FY52-SIN28(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu28, "##,###,###,###,###", 19))
        'フォーム．FY52-SIN29(2)	金額（Ｆ９．小数点なし．整数７桁目まで．３桁ごと区切り．）		'譲渡所得の申告書第一表．08(8).1-3-2 長（千円未満四捨五入）
        report.Text("FY52-SIN29(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu29, "##,###,###,###,###", 19))
        'フォーム．FY52-SIN30(2)	金額（Ｆ９．小数点なし．整数７桁目まで．３桁ごと区切り．）		'給与所得以外の所得金額
        report.Text("FY52-SIN30(2)", RSetFormat(fuhyo5.Fhyo5Sanshutsu30, "##,###,###,###,###", 19))

        ' The datasets are disposed and cleared only on the normal path, after every field has
        ' been written; the rows read from them are not used past this point.
        KomonDs.Dispose()
        KomonDs = Nothing

        ds.Dispose()
        ds = Nothing

        fy5Ds.Dispose()
        fy5Ds = Nothing

    End Sub

    ''' <summary>
    ''' ０出力しない、または条件の金額にゼロ以外がある場合にゼロ出力する設定です.
    ''' </summary>
    ''' <param name="report">出力先のレポートオブジェクト</param>
    ''' <param name="targetObjectName">項目名称</param>
    ''' <param name="moneyValue">金額</param>
    ''' <param name="zeroOutputConditionValue">ゼロ出力条件の金額（１つでもゼロ以外があればゼロを出力します）</param>
    ''' <remarks></remarks>
    Private Overloads Sub SetReportMoneyText(ByVal report As EngineBase,
                                             ByVal targetObjectName As String,
                                             ByVal moneyValue As Decimal,
                                             ByVal ParamArray zeroOutputConditionValue As Decimal())
        ' The printed amount is moneyValue with negatives raised to 0, while
        ' zeroOutputConditionValue alone decides whether a zero is printed or left blank.
        Dim workValue As Decimal
        Dim payFormat As String
        workValue = moneyValue
        ' Because of this clamp, a negative amount never prints as negative. It prints as 0 when
        ' any condition value is nonzero, and the negative amount itself counts when it is in the
        ' list; otherwise the field is blank. For example, SIN7 passes Uriage7 as its own
        ' condition, so Uriage7 = -300 prints 0.
        If workValue < 0 Then
            workValue = 0
        End If
        payFormat = "##,###,###,###,###"

        ' Any returns True as soon as one value is nonzero; for an empty ParamArray it returns
        ' False and zero stays blank. SIN6 lists Uriage6 to 11, and SIN12 adds Shouhizei13 to 17.
        ' For example, SIN6 = 0 with Uriage9 = 500 prints 0 rather than a blank.
        If zeroOutputConditionValue.Any(Function(x) x <> 0) Then
            payFormat = "##,###,###,###,##0"
        End If
        report.Text(targetObjectName, RSetFormat(workValue, payFormat, 19))
    End Sub
End Class
