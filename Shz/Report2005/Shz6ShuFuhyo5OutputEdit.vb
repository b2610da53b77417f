' Fills one consumption tax schedule form from three data tables carried in info.Data. OutputEdit
' opens the form and picks its layers from the report kind. It then calls PositionSetting and
' EditDataSet, and closes the form in Finally even if filling throws. EditDataSet copies each
' table into a typed dataset and reads only row 0 of each. It prints dates, the name line, amounts
' and rates, shows or hides circle marks, and disposes the datasets. SetReportMoneyText is the
' shared amount writer: it clamps negatives to zero and decides whether a zero amount prints as a
' digit or stays blank.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' The class keeps no fields; everything flows through the report and info parameters, so calls
''' share no state between reports.
''' </summary>
Public Class Shz6ShuFuhyo5OutputEdit
    Inherits EditBase

    ''' <summary>
    ''' The form name is fixed. Every kind handled below gets layers A and B; the procedure kind
    ''' adds E and the check kind adds F.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        report.FormOpen("CorShz6ShuFuhyo5", False)
        Try
            ' A report kind matching none of these branches makes no LayerSet call at all, and
            ' filling still goes ahead.
            If info.ReportSyurui = ReportSyurui.eHyoshiJokyou OrElse info.ReportSyurui = ReportSyurui.eKesanJitsub _
            Then
                report.LayerSet("A,B")
            ElseIf info.ReportSyurui = ReportSyurui.eTetsuduki Then
                report.LayerSet("A,B,E")
            ElseIf info.ReportSyurui = ReportSyurui.eCheck Then
                report.LayerSet("A,B,F")
            End If
            '位置情報設定処理
            PositionSetting(report, info)
            '帳票出力処理
            EditDataSet(report, info)
        Finally
            'ﾌｫｰﾑｸﾛｰｽﾞ
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' Copies each source table into its typed dataset and reads row 0 of each, so every table must
    ''' hold at least one row or the indexing throws. When that happens, OutputEdit's Finally still
    ''' closes the form.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim DaihyoshaName As String
        Dim buf As Integer

        Dim dt As Shz6ShuFhyo5KaniData
        Dim drT_Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow

        '【消費税】法人決算申告書
        Dim ds9 As Shz6ShuShinkokushoKaniData
        Dim drShz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow

        '顧問先情報
        Dim KomonsakiInfoData As ShzKomonsakiInfoData
        Dim drKomonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

        '顧問先情報
        KomonsakiInfoData = New ShzKomonsakiInfoData
        KomonsakiInfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        '顧問先情報
        drKomonsakiInfo = KomonsakiInfoData.M_CmmKomonsakiInfo(0)


        '【消費税】法人決算申告書
        ds9 = New Shz6ShuShinkokushoKaniData()
        ds9.Merge(info.Data.Tables("T_Shz6shuShinkokushoKani"))
        drShz6ShuShinkokushoKani = ds9.T_Shz6ShuShinkokushoKani(0)


        dt = New Shz6ShuFhyo5KaniData
        dt.Merge(info.Data.Tables("T_Shz6shuFhyo5Kani"))
        drT_Shz6ShuFhyo5Kani = dt.T_Shz6ShuFhyo5Kani(0)

        '自（税理士) 
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", drShz6ShuShinkokushoKani.NFromKazeiKikan)

        '至（税理士) 
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", drShz6ShuShinkokushoKani.NToKazeiKikan)

        ' The name line comes from one of four sources. When HojinKojinKbn is False, it prints the
        ' return's Yago if YagoKbn is set, otherwise the client name. When HojinKojinKbn is True,
        ' it prints the return's DaihyoshaName if DaihyoshaNameKbn is set, otherwise the client's
        ' representative name.
        If drKomonsakiInfo.HojinKojinKbn = False Then
            '屋号印字区分が該当する場合
            If drShz6ShuShinkokushoKani.YagoKbn = True Then
                DaihyoshaName = drShz6ShuShinkokushoKani.Yago
                '屋号印字区分が該当しない場合
            Else
                DaihyoshaName = drKomonsakiInfo.KomonsakiName
            End If
        Else
            '代表者印字区分が該当する場合
            If drShz6ShuShinkokushoKani.DaihyoshaNameKbn = True Then
                DaihyoshaName = drShz6ShuShinkokushoKani.DaihyoshaName
                '代表者印字区分が該当しない場合
            Else
                DaihyoshaName = drKomonsakiInfo.DaihyoshaName
            End If
        End If

        '例）代表者
        buf = System.Text.Encoding.GetEncoding("Shift_Jis").GetByteCount(DaihyoshaName)
        If buf <= 36 Then
            report.Text("DAIHYO", DaihyoshaName)
        Else
            report.Text("DaihyoshaName", DaihyoshaName)
        End If

        '　【付表５　５年分】
        report.Text("FY52-SIN1", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1, "##,###,###,###,###", 19))
        report.Text("FY52-SIN2", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku2, "##,###,###,###,###", 19))
        report.Text("FY52-SIN3", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku3, "##,###,###,###,###", 19))
        report.Text("FY52-SIN4", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku4, "##,###,###,###,###", 19))

        '（卸売業）
        If drKomonsakiInfo.JigyoKbn1 = True AndAlso drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5 <> 0 AndAlso
                drKomonsakiInfo.JigyobunruiKbn = False Then
            report.Visible("CIRCLE5-90", True)
        Else
            report.Visible("CIRCLE5-90", False)
        End If

        'ガイドライン改修対応
        '（小売業）
        If drKomonsakiInfo.JigyoKbn1 = False AndAlso drKomonsakiInfo.JigyoKbn2 = False AndAlso drKomonsakiInfo.JigyoKbn3 = False AndAlso drKomonsakiInfo.JigyoKbn4 = False AndAlso
            drKomonsakiInfo.JigyoKbn5 = False AndAlso drKomonsakiInfo.JigyoKbn6 = False AndAlso drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5 <> 0 AndAlso
            drKomonsakiInfo.JigyobunruiKbn = False Then
            report.Visible("CIRCLE5-80", True)
        Else

            If drKomonsakiInfo.JigyoKbn2 = True AndAlso drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5 <> 0 AndAlso
                    drKomonsakiInfo.JigyobunruiKbn = False Then
                report.Visible("CIRCLE5-80", True)
            Else
                report.Visible("CIRCLE5-80", False)
            End If
        End If

        '（農林水産業）
        If drKomonsakiInfo.JigyoKbn3 = True AndAlso drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5 <> 0 AndAlso
                drKomonsakiInfo.JigyobunruiKbn = False Then
            report.Visible("CIRCLE5-70", True)
        Else
            report.Visible("CIRCLE5-70", False)
        End If

        '（鉱業・採掘業）
        If drKomonsakiInfo.JigyoKbn4 = True AndAlso drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5 <> 0 AndAlso
                drKomonsakiInfo.JigyobunruiKbn = False Then
            report.Visible("CIRCLE5-60", True)
        Else
            report.Visible("CIRCLE5-60", False)
        End If

        '（工業・エネルギー供給業）
        If drKomonsakiInfo.JigyoKbn5 = True AndAlso drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5 <> 0 AndAlso
                drKomonsakiInfo.JigyobunruiKbn = False Then
            report.Visible("CIRCLE5-50", True)
        Else
            report.Visible("CIRCLE5-50", False)
        End If

        '（サービス業等）
        If drKomonsakiInfo.JigyoKbn6 = True AndAlso drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5 <> 0 AndAlso
                drKomonsakiInfo.JigyobunruiKbn = False Then
            report.Visible("CIRCLE5-40", True)
        Else
            report.Visible("CIRCLE5-40", False)
        End If

        report.Text("FY52-SIN5", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5, "##,###,###,###,###", 19))

        '消費税及び地方消費税の課税標準額となる金額の計算
        SetReportMoneyText(report, "FY52-SIN6", drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6,
            drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7,
            drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8,
            drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9,
            drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10,
            drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11,
            drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12)
        SetReportMoneyText(report, "FY52-SIN7", drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7)
        '「課税売上割合」を印字する。
        If Not drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7 = 0 Then
            report.Text("FY52-SIN7-WAR", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7, "##0.0", 5))
        End If
        SetReportMoneyText(report, "FY52-SIN8", drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8)
        '「課税売上割合」を印字する。
        If Not drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8 = 0 Then
            report.Text("FY52-SIN8-WAR", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8, "##0.0", 5))
        End If
        SetReportMoneyText(report, "FY52-SIN9", drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9)
        '「課税売上割合」を印字する。
        If Not drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9 = 0 Then
            report.Text("FY52-SIN9-WAR", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9, "##0.0", 5))
        End If
        SetReportMoneyText(report, "FY52-SIN10", drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10)
        '「課税売上割合」を印字する。
        If Not drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10 = 0 Then
            report.Text("FY52-SIN10-WAR", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10, "##0.0", 5))
        End If
        SetReportMoneyText(report, "FY52-SIN11", drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11)
        '「課税売上割合」を印字する。
        If Not drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11 = 0 Then
            report.Text("FY52-SIN11-WAR", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11, "##0.0", 5))
        End If
        SetReportMoneyText(report, "FY52-SIN12", drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12)
        '「課税売上割合」を印字する。
        If Not drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12 = 0 Then
            report.Text("FY52-SIN12-WAR", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12, "##0.0", 5))
        End If
        SetReportMoneyText(report, "FY52-SIN13", drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei13, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12, drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14, drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15, drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16, drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17, drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18, drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19)
        '７％が適用される取引対価の額
        SetReportMoneyText(report, "FY52-SIN14", drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7)
        '６．３％が適用される取引対価の額
        SetReportMoneyText(report, "FY52-SIN15", drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8)
        '６．２４％が適用される取引対価の額
        SetReportMoneyText(report, "FY52-SIN16", drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9)
        '７．８％が適用される取引対価の額
        SetReportMoneyText(report, "FY52-SIN17", drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10)
        '６．２４％が適用される取引対価の額
        SetReportMoneyText(report, "FY52-SIN18", drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11)
        '７．８％が適用される取引対価の額
        SetReportMoneyText(report, "FY52-SIN19", drT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19, drT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12)
        report.Text("FY52-SIN20", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20, "##,###,###,###,###", 19))

        ' Codes "1" to "6" select circles 90 down to 40. Every branch sets all six marks
        ' explicitly, so exactly one shows for a known code, and any other value hides all six.
        If drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbn = "1" Then
            'みなし仕入率が90％の場合
            report.Visible("CIRCLE21-90", True)
            report.Visible("CIRCLE21-80", False)
            report.Visible("CIRCLE21-70", False)
            report.Visible("CIRCLE21-60", False)
            report.Visible("CIRCLE21-50", False)
            report.Visible("CIRCLE21-40", False)
        ElseIf drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbn = "2" Then
            'みなし仕入れ率が80％の場合
            report.Visible("CIRCLE21-90", False)
            report.Visible("CIRCLE21-80", True)
            report.Visible("CIRCLE21-70", False)
            report.Visible("CIRCLE21-60", False)
            report.Visible("CIRCLE21-50", False)
            report.Visible("CIRCLE21-40", False)
        ElseIf drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbn = "3" Then
            'みなし仕入れ率が70％の場合
            report.Visible("CIRCLE21-90", False)
            report.Visible("CIRCLE21-80", False)
            report.Visible("CIRCLE21-70", True)
            report.Visible("CIRCLE21-60", False)
            report.Visible("CIRCLE21-50", False)
            report.Visible("CIRCLE21-40", False)
        ElseIf drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbn = "4" Then
            'みなし仕入れ率が60％の場合
            report.Visible("CIRCLE21-90", False)
            report.Visible("CIRCLE21-80", False)
            report.Visible("CIRCLE21-70", False)
            report.Visible("CIRCLE21-60", True)
            report.Visible("CIRCLE21-50", False)
            report.Visible("CIRCLE21-40", False)
        ElseIf drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbn = "5" Then
            'みなし仕入れ率が５０％の場合
            report.Visible("CIRCLE21-90", False)
            report.Visible("CIRCLE21-80", False)
            report.Visible("CIRCLE21-70", False)
            report.Visible("CIRCLE21-60", False)
            report.Visible("CIRCLE21-50", True)
            report.Visible("CIRCLE21-40", False)
        ElseIf drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbn = "6" Then
            'みなし仕入れ率が４０％の場合
            report.Visible("CIRCLE21-90", False)
            report.Visible("CIRCLE21-80", False)
            report.Visible("CIRCLE21-70", False)
            report.Visible("CIRCLE21-60", False)
            report.Visible("CIRCLE21-50", False)
            report.Visible("CIRCLE21-40", True)
        Else
            'みなし仕入れ率の選択なし
            report.Visible("CIRCLE21-90", False)
            report.Visible("CIRCLE21-80", False)
            report.Visible("CIRCLE21-70", False)
            report.Visible("CIRCLE21-60", False)
            report.Visible("CIRCLE21-50", False)
            report.Visible("CIRCLE21-40", False)
        End If

        report.Text("FY52-SIN21", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21, "##,###,###,###,###", 19))
        report.Text("FY52-SIN22", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22, "##,###,###,###,###", 19))
        report.Text("FY52-SIN23", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23, "##,###,###,###,###", 19))
        report.Text("FY52-SIN24", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24, "##,###,###,###,###", 19))
        report.Text("FY52-SIN25", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25, "##,###,###,###,###", 19))
        report.Text("FY52-SIN26", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26, "##,###,###,###,###", 19))
        report.Text("FY52-SIN27", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27, "##,###,###,###,###", 19))
        report.Text("FY52-SIN28", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28, "##,###,###,###,###", 19))
        report.Text("FY52-SIN29", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29, "##,###,###,###,###", 19))
        report.Text("FY52-SIN30", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30, "##,###,###,###,###", 19))
        report.Text("FY52-SIN31", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31, "##,###,###,###,###", 19))
        report.Text("FY52-SIN32", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32, "##,###,###,###,###", 19))
        report.Text("FY52-SIN33", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33, "##,###,###,###,###", 19))
        report.Text("FY52-SIN34", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34, "##,###,###,###,###", 19))
        report.Text("FY52-SIN35", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35, "##,###,###,###,###", 19))
        report.Text("FY52-SIN36", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36, "##,###,###,###,###", 19))
        report.Text("FY52-SIN37", Strings.RSetFormat(drT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37, "##,###,###,###,###", 19))
        ' All rows have been read by this point, so the three datasets are released together.
        KomonsakiInfoData.Dispose()
        KomonsakiInfoData = Nothing

        ds9.Dispose()
        ds9 = Nothing
        dt.Dispose()
        dt = Nothing
    End Sub

    ''' <summary>
    ''' 帳票内の金額関係をセットする処理
    ''' </summary>
    ''' <param name="report">レポート</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="moneyValue">セットする値</param>
    ''' <remarks>数値を設定する共通関数</remarks>
    Private Sub SetReportMoneyText(ByVal report As EngineBase,
                                   ByVal targetObjectName As String,
                                   ByVal moneyValue As Decimal,
                                   ParamArray zeroOutputConditionValue() As Decimal)
        Dim setFmt As String
        Dim setMoney As Decimal = moneyValue

        ' A negative amount is written as zero. For example, moneyValue -300 with condition -300
        ' becomes 0, and since the condition is nonzero, 0 prints as a digit.
        If setMoney < 0 Then
            'マイナスの場合、０をセットする
            setMoney = 0
        End If

        setFmt = "##,###,###,###,###"

        ' ゼロ出力の条件
        If zeroOutputConditionValue.Any(Function(x) x <> 0) Then
            ' The trailing 0 placeholder forces a digit when the amount is zero, while keeping the
            ' same grouping as the blank-zero pattern.
            setFmt = "##,###,###,###,##0"
        End If
        '対象オブジェクトにセットする
        report.Text(targetObjectName, Strings.RSetFormat(setMoney, setFmt, 19))
    End Sub
End Class
