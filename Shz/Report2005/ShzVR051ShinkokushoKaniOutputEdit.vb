' Fills the simplified-method consumption tax return form from the data set in the output info and
' sends each value to a named field on the report engine. OutputEdit opens the corporate or
' individual form, picks the layers for the output kind, and then runs the field filling. The
' client-info row it stores in a field is read by the filling code for every fallback value. The
' customize settings can turn off the name and tax accountant fields through SetPrintUmu. Two
' helpers format the money amounts in yen or in hundred-yen units.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.UI2005
''' <summary>
''' The four print flags start as True and are only changed by SetPrintUmu. They are never reset, so
''' a later call on the same instance keeps any values set by an earlier call.
''' </summary>
Public Class ShzVR051ShinkokushoKaniOutputEdit
    Inherits EditBase

    Private m_PrintShimeiKbn As Boolean = True  '氏名を印字するか
    Private m_PrintZeiKbn As Boolean = True     '税理士を印字するか
    Private m_PrintZeiTelKbn As Boolean = True   '税理士電話番号を印字するか
    Private m_PrintZeiJimushoKbn As Boolean = True  '税理士事務所名を印字するか


    ''' <summary>
    ''' Set by OutputEdit before SetShzVR051ShinkokushoKani runs, which reads it without checking.
    ''' Calling the filling code without going through OutputEdit would find it Nothing.
    ''' </summary>
    Private m_ShzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
    '*************************************************************************************************
    'ライブラリ呼び出し  
    '*************************************************************************************************
    ''' <summary>
    ''' ライブラリ呼び出し
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks>レポート様式を呼び出すと共に印字内容の編集を行なう</remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Finally block closes the form even when a step throws. Because the Try starts before
        ' FormOpen, FormClose also runs when the failure happens before any form is opened.
        Try
            '' ''◎ 固定項目

            Dim KomonsakiInfoData As New ShzKomonsakiInfoData
            ' Only the first row of the client table is used, so the table must hold at least one
            ' row or the indexer throws.
            KomonsakiInfoData.Merge(info.Data.Tables(KomonsakiInfoData.M_CmmKomonsakiInfo.TableName))
            m_ShzKomonsakiInfoRow = KomonsakiInfoData.M_CmmKomonsakiInfo(0)

            Dim Data As New ShzBaseData
            Data.Merge(info.Data.Tables("T_ShzBase"))

            Dim edit As New ShzVR051ShinkokushoKaniData
            edit.Merge(info.Data.Tables(edit.T_ShzVR051ShinkokushoKani.TableName))
            Dim row As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow = edit.T_ShzVR051ShinkokushoKani(0)
            'フォームオープン
            If Me.m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
                'フォーム選択
                report.FormOpen("CorShzVR051ShinkokushoKaniHojin", False)
            Else
                'フォーム選択
                report.FormOpen("CorShzVR051ShinkokushoKaniKojin", False)
            End If
            'レポート宣言 

            Select Case info.ReportSyurui
                ' Each output kind gets its own layer list. An output kind not listed here sets no
                ' layer and leaves the engine's default.
                Case ReportSyurui.Pdf, ReportSyurui.PdfBefore
                    report.LayerSet("A,MNB,B")          '全部印刷

                Case ReportSyurui.Syoka
                    report.LayerSet("A,B,I")            '税務書面

                Case ReportSyurui.Komon
                    report.LayerSet("A,B,H,I")
            End Select

            ' PositionSetting runs before the fields are filled, on the form opened above.
            PositionSetting(report, info)
            SetShzVR051ShinkokushoKani(report, info)
        Finally
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills every variable field. Each value follows a fixed priority: the row's own value when
    ''' its override flag is set, otherwise the client master. For a corporation the company values
    ''' are used. For an individual, NozeichiAddressInyoMotoKbn chooses between the representative's
    ''' values and the company values.
    ''' </summary>
    Private Sub SetShzVR051ShinkokushoKani(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        '' ''◎ 変動項目 
        Dim data As New ShzVR051ShinkokushoKaniData
        ' The return row and the client row are both taken from index 0, so a row must exist in
        ' each table.
        data.Merge(info.Data.Tables(data.T_ShzVR051ShinkokushoKani.TableName))

        Dim dataKomonsaki As New ShzKomonsakiInfoData
        ' The whole data set is merged here, not a single table, so these copies also carry any
        ' other tables the typed sets define.
        dataKomonsaki.Merge(info.Data)

        Dim dataBase As New ShzBaseData
        dataBase.Merge(info.Data)

        ' customData stays Nothing when no customize settings are supplied. In that case the era
        ' comes from today, and the submission date and MyNumber fields are left empty.
        Dim customData As ShzReportDataHolderData
        If Not info.Customize Is Nothing Then
            'カスタマイズ設定読み込み（印刷区分）
            customData = info.Customize

            '印字の有無を取り出す処理
            SetPrintUmu(info, customData.PrintKbn)
        End If


        Dim row As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow = data.T_ShzVR051ShinkokushoKani(0)

        '------枠外

        report.Text("R-UE-S1", row.RangaiUpper1)                      '枠外上段仮名

        report.Text("R-UE-S2", row.RangaiUpper2)                      '枠外上段自由欄


        Dim GG As String
        ' A non-blank era from the customize settings wins. Otherwise the era of the current
        ' system date is printed.
        If Not customData Is Nothing AndAlso NullReplace.NStr(customData.TeishutsuEra) <> "" Then

            report.Text("GG", customData.TeishutsuEra)
        Else
            Dim date1 As DateTime = DateTime.Now
            Dim eraUtil As DateUtil = New DateUtil()
            Dim era1 As JapaneseEra = eraUtil.ToJapaneseEra(date1)
            GG = era1.Era
            report.Text("GG", GG)
        End If

        If Not customData Is Nothing Then
            '提出年月日
            report.Text("YY", customData.TeishutsuYear)

            ' RSet pads on the left to two characters, so month "3" prints as " 3".
            report.Text("MM", RSet(customData.TeishutsuMonth, 2))

            report.Text("DD", RSet(customData.TeishutsuDay, 2))
        End If
        '税務署
        If row.ZeimuShochoNameKbn = True Then

            report.Text("ZEIMU", row.ZeimuShochoName)
        Else
            report.Text("ZEIMU", m_ShzKomonsakiInfoRow.TeishutsusakiZeimushoName)
        End If

        '郵便番号(納税地)
        Dim yubin As String = String.Empty

        ' Postal code priority: the row's own value if flagged, then the company zip for
        ' corporations. For individuals, code "0" uses the representative's zip and any other code
        ' uses the company zip.
        If row.NozeichiYubinKbn = True Then
            yubin = row.NozeichiYubin
        ElseIf Me.m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
            yubin = Me.m_ShzKomonsakiInfoRow.ZipCode
        Else
            If row.NozeichiAddressInyoMotoKbn.Equals("0") Then
                yubin = Me.m_ShzKomonsakiInfoRow.DaihyoshaZipCode
            Else
                yubin = Me.m_ShzKomonsakiInfoRow.ZipCode
            End If

        End If

        If Not String.IsNullOrEmpty(yubin.Replace(" ", "")) Then
            ' For example, "123-4567" splits into "123" for YUBIN1 and "4567" for YUBIN2.
            Dim yubins() As String = yubin.Split("-"c)
            ' A postal code that is blank or only spaces prints nothing. A non-blank value
            ' without a hyphen is printed whole in the first part.
            report.Text("YUBIN1", yubins(0))
            If yubins.Length > 1 Then report.Text("YUBIN2", yubins(1))
        End If
        '住所フリガナ
        Dim strFura As String = String.Empty
        ' Same priority as the postal code. The two furigana lines are joined into one field.
        If row.NozeichiAddressFuriganaKbn = True Then
            strFura = row.NozeichiAddressFurigana1 + row.NozeichiAddressFurigana2
        ElseIf Me.m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
            strFura = Me.m_ShzKomonsakiInfoRow.AddressFurigana1 + Me.m_ShzKomonsakiInfoRow.AddressFurigana2
        Else
            If row.NozeichiAddressInyoMotoKbn.Equals("0") Then
                strFura = Me.m_ShzKomonsakiInfoRow.DaihyoshaAddressFurigana1 + Me.m_ShzKomonsakiInfoRow.DaihyoshaAddressFurigana2
            Else
                strFura = Me.m_ShzKomonsakiInfoRow.AddressFurigana1 + Me.m_ShzKomonsakiInfoRow.AddressFurigana2
            End If

        End If
        report.Text("NOUZEIFURIGANA", strFura)
        '(納税地)

        If row.NozeichiAddressKbn = True Then

            report.Text("NOUZEI-1", row.NozeichiAddress1)


            report.Text("NOUZEI-2", row.NozeichiAddress2)


        ElseIf Me.m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then
            report.Text("NOUZEI-1", Me.m_ShzKomonsakiInfoRow.Address1)


            report.Text("NOUZEI-2", Me.m_ShzKomonsakiInfoRow.Address2)


        Else
            ' Unlike the postal code and furigana, an individual whose code is neither "0" nor "1"
            ' gets no address printed at all.
            If row.NozeichiAddressInyoMotoKbn.Equals("0") Then
                report.Text("NOUZEI-1", Me.m_ShzKomonsakiInfoRow.DaihyoshaAddress1)
                report.Text("NOUZEI-2", Me.m_ShzKomonsakiInfoRow.DaihyoshaAddress2)
            ElseIf row.NozeichiAddressInyoMotoKbn.Equals("1") Then
                report.Text("NOUZEI-1", Me.m_ShzKomonsakiInfoRow.Address1)
                report.Text("NOUZEI-2", Me.m_ShzKomonsakiInfoRow.Address2)
            End If

        End If

        '電話番号(納税地)
        Dim strTel As String = String.Empty
        ' When an individual's code is neither "0" nor "1", strTel stays empty and no phone number
        ' is printed.
        If row.NozeichiTelKbn = True Then


            strTel = row.NozeichiTel


        ElseIf Me.m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then


            strTel = Me.m_ShzKomonsakiInfoRow.Tel1


        ElseIf row.NozeichiAddressInyoMotoKbn.Equals("0") Then


            strTel = Me.m_ShzKomonsakiInfoRow.DaihyoshaTel


        ElseIf row.NozeichiAddressInyoMotoKbn.Equals("1") Then


            strTel = Me.m_ShzKomonsakiInfoRow.Tel1


        End If

        If Not String.IsNullOrEmpty(strTel) Then


            Dim strTels() As String = Split(strTel, "-")


            ' Only a number with exactly two hyphens is printed. "03-1234-5678" fills all three
            ' parts, while "0312345678" or a number with four parts prints nothing.
            If strTels.Length = 3 Then


                report.Text("TEL-1", strTels(0))


                report.Text("TEL-2", strTels(1))


                report.Text("TEL-3", strTels(2))


            End If


        End If
        '屋号フリガナ



        If row.YagoFuriganaKbn = True Then


            report.Text("YAGO-1", row.YagoFurigana)


        ElseIf Me.m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then


            ' For corporations the client's name and name furigana fill the trade-name fields.
            report.Text("YAGO-1", Me.m_ShzKomonsakiInfoRow.KomonsakiNameFurigana)


        Else


            report.Text("YAGO-1", Me.m_ShzKomonsakiInfoRow.YagoFurigana)


        End If

        '屋号

        If row.YagoKbn = True Then


            report.Text("YAGO-2", row.Yago)


        ElseIf Me.m_ShzKomonsakiInfoRow.HojinKojinKbn = False Then


            report.Text("YAGO-2", Me.m_ShzKomonsakiInfoRow.KomonsakiName)


        Else


            report.Text("YAGO-2", Me.m_ShzKomonsakiInfoRow.Yago)


        End If

        'Etax対応 個人番号/法人番号
        If Not customData Is Nothing Then
            report.Text("HojinKojinNumber", customData.MyNumber)
        End If

        '代表者フリガナ



        If row.DaihyoshaFuriganaKbn = True Then


            report.Text("DAIHYO-FURI", row.DaihyoshaFurigana)


        Else


            report.Text("DAIHYO-FURI", Me.m_ShzKomonsakiInfoRow.DaihyoshaNameFurigana)


        End If

        '代表者氏名



        If Me.m_PrintShimeiKbn = True Then
            ' The representative name is skipped entirely when the customize setting turns off the
            ' name.
            If row.DaihyoshaNameKbn = True Then


                report.Text("DAIHYO", row.DaihyoshaName)


            Else


                report.Text("DAIHYO", Me.m_ShzKomonsakiInfoRow.DaihyoshaName)


            End If
        End If

        '振替納税 
        If (dataKomonsaki.M_CmmKomonsakiInfo(0).HojinKojinKbn AndAlso row.FurikaeKeizokuKbn) Then


            ' "1" is printed only for an individual (HojinKojinKbn True) who continues transfer
            ' payment. Corporations always get "2".
            report.Text("Furikae", "1")


        Else


            report.Text("Furikae", "2")


        End If
        '課税期間
        ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-", row.NFromKazeiKikan, UserContext.Komonsaki.FromJigyoNendo)
        ' Each call pairs the row's period date with the client's fiscal-year bound from
        ' UserContext.
        ShzReportCommon.SetReportDateText(report, "KIKAN-IT-", row.NToKazeiKikan, UserContext.Komonsaki.ToJigyoNendo)

        '申告区分

        Dim shinkokuName As String = ShzCommon.ShinkokushoKbn.GetName(row.ShinkokushoKbn)
        ' The code's name is printed only when the lookup finds one, but the raw code is always
        ' sent to SHINKOKUKBN.
        If Not String.IsNullOrEmpty(shinkokuName) Then
            report.Text("KBN", shinkokuName)
        End If

        report.Text("SHINKOKUKBN", row.ShinkokushoKbn)


        '（2,4:中間申告・中間申告の修正申告）
        If row.ShinkokushoKbn = "2" OrElse _
            row.ShinkokushoKbn = "4" Then
            Dim pStart As Object
            Dim pEnd As Object
            ' For interim returns, the row's own taxable period is used when its start is a valid
            ' date. Otherwise the client's fiscal year is used.
            If IsDate(row.NFromKazeiKikan) Then
                pStart = row.NFromKazeiKikan
                pEnd = row.NToKazeiKikan
            Else
                pStart = UserContext.Komonsaki.FromJigyoNendo
                pEnd = UserContext.Komonsaki.ToJigyoNendo
            End If
            ' 課税期間1～2
            ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", _
                            row.NFromChukanShinkokuKikan, pStart)
            ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", _
                            row.NToChukanShinkokuKikan, pEnd)

        End If
        '六(1) 
        Dim sin1 As String = RSetFormat((row.KaniKingaku1), "##,###,###,###,000", 19, False)
        ' The mask ends in 000, so the padded text always ends in three digits. Cutting the last
        ' three characters prints the amount without its lowest three digits.
        sin1 = sin1.Substring(0, (sin1.Length - 3))


        report.Text("SIN-1", sin1)


        Dim dataTKaniShinkokushoHyo4Row As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow
        dataTKaniShinkokushoHyo4Row = data.T_ShzVR051ShinkokushoKani(0)


        ' Each index maps to column KaniKingakuN and field SIN-N. This list prints in full yen,
        ' while the next list prints in hundred-yen units. Moving an index between lists changes
        ' its unit.
        For Each index As Integer In _
            New Integer() _
                {2, 3, 4, 5, 6, 7, 8, 13, 15, 16, 17, 19, 24, 26}



            SetReportMoneyText(report, String.Format("SIN-{0}", index), _
                NullReplace.NDec(dataTKaniShinkokushoHyo4Row.Item(String.Format("KaniKingaku{0}", index))))
        Next


        For Each index As Integer In _
            New Integer() _
                {9, 10, 11, 12, 14, 18, 20, 21, 22, 23, 25}

            SetReportMoneyTextUnit100YenWithoutKetaKugiri(report, String.Format("SIN-{0}", index), _
                NullReplace.NDec(dataTKaniShinkokushoHyo4Row.Item(String.Format("KaniKingaku{0}", index))))
        Next


        ' Each Yuko/Muko pair prints "1" or "2", with Yuko checked first. When neither flag is
        ' set, the field is left blank.
        If row.KappuKijunYuko Then


            report.Text("KATU", "1")


        ElseIf row.KappuKijunMuko Then


            report.Text("KATU", "2")


        End If


        If row.NobebaraiKijunYuko Then


            report.Text("EN", "1")


        ElseIf row.NobebaraiKijunMuko Then


            report.Text("EN", "2")


        End If

        '長期大工事を施工し工事進行基準の方法により経理している

        If row.KojiShinkoKijunYuko Then
            report.Text("KOJI", "1")
        ElseIf row.KojiShinkoKijunMuko Then
            report.Text("KOJI", "2")
        End If

        '現金主義

        If row.GenkinShugiYuko Then
            report.Text("GENKIN", "1")
        ElseIf row.GenkinShugiMuko Then
            report.Text("GENKIN", "2")
        End If

        '中小企業者の特例
        If row.TokureiYuko Then
            report.Text("KISOK", "1")
        ElseIf row.TokureiMuko Then
            report.Text("KISOK", "2")
        End If

        ' The amount is always printed, even when zero. The rate is printed only when the amount
        ' is non-zero, as in 45.3 becoming " 45.3" in a five-character field.
        report.Text("GYOSYU-KIN(01)", RSetFormat(row.KazeiUriage1Kingaku, "##,###,###,###", 14))

        If row.KazeiUriage1Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(01)", RSetFormat(row.KazeiUriage1Rate, "##0.0", 5))
        End If
        report.Text("GYOSYU-KIN(02)", RSetFormat(row.KazeiUriage2Kingaku, "##,###,###,###", 14))

        If row.KazeiUriage2Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(02)", RSetFormat(row.KazeiUriage2Rate, "##0.0", 5))
        End If
        report.Text("GYOSYU-KIN(03)", RSetFormat(row.KazeiUriage3Kingaku, "##,###,###,###", 14))

        If row.KazeiUriage3Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(03)", RSetFormat(row.KazeiUriage3Rate, "##0.0", 5))
        End If
        report.Text("GYOSYU-KIN(04)", RSetFormat(row.KazeiUriage4Kingaku, "##,###,###,###", 14))

        If row.KazeiUriage4Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(04)", RSetFormat(row.KazeiUriage4Rate, "##0.0", 5))
        End If
        report.Text("GYOSYU-KIN(05)", RSetFormat(row.KazeiUriage5Kingaku, "##,###,###,###", 14))

        If row.KazeiUriage5Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(05)", RSetFormat(row.KazeiUriage5Rate, "##0.0", 5))
        End If
        report.Text("GYOSYU-KIN(06)", RSetFormat(row.KazeiUriage6Kingaku, "##,###,###,###", 14))

        If row.KazeiUriage6Kingaku <> 0 Then
            report.Text("GYOSYU-WARI-1(06)", RSetFormat(row.KazeiUriage6Rate, "##0.0", 5))
        End If

        If row.TokureitekiyoYuko Then
            report.Text("TOKUREI", "1")
        ElseIf row.TokureitekiyoMuko Then
            report.Text("TOKUREI", "2")
        End If
        'Etax対応 2割特例
        If row.NiwaritokureiKbn = True Then
            ' With no special-case flag, "2" is printed only in e-Tax mode. Otherwise the field
            ' stays blank.
            report.Text("NiwaritokureiKbn", "1")
        ElseIf ReportCommonInfo.Instance.Etax = True Then
            report.Text("NiwaritokureiKbn", "2")
        End If

        '振込依頼
        If (dataKomonsaki.M_CmmKomonsakiInfo(0).HojinKojinKbn AndAlso row.KozaDoiKbn) Then
        Else
            '申告分類＝「１．確定申告」または「３．仮決算による中間申告（中間申告書を提出する法人）」の場合
            If (New String() {"1", "3"}).Contains(row.ShinkokushoKbn) AndAlso _
            row.KaniKingaku26 < 0 Then

                ''また、「還付金預金口座」欄の入力がある場合、印字するものとする。
                report.Text("GINKOU-P", row.BankName)

                ' Individuals who agreed to the account transfer skip this block. Everyone else
                ' gets bank details only for codes "1" or "3" when KaniKingaku26 is below zero.
                If row.BankKbn <> "0" Then
                    report.Text("GINKOU", row.BankKbn)
                End If


                report.Text("HONTEN", row.ShitenName)


                ' Branch kind codes "0" and "6" leave the branch-kind field blank, just as bank
                ' kind "0" does above.
                If row.ShitenKbn <> "0" AndAlso _
                    row.ShitenKbn <> "6" Then
                    report.Text("HONTENKBN", row.ShitenKbn)
                End If


                report.Text("YOKINKBN", ShzCommon.YokinKbn.GetName(row.YokinName))
                report.Text("KOUZA", row.KozaBango)


                report.Text("YUBIN-KIGO1", row.YokinNo1)


                report.Text("YUBIN-KIGO2", row.YokinNo2)


                report.Text("YUBIN-MEI", row.YubinkyokuName)
            End If
        End If

        ' "1" is printed for an individual with account consent and "2" for an individual without
        ' it. Corporations always get an empty value.
        If (dataKomonsaki.M_CmmKomonsakiInfo(0).HojinKojinKbn AndAlso row.KozaDoiKbn) Then
            report.Text("Kokin", "1")
        ElseIf dataKomonsaki.M_CmmKomonsakiInfo(0).HojinKojinKbn Then
            report.Text("Kokin", "2")
        Else
            report.Text("Kokin", "")
        End If
        '税理士署名

        Dim dataZeirishiShomeiData As New ShzZeirishiShomeiData
        ' The signature data is built from the client and base data merged above, together with
        ' the user context.
        dataZeirishiShomeiData = ShzUICommon.GetZeirishiShomeiData(Me.UserContext, dataKomonsaki, dataBase)

        If m_PrintZeiJimushoKbn = True Then
            report.Text("ZH-ZeirishiJimusho", dataZeirishiShomeiData.JimushoName)
        End If


        ' When there is no office name, the accountant name goes to ZEIRISHI-MEI. When there is
        ' one, it goes to the field beside the office name.
        If m_PrintZeiKbn Then
            '税理士署名が事務所名の場合、税理士名が印字されます対応
            If (dataZeirishiShomeiData.JimushoName = "") Then
                report.Text("ZEIRISHI-MEI", dataZeirishiShomeiData.ZeirishiName)
            Else
                report.Text("ZH-Zeirishimei", dataZeirishiShomeiData.ZeirishiName)
            End If
        End If

        If m_PrintZeiTelKbn AndAlso _
            Not String.IsNullOrEmpty(dataZeirishiShomeiData.ZeirishiTel) Then


            Dim strTels() As String = Split(dataZeirishiShomeiData.ZeirishiTel, "-")


            ' Follows the same three-part rule as the taxpayer phone number.
            If strTels.Length = 3 Then


                report.Text("Z-TEL1", strTels(0))


                report.Text("Z-TEL2", strTels(1))


                report.Text("Z-TEL3", strTels(2))


            End If


        End If

        '備考 
        If row.Zeirishiho30JoKbn = True Then


            ' When the row's override flag is set, the row's checkbox decides "1" or "2".
            ' Otherwise the client master's value decides.
            If row.Zeirishiho30Jo = True Then

                report.Text("ZEIRI-30", "1")
            Else
                report.Text("ZEIRI-30", "2")
            End If
        ElseIf Me.m_ShzKomonsakiInfoRow.Zeirishiho30Jo = True Then
            report.Text("ZEIRI-30", "1")
        Else
            report.Text("ZEIRI-30", "2")
        End If

        If row.Zeirishiho33Jo2Kbn = True Then
            If row.Zeirishiho33Jo2 = True Then

                report.Text("ZEIRI-33-2", "1")

            Else

                report.Text("ZEIRI-33-2", "2")

            End If

        ElseIf Me.m_ShzKomonsakiInfoRow.Zeirishiho33Jo2 = True Then

            report.Text("ZEIRI-33-2", "1")

        Else

            report.Text("ZEIRI-33-2", "2")

        End If

        '枠外下段
        report.Text("R-SHITA-S1", row.RangaiLower1)
        report.Text("R-SHITA-S2", row.RangaiLower2)
        '還付請求税額の振込みを行う


        If ReportCommonInfo.Instance.Etax Then
            ' Decimal.Compare(0, x) > 0 means x is negative. Any code other than "2" or "4"
            ' qualifies here, which is wider than the "1"/"3" check used for the bank block.
            If Not (row.ShinkokushoKbn.Equals("2")) AndAlso _
                Not (row.ShinkokushoKbn.Equals("4")) AndAlso _
                Decimal.Compare(0, row.KaniKingaku26) > 0 Then
                report.Text("DEN-ACCOUNT-OUT-KBN", "1")
            Else
                report.Text("DEN-ACCOUNT-OUT-KBN", "0")
            End If
        End If

        If ReportCommonInfo.Instance.Etax AndAlso
            row.TsuchiKiboKbn Then
            ' In e-Tax mode, a check mark is printed when the notice-request flag is set.
            report.Text("KanpukinKbn", "レ")
        End If
        row = Nothing
    End Sub
    '-- カスタマイズ印字が有効の場合印字の有無を取得する。
    Private Sub SetPrintUmu(ByVal info As OutputInfoItem, ByVal printKbn As Boolean)

        '印字の有無を取得する 設定クラス
        Dim print As FwkPrintItemSettingLogicGW = New FwkPrintItemSettingLogicGW

        '取り出したい設定キーをＡｒｒａｙＬｉｓｔに格納する
        Dim alKey As ArrayList = New ArrayList
        ' The setting list is fetched under this single key even when printKbn is False, but its
        ' values are read only when printKbn is True.
        alKey.Add("ShzVR051ShinK")

        Dim resultData As PrintItemSettingResultData = print.GetPrintItemSetting(Me.UserContext, alKey)

        If printKbn = True Then
            Dim monthEraPrintKbn As Boolean = False     ' 月日和暦年印字区分

            '各帳票の印刷区分の設定
            If info.ReportSyurui = ReportSyurui.Pdf OrElse info.ReportSyurui = ReportSyurui.PdfBefore Then  'PDF作成
                ' The third argument passed to PrintUmu is True only for the two PDF kinds. Other
                ' output kinds pass False.
                monthEraPrintKbn = True
            End If

            ' For output kinds outside these four, the flags keep their current values.
            If info.ReportSyurui = ReportSyurui.Pdf OrElse info.ReportSyurui = ReportSyurui.PdfBefore OrElse _
                    info.ReportSyurui = ReportSyurui.Syoka OrElse info.ReportSyurui = ReportSyurui.Komon Then   '税務署への提出用
                m_PrintShimeiKbn = resultData.PrintUmu("ShzVR051ShinkokushoKaniOutputEdit", "SimeiKbn", monthEraPrintKbn)
                m_PrintZeiJimushoKbn = resultData.PrintUmu("ShzVR051ShinkokushoKaniOutputEdit", "ZeiJimushoNameKbn", monthEraPrintKbn)
                m_PrintZeiKbn = resultData.PrintUmu("ShzVR051ShinkokushoKaniOutputEdit", "ZeiKbn", monthEraPrintKbn)
                m_PrintZeiTelKbn = resultData.PrintUmu("ShzVR051ShinkokushoKaniOutputEdit", "ZeiTelKbn", monthEraPrintKbn)
            End If

        End If

    End Sub

    ''' <param name="report">レポートエンジン</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="moneyValue">設定値</param>
    Private Sub SetReportMoneyTextUnit100YenWithoutKetaKugiri(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        ' The mask ends in 00, so at least two digits exist to cut. Dropping the last two
        ' characters prints the amount in hundred-yen units.
        Dim text As String = RSetFormat(moneyValue, "##,###,###,###,#00", 19, False)
        text = text.Substring(0, text.Length - 2)
        report.Text(targetObjectName, text)
    End Sub

    ''' <param name="report">レポートエンジン</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="moneyValue">設定値</param>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal)
        ' This mask has no 0 placeholder, so unlike the two hundred- and thousand-unit masks it
        ' forces no digit. Amounts print in full yen, right-aligned to 19 characters.
        report.Text(targetObjectName, RSetFormat(moneyValue, "##,###,###,###,###", 19, False))
    End Sub

End Class
