' Fills a tax return print form from the data tables carried in an OutputInfoItem. OutputEdit
' picks a form layout name and a layer pattern from the print kind, the two style codes and the
' client's HojinKojinKbn. It then opens the form, applies the layers and position, and lets
' SetObjectData write the fields, closing the form even when a step throws. SetObjectData rebuilds
' typed datasets from the same tables and uses a flag dictionary to decide which optional items
' print. It then writes header text, addresses, amounts, choice circles, refund bank details, tax
' accountant details and e-Tax markers. The three private money helpers differ only in the format
' pattern and field width they pass to RSetFormat.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI2005

Public Class Shz10PerShinkokushoIppanOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Values compared with ShinkokushoYoshiki2Kbn. "0" selects the VR030 or 10Per layouts, and any
    ''' other value falls through to the VR050 ones.
    ''' </summary>
    Private Const Reiwa2Kaisei As String = "0"
    Private Const Reiwa4Kaisei As String = "1"

    ''' <summary>
    ''' Written only by OutputEdit, as the negation of HojinKojinKbn. SetObjectData does not read it
    ''' and tests HojinKojinKbn on the row directly, so in that method HojinKojinKbn False is the
    ''' IsHojin case.
    ''' </summary>
    Private _IsHojin As Boolean = False
    Private Property IsHojin As Boolean
        Get
            Return _IsHojin
        End Get
        Set(value As Boolean)
            _IsHojin = value
        End Set
    End Property

    ''' <summary>
    ''' Chooses formName and layerPattern first, then drives the engine in a fixed order: open,
    ''' layers, position, data, close. The form must be open before LayerSet, PositionSetting and
    ''' SetObjectData act on it.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim formName As String = String.Empty
        Dim layerPattern As String = String.Empty

        Dim shz10PerShinkokushoIppanData As New Shz10PerShinkokushoIppanData
        ' Copies the named table out of info.Data into a typed dataset. Row 0 is read next, so the
        ' table must hold at least one row or the indexer throws.
        shz10PerShinkokushoIppanData.Merge(info.Data.Tables(shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan.TableName))
        Dim shz10PerShinkokushoIppanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan(0)

        '改正後を作成するか判定
        Dim basedata As New ShzBaseData
        ' Only ShinkokushoYoshikiKbn of the first T_ShzBase row is used below, to tell style "4"
        ' from style "5".
        basedata.Merge(info.Data.Tables("T_ShzBase"))

        ' NBool turns the stored value into a Boolean. IsHojin is True exactly when HojinKojinKbn
        ' converts to False.
        IsHojin = Not NBool(info.Data.Tables("M_CmmKomonsakiInfo").Rows(0).Item("HojinKojinKbn"))


        ' Select Case True takes the first Case whose expression is True. When the Etax flag is
        ' set, the first branch wins even if PrintSyurui is DirectPrint. When neither case
        ' matches, formName and layerPattern stay String.Empty.
        Select Case True
            Case ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Print, ReportCommonInfo.Instance.Etax   'PDF出力の場合
                '****************************************************************
                '申告書様式が「Ver.4.0以降」の場合
                '****************************************************************
                If IsHojin Then
                    ' Style "4" always gets the 10Per layout. Style "5" also checks
                    ' ShinkokushoYoshiki2Kbn, so "0" gives VR030 and anything else gives VR050.
                    ' Any other style code leaves formName empty.
                    If basedata.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                        formName = _
                            "CorShz10PerShinkokushoIpnHojin"
                    ElseIf basedata.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                        If shz10PerShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = Reiwa2Kaisei Then
                            formName = _
                                "CorShzVR030ShinkokushoIpnHojin"
                        Else
                            formName = _
                                "CorShzVR050ShinkokushoIpnHojin"
                        End If
                    End If


                    ' Each pattern is a comma-separated list of layer names that is passed
                    ' unchanged to LayerSet. For example, Default with Color on gives
                    ' "A,MNB,AC,B,F,K,M". A ReportSyurui outside these four leaves layerPattern
                    ' empty.
                    If info.ReportSyurui = ReportSyurui.ZenMuiAll Then
                        'レイヤーパターン設定
                        layerPattern = "A,MNB,AM,B,E,L"
                    ElseIf info.ReportSyurui = ReportSyurui.MuiHanniOnly Then
                        'レイヤーパターン設定
                        layerPattern = "A,AM,B,E,I,L"
                    ElseIf info.ReportSyurui = ReportSyurui.YuiHanniOnly Then
                        'レイヤーパターン設定
                        layerPattern = "A,AM,B,E,H,I,L"

                    ElseIf info.ReportSyurui = ReportSyurui.Default Then
                        '通常
                        If ReportCommonInfo.Instance.Color Then
                            'カラー印刷する場合
                            layerPattern = "A,MNB,AC,B,F,K,M"
                        Else
                            layerPattern = "A,MNB,AM,B,J,M"
                        End If
                    End If
                Else
                    '****************************************************************
                    '申告書様式が「Ver.4.0以降」の場合
                    '****************************************************************
                    If basedata.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                        formName = _
                            "CorShz10PerShinkokushoIpnKojin"
                    ElseIf basedata.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                        If shz10PerShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = Reiwa2Kaisei Then
                            formName = _
                                "CorShzVR030ShinkokushoIpnKojin"
                        Else
                            formName = _
                                "CorShzVR050ShinkokushoIpnKojin"
                        End If
                    End If

                    ' Same four report kinds and the same patterns as the IsHojin branch above,
                    ' only tested in a different order. Both taxpayer types therefore get
                    ' identical layers.
                    If info.ReportSyurui = ReportSyurui.Default Then
                        If ReportCommonInfo.Instance.Color Then
                            'カラー印刷する場合
                            layerPattern = "A,MNB,AC,B,F,K,M"
                        Else
                            layerPattern = "A,MNB,AM,B,J,M"
                        End If

                    ElseIf info.ReportSyurui = ReportSyurui.ZenMuiAll Then
                        'レイヤーパターン設定
                        layerPattern = "A,MNB,AM,B,E,L"
                    ElseIf info.ReportSyurui = ReportSyurui.MuiHanniOnly Then
                        'レイヤーパターン設定
                        layerPattern = "A,AM,B,E,I,L"
                    ElseIf info.ReportSyurui = ReportSyurui.YuiHanniOnly Then
                        'レイヤーパターン設定
                        layerPattern = "A,AM,B,E,H,I,L"
                    End If
                End If

            ' Direct print looks only at ShinkokushoYoshiki2Kbn, not at ShinkokushoYoshikiKbn. "0"
            ' gives the 10Per Direct layout, and any other value gives the VR050 Direct one.
            Case ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.DirectPrint  'ダイレクト印刷の場合
                If shz10PerShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = Reiwa2Kaisei Then
                    If IsHojin Then
                        formName = "CorShz10PerShinkokushoIpnHojinDirect"
                    Else
                        formName = "CorShz10PerShinkokushoIpnKojinDirect"
                    End If
                Else
                    If IsHojin Then
                        formName = "CorShzVR050ShinkokushoIpnHojinDirect"
                    Else
                        formName = "CorShzVR050ShinkokushoIpnKojinDirect"
                    End If
                End If
                ' MuiHanniOnly prints the single layer "A". Every other kind, including Default
                ' and YuiHanniOnly, gets "A,MNB".
                If info.ReportSyurui = ReportSyurui.MuiHanniOnly Then
                    'レイヤーパターン設定
                    layerPattern = "A"
                Else
                    layerPattern = "A,MNB"
                End If
        End Select

        ' FormOpen sits inside the Try, so FormClose in Finally runs whether opening, layering,
        ' positioning or data output throws. Any exception still propagates to the caller after
        ' the form is closed.
        Try
            '様式の呼び出し
            report.FormOpen(formName, False)

            'レイヤーの設定
            report.LayerSet(layerPattern)

            '帳票印刷位置調整
            PositionSetting(report, info)

            'レポート項目出力
            SetObjectData(report, info)

        Finally
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds its own typed datasets from info.Data instead of reusing those made in OutputEdit,
    ''' and reads row 0 of each table. The datasets it creates are disposed at the end of this
    ''' method.
    ''' </summary>
    Private Overloads Sub SetObjectData(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        'M_CmmKomonsakiInfo
        Dim komonsakiInfoData As New ShzKomonsakiInfoData
        komonsakiInfoData.Merge(info.Data.Tables(komonsakiInfoData.M_CmmKomonsakiInfo.TableName))
        Dim komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoData.M_CmmKomonsakiInfo(0)

        Dim shzBaseData As New ShzBaseData
        shzBaseData.Merge(info.Data.Tables(shzBaseData.T_ShzBase.TableName))
        Dim shzBaseRow As ShzBaseData.T_ShzBaseRow = shzBaseData.T_ShzBase(0)

        Dim shz10PerShinkokushoIppanData As New Shz10PerShinkokushoIppanData
        shz10PerShinkokushoIppanData.Merge(info.Data.Tables(shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan.TableName))
        Dim shz10PerShinkokushoIppanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan(0)

        ' DirectCast allows Nothing, and the later IsNot Nothing checks cover that case. An object
        ' of another type would throw InvalidCastException here.
        Dim shzReportDataHolderData As ShzReportDataHolderData = DirectCast(info.Customize, ShzReportDataHolderData)

        ' Every item starts as printable. Later reads use PrintItems!Key, which is the dictionary
        ' indexer, so a key missing from the dictionary returned at 194 would throw
        ' KeyNotFoundException.
        Dim PrintItems As New Dictionary(Of String, Boolean)
        PrintItems.Add("CyuKbn", True)
        PrintItems.Add("KazKbn", True)
        PrintItems.Add("RanKbn", True)
        PrintItems.Add("SeiKbn", True)
        PrintItems.Add("SinKbn", True)
        PrintItems.Add("WariKbn", True)
        PrintItems.Add("ZeiKbn", True)
        PrintItems.Add("ShokanKbn", True)
        PrintItems.Add("Yohikbn", True)
        PrintItems.Add("SimeiKbn", True)
        PrintItems.Add("ZeiTelKbn", True)
        PrintItems.Add("ZeiJimushoNameKbn", True)

        ' Stored print settings are consulted only when the holder exists, PrintKbn is True and
        ' the report kind is one of the four fixed kinds. Otherwise all twelve items stay True.
        If shzReportDataHolderData IsNot Nothing AndAlso shzReportDataHolderData.PrintKbn Then
            '帳票印刷時（定型用紙帳票の場合）
            If info.ReportSyurui = ReportSyurui.Default OrElse info.ReportSyurui = ReportSyurui.ZenMuiAll OrElse
               info.ReportSyurui = ReportSyurui.MuiHanniOnly OrElse info.ReportSyurui = ReportSyurui.YuiHanniOnly Then

                ' True for Default and ZenMuiAll, and False for MuiHanniOnly and YuiHanniOnly.
                Dim isFullPrint As Boolean = If(info.ReportSyurui = ReportSyurui.Default OrElse info.ReportSyurui = ReportSyurui.ZenMuiAll, True, False)
                ' The runtime type name is used as the lookup key, so a derived class would read
                ' settings stored under its own name.
                Dim formId As String = Me.GetType().Name
                Dim isDirectPrint As Boolean = If(ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.DirectPrint, True, False)

                ' Replaces the whole dictionary with the result for these twelve keys, so any key
                ' it omits is gone from that point on.
                PrintItems = ShzReportCommon.GetPrintItemSettings(UserContext, "Shz10PerShinI", formId, PrintItems.Keys.ToArray(), isFullPrint)


                ' Outside direct print, eight items are forced back on after loading. Only
                ' SimeiKbn, ZeiKbn, ZeiTelKbn and ZeiJimushoNameKbn keep their stored values. In
                ' direct print, all twelve follow the stored settings.
                If Not isDirectPrint Then

                    '欄外
                    PrintItems("RanKbn") = True
                    '整理番号
                    PrintItems("SeiKbn") = True
                    '署名
                    PrintItems("ShokanKbn") = True
                    '指定表示
                    PrintItems("Yohikbn") = True
                    '課税期間
                    PrintItems("KazKbn") = True
                    '申告区分
                    PrintItems("SinKbn") = True
                    '中間申告
                    PrintItems("CyuKbn") = True
                    '割賦販売
                    PrintItems("WariKbn") = True
                End If
            End If
        End If
        '****ヘッダー出力****

        If PrintItems!RanKbn Then
            '欄外
            report.Text("R-UE-S1", shz10PerShinkokushoIppanRow.RangaiUpper1)
            ' The upper margin pair and the lower pair near the end both depend on RanKbn.
            report.Text("R-UE-S2", shz10PerShinkokushoIppanRow.RangaiUpper2)
        End If

        'CORONA
        report.Visible("CORONA", shz10PerShinkokushoIppanRow.CoronaKbn)

        'ver5対応
        If shzReportDataHolderData IsNot Nothing AndAlso NStr(shzReportDataHolderData.TeishutsuEra) <> "" Then
            ' A non-blank era from the holder wins. Otherwise the era of the current date is
            ' printed. A missing holder also takes the current date.
            report.Text("GG", shzReportDataHolderData.TeishutsuEra)
        Else
            ' Date.Now is the moment of printing, so the fallback era can differ from the era of
            ' the submission date fields printed below.
            Dim gengou = New DateUtil().ToJapaneseEra(Date.Now)
            Dim wEra As String = gengou.Era
            report.Text("GG", wEra)
        End If
        '提出日は画面項目を表示します
        If shzReportDataHolderData IsNot Nothing Then
            ' Year, month and day print only when the holder exists. RSet right-aligns month and
            ' day in two characters, so "4" becomes " 4".
            report.Text("YY", shzReportDataHolderData.TeishutsuYear) '年
            report.Text("MM", RSet(shzReportDataHolderData.TeishutsuMonth, 2)) '月
            report.Text("DD", RSet(shzReportDataHolderData.TeishutsuDay, 2)) '日
        End If

        ' Each Kbn flag on the return row means "use the value entered on the row". Here a True
        ' ZeimuShochoNameKbn prints ZeimuShochoName, and False prints the destination office from
        ' the client master.
        report.Text("ZEIMU", If(shz10PerShinkokushoIppanRow.ZeimuShochoNameKbn, shz10PerShinkokushoIppanRow.ZeimuShochoName, komonsakiInfoRow.TeishutsusakiZeimushoName))
        '納税地
        Dim nozeichiAddress1 As String = String.Empty
        Dim nozeichiAddress2 As String = String.Empty
        ' Address source order: the override on the row first. Without it, HojinKojinKbn False
        ' takes the office address. With HojinKojinKbn True, NozeichiAddressInyoMotoKbn "0" takes
        ' the representative's address and any other value takes the office address.
        If shz10PerShinkokushoIppanRow.NozeichiAddressKbn Then
            '上書き
            nozeichiAddress1 = shz10PerShinkokushoIppanRow.NozeichiAddress1
            nozeichiAddress2 = shz10PerShinkokushoIppanRow.NozeichiAddress2
        Else
            If (Not komonsakiInfoRow.HojinKojinKbn) Then
                nozeichiAddress1 = komonsakiInfoRow.Address1
                nozeichiAddress2 = komonsakiInfoRow.Address2
            Else
                If shz10PerShinkokushoIppanRow.NozeichiAddressInyoMotoKbn.Equals("0") Then
                    '代表者のデータをセット
                    nozeichiAddress1 = komonsakiInfoRow.DaihyoshaAddress1
                    nozeichiAddress2 = komonsakiInfoRow.DaihyoshaAddress2
                Else
                    '事務所のデータをセット
                    nozeichiAddress1 = komonsakiInfoRow.Address1
                    nozeichiAddress2 = komonsakiInfoRow.Address2
                End If
            End If
        End If
        report.Text("NOUZEI-1", nozeichiAddress1)
        report.Text("NOUZEI-2", nozeichiAddress2)
        'TEL
        Dim nozeichiTel As String = String.Empty
        ' Follows the same override rule as the address. With HojinKojinKbn True, only "0"
        ' (representative) and "1" (office) fill the phone. Any other code leaves it empty, so no
        ' TEL fields are written, even though the address would fall back to the office.
        If shz10PerShinkokushoIppanRow.NozeichiTelKbn Then
            '上書き
            nozeichiTel = shz10PerShinkokushoIppanRow.NozeichiTel
        Else
            If (Not komonsakiInfoRow.HojinKojinKbn) Then
                nozeichiTel = komonsakiInfoRow.Tel1
            Else
                If "0".Equals(shz10PerShinkokushoIppanRow.NozeichiAddressInyoMotoKbn) Then
                    '代表者のデータをセット
                    nozeichiTel = komonsakiInfoRow.DaihyoshaTel
                ElseIf shz10PerShinkokushoIppanRow.NozeichiAddressInyoMotoKbn.Equals("1") Then
                    '事務所のデータをセット
                    nozeichiTel = komonsakiInfoRow.Tel1
                End If
            End If
        End If
        If Not String.IsNullOrEmpty(nozeichiTel) Then
            ' The number is split on hyphens; missing parts leave TEL-2 or TEL-3 blank.
            ' For example, "03-1234-5678" gives "03", "1234"
            ' and "5678"; any extra parts are ignored.
            Dim tel As String() = nozeichiTel.Split("-"c)
            ' A number with no hyphen goes whole into TEL-1.
            report.Text("TEL-1", tel(0))
            If tel.Length > 1 Then report.Text("TEL-2", tel(1))
            If tel.Length > 2 Then report.Text("TEL-3", tel(2))
        End If

        '屋号フリガナ
        Dim yagoFurigana As String = String.Empty
        ' With no override, HojinKojinKbn False prints the client name reading, and True prints
        ' the stored trade-name reading. The name at 314 uses the same split.
        If shz10PerShinkokushoIppanRow.YagoFuriganaKbn Then
            '上書き
            yagoFurigana = shz10PerShinkokushoIppanRow.YagoFurigana
        Else
            If (Not komonsakiInfoRow.HojinKojinKbn) Then
                yagoFurigana = komonsakiInfoRow.KomonsakiNameFurigana
            Else

                yagoFurigana = komonsakiInfoRow.YagoFurigana
            End If
        End If
        report.Text("YAGO-1", yagoFurigana)
        '屋号
        Dim yago As String = String.Empty
        If shz10PerShinkokushoIppanRow.YagoKbn Then
            '上書き
            yago = shz10PerShinkokushoIppanRow.Yago
        Else
            If (Not komonsakiInfoRow.HojinKojinKbn) Then
                yago = komonsakiInfoRow.KomonsakiName
            Else

                yago = komonsakiInfoRow.Yago
            End If
        End If
        report.Text("YAGO-2", yago)

        ' MyNumber comes only from the holder. Without a holder the field stays blank.
        If (shzReportDataHolderData IsNot Nothing) Then
            'マイナンバー印字
            report.Text("HojinKojinNumber", shzReportDataHolderData.MyNumber)
        End If

        '代表者フリガナ
        Dim daihyoshaFurigana As String = String.Empty

        ' Unlike the name at 346, the reading prints regardless of any print flag, and both fall
        ' back to the client's representative fields whatever HojinKojinKbn is.
        If shz10PerShinkokushoIppanRow.DaihyoshaFuriganaKbn Then
            '上書き
            daihyoshaFurigana = shz10PerShinkokushoIppanRow.DaihyoshaFurigana
        Else
            '事務所のデータをセット
            daihyoshaFurigana = komonsakiInfoRow.DaihyoshaNameFurigana

        End If
        report.Text("DAIHYO-FURI", daihyoshaFurigana)
        '代表者
        If PrintItems!SimeiKbn Then
            ' The representative name follows SimeiKbn, which 197 never forces on, so stored
            ' settings can suppress it in every print kind.
            Dim daihyosha As String = String.Empty
            If shz10PerShinkokushoIppanRow.DaihyoshaNameKbn Then
                '上書き
                daihyosha = shz10PerShinkokushoIppanRow.DaihyoshaName
            Else
                '事務所のデータをセット
                daihyosha = komonsakiInfoRow.DaihyoshaName
            End If
            report.Text("DAIHYO", daihyosha)
        End If
        '振替継続
        report.Visible("CIRCLE-Furikae", If(shzBaseRow.ShinkokushoYoshikiKbn = "5" AndAlso _
                                            shz10PerShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = Reiwa4Kaisei AndAlso _
                                            komonsakiInfoRow.HojinKojinKbn AndAlso shz10PerShinkokushoIppanRow.FurikaeKeizokuKbn, True, False))


        '署名
        If PrintItems!ShokanKbn Then
            report.Text("SHOKAN", shz10PerShinkokushoIppanRow.Shokan)
        End If
        '指定表示
        If PrintItems!Yohikbn Then
            report.Text("YOHI", shz10PerShinkokushoIppanRow.Yohi)
        End If
        '整理番号
        If PrintItems!SeiKbn Then
            ' The reference number comes from the client master, not from the return row.
            report.Text("SEIRI-NO", komonsakiInfoRow.SeiriCode)
        End If
        '課税期間自
        ShzReportCommon.SetReportDateEraCircle(report, "KIKAN-ZI-", shz10PerShinkokushoIppanRow.NFromKazeiKikan, True)

        '課税期間
        If PrintItems!KazKbn Then
            ' The era circle for the period start is set just above without checking KazKbn. Only
            ' these date texts depend on it, and they receive the client's fiscal year start and
            ' end as their fourth argument.
            ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-", shz10PerShinkokushoIppanRow.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
            ShzReportCommon.SetReportDateText(report, "KIKAN-IT-", shz10PerShinkokushoIppanRow.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)

        End If

        '申告区分
        If PrintItems!SinKbn Then
            ' GetName maps the stored code to display text. An empty result leaves KBN untouched.
            Dim shinkokuKbn As String = ShzCommon.ShinkokushoKbn.GetName(shz10PerShinkokushoIppanRow.ShinkokushoKbn)
            If Not String.IsNullOrEmpty(shinkokuKbn) Then report.Text("KBN", shinkokuKbn)
        End If

        '中間申告の計算期間
        ShzReportCommon.SetReportDateEraCircle(report, "TYUKAN-ZI-", shz10PerShinkokushoIppanRow.NFromChukanShinkokuKikan, True)

        ' Interim period dates print only for the kinds CanChukanGengoOutput accepts. If
        ' NFromKazeiKikan is a valid date (IsDate), the return's own tax period is passed along.
        ' Otherwise the client's fiscal year bounds are passed.
        If ShzReportCommon.CanChukanGengoOutput(shz10PerShinkokushoIppanRow.ShinkokushoKbn) Then
            ' Typed Object because it holds either a row value or a Komonsaki property.
            Dim fromJigyoNendo As Object
            Dim toJigyoNendo As Object
            If IsDate(shz10PerShinkokushoIppanRow.NFromKazeiKikan) Then
                fromJigyoNendo = shz10PerShinkokushoIppanRow.NFromKazeiKikan
                toJigyoNendo = shz10PerShinkokushoIppanRow.NToKazeiKikan
            Else
                fromJigyoNendo = UserContext.Komonsaki.FromJigyoNendo
                toJigyoNendo = UserContext.Komonsaki.ToJigyoNendo
            End If
            ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", shz10PerShinkokushoIppanRow.NFromChukanShinkokuKikan, fromJigyoNendo)
            ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", shz10PerShinkokushoIppanRow.NToChukanShinkokuKikan, toJigyoNendo)
        End If

        ' Item 1 is printed in thousands. Fix truncates toward zero, so 12,345,678 becomes 12345
        ' and -1,500 becomes -1, before right-alignment in 11 characters.
        report.Text("SIN-1", Strings.RSetFormat(Fix(shz10PerShinkokushoIppanRow.IppanKingaku1 / 1000), "###########", 11))

        '****帳票出力****

        For Each index As Integer In {2, 3, 4, 5, 6, 7, 8, 13, 15, 16, 17, 19, 24, 26}
            ' These items print in full yen, 14 digits wide with no separators. Columns are read
            ' by the name built from the index, so every listed IppanKingakuN column must exist or
            ' the DataRow indexer throws.
            SetReportMoneyText(report, String.Format("SIN-{0}", index), NDec(shz10PerShinkokushoIppanRow(String.Format("IppanKingaku{0}", index))), True)
        Next
        For Each index As Integer In {9, 11, 12, 14, 18, 20, 22, 23, 25}
            ' These items print in hundreds. For example, 123,456 divided by 100 is 1234.56, which
            ' Fix truncates to 1234. Items 10 and 21 are left out here because they depend on
            ' CyuKbn and WariKbn below.
            SetReportMoneyTextUnit100YenWithoutKetaKugiri(report, String.Format("SIN-{0}", index), Fix(NDec(shz10PerShinkokushoIppanRow(String.Format("IppanKingaku{0}", index))) / 100))
        Next

        '中間納付譲渡割額・納税額
        If PrintItems!CyuKbn Then
            '中間納付譲渡割額
            SetReportMoneyTextUnit100YenWithoutKetaKugiri(report, "SIN-10", Fix(shz10PerShinkokushoIppanRow.IppanKingaku10 / 100))
        End If

        '割賦販売譲渡割額・納税額
        If PrintItems!WariKbn Then
            '割賦販売譲渡割額
            SetReportMoneyTextUnit100YenWithoutKetaKugiri(report, "SIN-21", Fix(shz10PerShinkokushoIppanRow.IppanKingaku21 / 100))
        End If

        '割賦基準の方法
        report.Visible("CIRCLE-KATU(01)", shz10PerShinkokushoIppanRow.KappuKijunYuko)
        ' Each circle follows its own Boolean column. The Yuko and Muko columns of a pair are read
        ' separately, not derived from one value.
        report.Visible("CIRCLE-KATU(02)", shz10PerShinkokushoIppanRow.KappuKijunMuko)

        '延べ払い基準の方法
        report.Visible("CIRCLE-EN(01)", shz10PerShinkokushoIppanRow.NobebaraiKijunYuko)
        report.Visible("CIRCLE-EN(02)", shz10PerShinkokushoIppanRow.NobebaraiKijunMuko)

        '工事進行基準の方法
        report.Visible("CIRCLE-KOJI(01)", shz10PerShinkokushoIppanRow.KojiShinkoKijunYuko)
        report.Visible("CIRCLE-KOJI(02)", shz10PerShinkokushoIppanRow.KojiShinkoKijunMuko)

        '現金主義会計の適用の有無
        report.Visible("CIRCLE-GENKIN(01)", shz10PerShinkokushoIppanRow.GenkinShugiYuko)
        report.Visible("CIRCLE-GENKIN(02)", shz10PerShinkokushoIppanRow.GenkinShugiMuko)

        '特例の適用の有無
        report.Visible("CIRCLE-KISOK(01)", shz10PerShinkokushoIppanRow.TokureiYuko)
        report.Visible("CIRCLE-KISOK(02)", shz10PerShinkokushoIppanRow.TokureiMuko)


        '控除税額計算方法の適用の有無
        report.Visible("CIRCLE-KOJYO(01)", If(shz10PerShinkokushoIppanRow.KoujoZeigakuCalc = "1", True, False))
        ' "1", "2" and "3" each show one circle. Any other value hides all three.
        report.Visible("CIRCLE-KOJYO(02)", If(shz10PerShinkokushoIppanRow.KoujoZeigakuCalc = "2", True, False))
        report.Visible("CIRCLE-KOJYO(03)", If(shz10PerShinkokushoIppanRow.KoujoZeigakuCalc = "3", True, False))

        '基準期間の課税売上高
        SetReportMoneyTextUnit1000Yen(report, "URIAGE-KIN", shz10PerShinkokushoIppanRow.KijunkikanKazeiuriage)

        '還付金の受取方法
        Dim isRefundGinkouSendInfoKbn As Boolean = False
        ' All refund flags start False, so every bank and branch circle below stays hidden unless
        ' the refund branch sets it.
        Dim isRefundGinkouSendInfoKbn01 As Boolean = False
        Dim isRefundGinkouSendInfoKbn02 As Boolean = False
        Dim isRefundGinkouSendInfoKbn03 As Boolean = False
        Dim isRefundGinkouSendInfoKbn04 As Boolean = False

        Dim isRefundSitenSendInfoKbn As Boolean = False
        Dim isRefundSitenSendInfoKbn01 As Boolean = False
        Dim isRefundSitenSendInfoKbn02 As Boolean = False
        Dim isRefundSitenSendInfoKbn03 As Boolean = False
        Dim isRefundSitenSendInfoKbn04 As Boolean = False

        ' The empty Then skips bank details when style "5", Yoshiki2 Reiwa4Kaisei, HojinKojinKbn
        ' True and KozaDoiKbn True all hold. That same condition shows CIRCLE-Kokin at 515.
        ' Otherwise bank details print only for ShinkokushoKbn "1" or "3" with a negative
        ' IppanKingaku26, for example "1" with -50,000.
        If shzBaseRow.ShinkokushoYoshikiKbn = "5" AndAlso _
           shz10PerShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = Reiwa4Kaisei AndAlso _
           komonsakiInfoRow.HojinKojinKbn AndAlso shz10PerShinkokushoIppanRow.KozaDoiKbn Then

        Else
            If {"1", "3"}.Contains(shz10PerShinkokushoIppanRow.ShinkokushoKbn) Then
                If shz10PerShinkokushoIppanRow.IppanKingaku26 < 0 Then
                    report.Text("GINKOU-P", shz10PerShinkokushoIppanRow.BankName)

                    ' BankKbn "1" to "4" select circles 01 to 04, and "5" selects 05 through the
                    ' unsuffixed flag. Any other code shows none. ShitenKbn below maps the same
                    ' way.
                    isRefundGinkouSendInfoKbn01 = "1".Equals(shz10PerShinkokushoIppanRow.BankKbn)
                    isRefundGinkouSendInfoKbn02 = "2".Equals(shz10PerShinkokushoIppanRow.BankKbn)
                    isRefundGinkouSendInfoKbn03 = "3".Equals(shz10PerShinkokushoIppanRow.BankKbn)
                    isRefundGinkouSendInfoKbn04 = "4".Equals(shz10PerShinkokushoIppanRow.BankKbn)
                    isRefundGinkouSendInfoKbn = "5".Equals(shz10PerShinkokushoIppanRow.BankKbn)

                    report.Text("HONTEN", shz10PerShinkokushoIppanRow.ShitenName)
                    isRefundSitenSendInfoKbn01 = "1".Equals(shz10PerShinkokushoIppanRow.ShitenKbn)
                    isRefundSitenSendInfoKbn02 = "2".Equals(shz10PerShinkokushoIppanRow.ShitenKbn)
                    isRefundSitenSendInfoKbn03 = "3".Equals(shz10PerShinkokushoIppanRow.ShitenKbn)
                    isRefundSitenSendInfoKbn04 = "4".Equals(shz10PerShinkokushoIppanRow.ShitenKbn)
                    isRefundSitenSendInfoKbn = "5".Equals(shz10PerShinkokushoIppanRow.ShitenKbn)
                    report.Text("YOKIN", shz10PerShinkokushoIppanRow.YokinName)
                    report.Text("KOUZA", shz10PerShinkokushoIppanRow.KozaBango)
                    report.Text("YUBIN-KIGO1", shz10PerShinkokushoIppanRow.YokinNo1)
                    report.Text("YUBIN-KIGO2", shz10PerShinkokushoIppanRow.YokinNo2)
                    report.Text("YUBIN-MEI", shz10PerShinkokushoIppanRow.YubinkyokuName)
                End If

            End If
        End If
        '金融機関
        report.Visible("CIRCLE-GINKOU(01)", isRefundGinkouSendInfoKbn01)
        report.Visible("CIRCLE-GINKOU(02)", isRefundGinkouSendInfoKbn02)
        report.Visible("CIRCLE-GINKOU(03)", isRefundGinkouSendInfoKbn03)
        report.Visible("CIRCLE-GINKOU(04)", isRefundGinkouSendInfoKbn04)
        report.Visible("CIRCLE-GINKOU(05)", isRefundGinkouSendInfoKbn)

        '支店
        report.Visible("CIRCLE-HONTEN(01)", isRefundSitenSendInfoKbn01)
        report.Visible("CIRCLE-HONTEN(02)", isRefundSitenSendInfoKbn02)
        report.Visible("CIRCLE-HONTEN(03)", isRefundSitenSendInfoKbn03)
        report.Visible("CIRCLE-HONTEN(04)", isRefundSitenSendInfoKbn04)
        report.Visible("CIRCLE-HONTEN(05)", isRefundSitenSendInfoKbn)
        report.Visible("CIRCLE-Kokin", If(shzBaseRow.ShinkokushoYoshikiKbn = "5" AndAlso _
                                           shz10PerShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = Reiwa4Kaisei AndAlso _
                                           komonsakiInfoRow.HojinKojinKbn AndAlso shz10PerShinkokushoIppanRow.KozaDoiKbn, True, False))

        '****帳票出力****
        '税理士
        Dim zeirishishomeiData As New ShzZeirishiShomeiData
        ' The new instance is replaced at once by the object GetZeirishiShomeiData returns.
        zeirishishomeiData = ShzUICommon.GetZeirishiShomeiData(UserContext, komonsakiInfoData, shzBaseData)
        If PrintItems!ZeiJimushoNameKbn Then
            report.Text("ZH-ZeirishiJimusho", zeirishishomeiData.JimushoName)
        End If
        If PrintItems!ZeiKbn Then
            ' The target field name itself comes from ZeirishiNameObj, so the returned data
            ' decides where the name lands.
            report.Text(zeirishishomeiData.ZeirishiNameObj, zeirishishomeiData.ZeirishiName)
        End If

        '電話番号
        If PrintItems!ZeiTelKbn Then
            If Not String.IsNullOrEmpty(zeirishishomeiData.ZeirishiTel) Then
                ' The same three-part rule applies here: missing parts are left blank, and
                ' parts after the third are dropped.
                Dim tel As String() = zeirishishomeiData.ZeirishiTel.Split("-"c)
                ' Split the same way as the client phone above. A number with no hyphen fills
                ' Z-TEL1 only.
                report.Text("Z-TEL1", tel(0))
                If tel.Length > 1 Then report.Text("Z-TEL2", tel(1))
                If tel.Length > 2 Then report.Text("Z-TEL3", tel(2))
            End If
        End If

        Dim zeirishiho30Jo As Boolean
        ' Uses the usual override rule: a True Kbn takes the row's value, and False takes the
        ' client master's. 553 applies it again to the 33-2 circle.
        If shz10PerShinkokushoIppanRow.Zeirishiho30JoKbn Then
            zeirishiho30Jo = shz10PerShinkokushoIppanRow.Zeirishiho30Jo
        Else
            zeirishiho30Jo = komonsakiInfoRow.Zeirishiho30Jo
        End If
        report.Visible("CIRCLE-ZEIRI-30", zeirishiho30Jo)


        Dim zeirishiho33Jo2 As Boolean = False

        If shz10PerShinkokushoIppanRow.Zeirishiho33Jo2Kbn Then
            zeirishiho33Jo2 = shz10PerShinkokushoIppanRow.Zeirishiho33Jo2
        Else
            zeirishiho33Jo2 = komonsakiInfoRow.Zeirishiho33Jo2
        End If
        report.Visible("CIRCLE-ZEIRI-33-2", zeirishiho33Jo2)

        If PrintItems!RanKbn Then
            '欄外（下段）
            report.Text("R-SHITA-S1", shz10PerShinkokushoIppanRow.RangaiLower1)
            ' The lower margin lines use the same RanKbn flag as the upper ones.
            report.Text("R-SHITA-S2", shz10PerShinkokushoIppanRow.RangaiLower2)
        End If

        'e-Tax連携用追加
        If ReportCommonInfo.Instance.Etax Then
            ' "1" survives only when ShinkokushoKbn is not "2" or "4" and IppanKingaku26 is below
            ' zero. For example, -1 keeps "1", while 0 gives "0".
            Dim DenOutKbn As String = "1"

            If {"2", "4"}.Contains(shz10PerShinkokushoIppanRow.ShinkokushoKbn) OrElse _
               Decimal.Zero <= shz10PerShinkokushoIppanRow.IppanKingaku26 Then
                DenOutKbn = "0"
            End If

            report.Text("DEN-ACCOUNT-OUT-KBN", DenOutKbn)
        End If

        'e-Tax 完了通知を受け取るを新設に伴う追加(2020年12月10日)
        If ReportCommonInfo.Instance.Etax AndAlso
            shzBaseRow.ShinkokushoYoshikiKbn = "5" AndAlso
                shz10PerShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = Reiwa4Kaisei AndAlso
                    shz10PerShinkokushoIppanRow.TsuchiKiboKbn Then
            'レ点が出力
            report.Text("KanpukinKbn", "レ")
        End If

        ' Disposes the three datasets built in this method. The holder came from info.Customize,
        ' so it is only dereferenced here, not disposed.
        shzReportDataHolderData = Nothing
        shz10PerShinkokushoIppanRow = Nothing
        shz10PerShinkokushoIppanData.Dispose()
        komonsakiInfoRow = Nothing
        komonsakiInfoData.Dispose()
        shzBaseRow = Nothing
        shzBaseData.Dispose()

    End Sub

    ''' <summary>
    ''' 税額を100円単位で帳票印字(端数区切りなし)
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    Private Sub SetReportMoneyTextUnit100YenWithoutKetaKugiri(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        ' The caller has already divided by 100. The value is right-aligned in 12 characters with
        ' a pattern that has no digit separators.
        report.Text(targetObjectName, Strings.RSetFormat(moneyValue, "############", 12, False))
    End Sub

    ''' <summary>
    ''' 金額を1,000円単位で帳票印字(基準期間の課税売上高)
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    Private Sub SetReportMoneyTextUnit1000Yen(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        ' No scaling happens here despite the name. KijunkikanKazeiuriage is passed unchanged,
        ' into a 14-character pattern with separators that holds 11 digits.
        report.Text(targetObjectName, Strings.RSetFormat(moneyValue, "##,###,###,###", 14, False))
    End Sub

    ''' <summary>
    ''' 金額を帳票印字
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    ''' <param name="withoutKetaKugiri"></param>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal, Optional ByVal withoutKetaKugiri As Boolean = False)
        ' Both widths hold 14 digits: without separators the pattern is 14 characters, and with
        ' separators it is 18, 14 digits plus 4 commas. Every call in this class passes True.
        Dim fieldLength As Integer = If(withoutKetaKugiri, 14, 18)
        Dim formatText As String = If(withoutKetaKugiri, "##############", "##,###,###,###,###")

        report.Text(targetObjectName, Strings.RSetFormat(moneyValue, formatText, fieldLength))
    End Sub
End Class
