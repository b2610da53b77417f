' Fills the front page of the refund statement. OutputEdit picks one of four form layouts using
' ShinkokushoYoshikiKbn in T_ShzBase and the HojinKojinKbn flag of the first client row. It then
' sets the visible layers and hands off to EditDataSet, which copies header, asset, export and
' bank data from info.Data onto named report fields. The client dataset is kept in the
' komonsakiInfoDS field so that EditDataSet and the GetKeiriHoshiki call can read it, and
' OutputEdit disposes it only after EditDataSet returns. Each source table is merged into its own
' typed dataset before its rows are read.
Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
'''  帳票出力編集：消費税の還付申告に関する明細書（表面）帳票出力編集クラス
''' </summary>
Public Class ShzKanpuMeisaiOmoteOutputEdit
    Inherits EditBase


    ''' <summary>
    ''' Form names used when ShinkokushoYoshikiKbn is not "6": HojinKojinKbn False picks the Hojin
    ''' name and True picks the Kojin name. The R5 pair below is chosen when the code is "6".
    ''' </summary>
    Private FormName_Hojin As String = "CorShzHojinKanpuMeisaiOmote"
    Private FormName_Kojin As String = "CorShzKojinKanpuMeisaiOmote"
    Private FormName_HojinR5 As String = "CorShzVR051HojinKanpuMeisaiOmo"
    Private FormName_KojinR5 As String = "CorShzVR051KojinKanpuMeisaiOmo"
    ''' <summary>起動コンポーネントDS を呼び出し元より受取り、データセットに展開するDS</summary>
    Private komonsakiInfoDS As ShzKomonsakiInfoData
    ' -----------------------------------------------------
    ''' <summary>
    ''' 帳票ファイルをオープンし、データをセットする。
    ''' </summary>
    ''' <param name="Report">レポートプレビュークラス</param>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Try
            '起動コンポーネントDS(専用) を、データセットにマージする
            komonsakiInfoDS = New ShzKomonsakiInfoData()
            ' Only the M_CmmKomonsakiInfo table is pulled from info.Data. Reading row 0 on the
            ' next line needs that table to hold at least one row; otherwise it throws before any
            ' form is opened, and the Finally block still calls FormClose.
            komonsakiInfoDS.Merge(info.Data.Tables(komonsakiInfoDS.M_CmmKomonsakiInfo.TableName))
            Dim masterRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoDS.M_CmmKomonsakiInfo(0)

            ' T_ShzBase
            Dim tShzBaseDs As New ShzBaseData()
            tShzBaseDs.Merge(info.Data.Tables("T_ShzBase"))
            ' Form choice splits on two values. For example, ShinkokushoYoshikiKbn "6" with
            ' HojinKojinKbn True opens FormName_KojinR5, and any other code with HojinKojinKbn
            ' False opens FormName_Hojin. Equals compares the exact string, so "6" with
            ' surrounding spaces falls to the older forms.
            If (tShzBaseDs.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6")) Then
                If masterRow.HojinKojinKbn = False Then
                    Report.FormOpen(FormName_HojinR5, False)
                Else
                    Report.FormOpen(FormName_KojinR5, False)
                End If
            Else
                If masterRow.HojinKojinKbn = False Then
                    Report.FormOpen(FormName_Hojin, False)
                Else
                    Report.FormOpen(FormName_Kojin, False)
                End If
            End If

            'レイヤー制御
            Dim S As String = String.Empty
            ' Layers A, B and C are always shown, and D or E is added by report type. Zeikomi
            ' gives "A,B,C,D", Zeinuki gives "A,B,C,E", and any other ReportSyurui leaves "A,B,C".
            S = "A,B,C"

            Select Case info.ReportSyurui '帳票種類により制御分岐
                Case ReportSyurui.Zeikomi '税込みの場合
                    S &= ",D"
                Case ReportSyurui.Zeinuki '税抜きの場合
                    S &= ",E"
            End Select

            Report.LayerSet(S)

            ' Positions are set after the form is open and the layers are chosen, and before any
            ' data is written.
            Me.PositionSetting(Report, info)

            ' EditDataSet reads the komonsakiInfoDS field, so it has to run here, before the
            ' Finally block disposes that field.
            Call EditDataSet(Report, info)

        Finally
            '終了処理
            Report.FormClose()
            ' The field is disposed here rather than in EditDataSet because both methods read it.
            ' The null check covers a failure before the dataset was created.
            If komonsakiInfoDS IsNot Nothing Then
                komonsakiInfoDS.Dispose()
            End If
        End Try

    End Sub


    ' -----------------------------------------------------
    ''' <summary>
    ''' データセットをセットする処理
    ''' </summary>
    ''' <param name="Report">レポートプレビュークラス</param>
    Private Sub EditDataSet(ByVal Report As EngineBase, info As OutputInfoItem)

        ' Reads row 0 of the client table that OutputEdit has already merged, so this method
        ' depends on that field being filled and not yet disposed.
        Dim masterRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoDS.M_CmmKomonsakiInfo(0)
        Dim meisaishoDs As ShzKanpuMeisaishoData
        Dim shisanDs As ShzKanpuShisanData
        Dim yushutsuDs As ShzKanpuYushutsuData
        Dim kihonDs As Shz8perShinkokushoIppanData
        Dim kihonDs0 As ShzShinkokushoIppanData
        Dim kihonDsR05 As ShzV272ShinkokushoIppanData


        Try

            Dim commLogicGw As ShzCommonLogicGW

            meisaishoDs = New ShzKanpuMeisaishoData()
            ' Each detail table is merged into a fresh typed dataset. Only the first statement row
            ' is used, so T_ShzKanpuMeisaisho must hold at least one row.
            meisaishoDs.Merge(info.Data.Tables(meisaishoDs.T_ShzKanpuMeisaisho.TableName))

            Dim meisaishoRow As ShzKanpuMeisaishoData.T_ShzKanpuMeisaishoRow = meisaishoDs.T_ShzKanpuMeisaisho(0)

            shisanDs = New ShzKanpuShisanData() '税関係資産
            shisanDs.Merge(info.Data.Tables(shisanDs.T_ShzKanpuShisan.TableName))

            yushutsuDs = New ShzKanpuYushutsuData() '輸出関係資産
            yushutsuDs.Merge(info.Data.Tables(yushutsuDs.T_ShzKanpuYushutsu.TableName))


            '==========================================================
            'ヘッダー
            '==========================================================
            Dim head As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)

            '-----------------------
            '納税地
            '-----------------------
            Dim displayAddress As String = NStr(head("nozeichiAddressInyoMotoKbn"))
            ' The two address parts from the header are joined with no separator. The result is
            ' used only when NozeichiAddressKbn is True.
            Dim Address As String = NStr(head("NozeichiAddress1")) & NStr(head("NozeichiAddress2"))
            Dim addressKbn As Boolean = NBool(head("NozeichiAddressKbn"))

            '-----------------------
            '代表者
            '-----------------------
            Dim Daihyonasha As String = NStr(head("DaihyoshaName"))
            Dim DaihyonashaKbn As Boolean = NBool(head("DaihyoshaNameKbn"))
            '-----------------------
            '屋号
            '-----------------------
            Dim kojinBango As String = NStr(head("Yago"))
            ' Yago and its flag feed the Name field in the HojinKojinKbn False branch below.
            Dim kojinBangoKbn As Boolean = NBool(head("YagoKbn"))
            '-----------------------
            '課税期間
            '-----------------------
            Call ShzReportCommon.SetFuhyoReportDateText(Report, "KIKAN-ZI-", head("FromKazeiKikan"))
            ' Both ends of the period are written through the shared helper, using the KIKAN-ZI-
            ' and KIKAN-IT- field prefixes.
            Call ShzReportCommon.SetFuhyoReportDateText(Report, "KIKAN-IT-", head("ToKazeiKikan"))


            '***** 明細書提出物の名義人とする *****
            Dim Name As String = String.Empty    '名称
            Dim Address2 As String = String.Empty    '納税地

            ' Name and address each come from the header when their flag is True, and from the
            ' client master otherwise. With HojinKojinKbn False, the master fallback is Address1 &
            ' Address2 and KomonsakiName; in the other branch it is the representative's data.
            If (masterRow.HojinKojinKbn = False) Then
                '納税地
                If (addressKbn = True) Then
                    Address2 = Address
                Else
                    Address2 = masterRow.Address1 & masterRow.Address2
                End If
                '名称
                If (kojinBangoKbn = True) Then
                    Name = kojinBango
                Else
                    Name = masterRow.KomonsakiName
                End If
            Else
                '住所
                If (addressKbn = True) Then
                    Address2 = Address
                Else
                    ' With the flag off, nozeichiAddressInyoMotoKbn picks the source: "0" uses the
                    ' representative's address and "1" uses the client address. Any other value
                    ' leaves Address2 empty, so the field prints blank.
                    Select Case displayAddress
                        Case "0"
                            Address2 = masterRow.DaihyoshaAddress1 & masterRow.DaihyoshaAddress2
                        Case "1"
                            Address2 = masterRow.Address1 & masterRow.Address2
                    End Select
                End If
                '代表者
                If (DaihyonashaKbn = True) Then
                    Name = Daihyonasha
                Else
                    Name = masterRow.DaihyoshaName
                End If
            End If
            Report.Text("Address", Address2)
            Report.Text("Name", Name)

            '-----------------------
            '輸出取引に係る資産の譲渡等を行った事業（チェックボックス）
            '-----------------------
            Report.Visible("Circle-YushutsuKbn", meisaishoRow.RiyuMenzeiTorihikiKbn)
            '-----------------------
            '設備投資による新増築の資産の譲渡等を行った場合（チェックボックス）
            '-----------------------
            Report.Visible("Circle-SetsubiKbn", meisaishoRow.RiyuSetsubiToshiKbn)
            '-----------------------
            'それ以外（チェックボックス）
            '-----------------------
            Report.Visible("Circle-OtherKbn", meisaishoRow.RiyuSonotaKbn)
            '-----------------------
            '        それ以外（内容）
            '-----------------------
            Report.Text("Other", meisaishoRow.RiyuSonotaNaiyo)
            '-----------------------
            '申告する消費税及び地方消費税額（課税資産の譲渡等の対価の額）（チェックボックス）
            '-----------------------
            If (meisaishoRow.KazeiShisanZeiKbn = False) Then
                ' When the statement has no setting of its own, the accounting method is fetched
                ' for this client. Every branch below leaves exactly one of the two circles
                ' visible.
                commLogicGw = New ShzCommonLogicGW()
                Dim keiriTaishosha As ShzKeiriHoshikiResultData = commLogicGw.GetKeiriHoshiki(Me.UserContext, komonsakiInfoDS)
                ' Only "2" selects tax-included; "1", an empty value or any other code shows
                ' tax-excluded.
                Select Case keiriTaishosha.KeiriHoshikiKbn
                    Case "1" 'VXの場合
                        Report.Visible("Circle-Zeikomi", False)
                        Report.Visible("Circle-Zeinuki", True)
                    Case "2" 'EXの場合
                        Report.Visible("Circle-Zeikomi", True)
                        Report.Visible("Circle-Zeinuki", False)
                    Case Else '経理対象者区分が未設定の場合、V2.0-2.4のデフォルトは税抜き
                        Report.Visible("Circle-Zeikomi", False)
                        Report.Visible("Circle-Zeinuki", True)
                End Select
            Else
                ' When the statement's own setting is used, "0" means tax-included and every other
                ' value, empty included, means tax-excluded.
                Select Case meisaishoRow.KazeiShisanZei  '税込み:0 税抜:1
                    Case "0" '税込み
                        Report.Visible("Circle-Zeikomi", True)
                        Report.Visible("Circle-Zeinuki", False)
                    Case Else
                        Report.Visible("Circle-Zeikomi", False)
                        Report.Visible("Circle-Zeinuki", True)
                End Select
            End If
            '-----------------------
            '（課税資産の譲渡等の対価の額）・・DS
            '-----------------------
            'プログラム内で取得できるように並び替え
            Dim shisanRows As DataRow() = shisanDs.T_ShzKanpuShisan.Select("ShisanShubetsu='0'", "Renban ASC")

            Dim dateU As New DateUtil
            Dim i As Integer
            Dim sisanRow As ShzKanpuShisanData.T_ShzKanpuShisanRow
            ' Rows with ShisanShubetsu '0' are taken in Renban order and numbered from 1, so the
            ' first row fills the fields ending "-1", the second "-2", and so on. An empty result
            ' writes nothing.
            For i = 1 To shisanRows.Length
                sisanRow = DirectCast(shisanRows(i - 1), ShzKanpuShisanData.T_ShzKanpuShisanRow)
                Report.Text(String.Format("KazeiShisanShurui-{0}", i), sisanRow.ShisanShurui)    '資産の種類
                ' A continuing acquisition prints the word in its own field and leaves the date
                ' field blank. Otherwise the date prints only when NTorihikiDate passes IsDate, so
                ' a missing or unparseable date also leaves it blank.
                If sisanRow.KeizokuKbn = True Then                  '取得した日付　継続の場合
                    Report.Text(String.Format("KazeiJotoKeizoku-{0}", i), "継続")
                Else
                    If IsDate(sisanRow.NTorihikiDate) Then
                        Dim jpDate As JapaneseEra
                        jpDate = dateU.ToJapaneseEra(sisanRow.TorihikiDate)    '取得した日付  日付の場合
                        ' The date is built from the era, then the year text, then month and day
                        ' each formatted with the two-character "##" pattern, all joined by "・".
                        Report.Text(String.Format("KazeiJotoDate-{0}", i), _
                                                  String.Concat(jpDate.Era, jpDate.YearString, "・", _
                                                                Strings.RSetFormat(jpDate.Month, "##", 2), "・", _
                                                                Strings.RSetFormat(jpDate.Day, "##", 2)))
                    End If
                End If
                ' Amounts use a thousands-grouping pattern with width 16, the same width used for
                ' the export amounts below.
                Report.Text(String.Format("KazeiTorihikiGaku-{0}", i), Strings.RSetFormat(sisanRow.TorihikiKingaku, "###,###,###,###", 16))   '取得価格
                Report.Text(String.Format("KazeiTorihikiName-{0}", i), sisanRow.TorihikisakiName)    '取得先 名称
                Report.Text(String.Format("KazeiTorihikiAddress-{0}", i), sisanRow.TorihikisakiAddress)      '取得先 所在地
            Next

            '-----------------------
            '輸出取引に係る資産（外国へ搬出等）の取得価格（取得先以外の国）・・DS
            '-----------------------
            'プログラム内で取得できるように並び替え
            Dim yushutsuRows As DataRow() = yushutsuDs.T_ShzKanpuYushutsu.Select("", "Renban ASC")

            Dim Yushutsurow As ShzKanpuYushutsuData.T_ShzKanpuYushutsuRow
            ' All export rows are used, with no filter, in Renban order and numbered from 1 into
            ' the Yushutsu fields.
            For i = 1 To yushutsuRows.Length
                Yushutsurow = DirectCast(yushutsuRows(i - 1), ShzKanpuYushutsuData.T_ShzKanpuYushutsuRow)
                Report.Text(String.Format("YushutsuTorihikiName-{0}", i), Yushutsurow.TorihikisakiName)  '輸出取引先 名称
                Report.Text(String.Format("YushutsuTorihikiAddress-{0}", i), Yushutsurow.TorihikisakiAddress)    '輸出取引先 所在地
                Report.Text(String.Format("YushutsuTorihikiGaku-{0}", i), Strings.RSetFormat(Yushutsurow.TorihikiKingaku, "###,###,###,###", 16))  '取得価格
                Report.Text(String.Format("YushutsuTorihikiShohin-{0}", i), Yushutsurow.TorihikiShohinName)    '取引商品名
                Report.Text(String.Format("YushutsuZeikanName-{0}", i), Yushutsurow.ShokatsuZeikanName)  '輸出地を管轄する税関名
            Next

            '-----------------------
            '金融機関・・DS
            '-----------------------
            Report.Text("KinyukikanName", meisaishoRow.KinyukikanName)  '金融機関名称
            ' All five bank-type flags start False and at most one is set, so a KinyukikanKbn
            ' outside "1" to "5" hides every circle.
            Dim ginko As Boolean = False
            Dim kinko As Boolean = False
            Dim kumiai As Boolean = False
            Dim nokyo As Boolean = False
            Dim gyokyo As Boolean = False
            Select Case meisaishoRow.KinyukikanKbn
                Case "1" '銀行
                    ginko = True
                Case "2" '金庫
                    kinko = True
                Case "3" '組合
                    kumiai = True
                Case "4" '農協
                    nokyo = True
                Case "5" '漁協
                    gyokyo = True
            End Select
            ' Every circle is set, hidden ones included, so the result depends only on
            ' KinyukikanKbn.
            Report.Visible("Circle-Ginko", ginko)  '銀行(チェックボックス)
            Report.Visible("Circle-Kinko", kinko)  '金庫(チェックボックス)
            Report.Visible("Circle-kumiai", kumiai)  '組合(チェックボックス)
            Report.Visible("Circle-Nokyo", nokyo)  '農協(チェックボックス)
            Report.Visible("Circle-Gyokyo", gyokyo)  '漁協(チェックボックス)
            Report.Text("KinyukikanShiten", meisaishoRow.HonshitenName)  '本支店等名称

            ' The branch-type circles follow the same rule with HonshitenKbn: each of five codes
            ' shows one circle, and any other value shows none.
            Dim honten As Boolean = False
            Dim shiten As Boolean = False
            Dim honsho As Boolean = False
            Dim shisho As Boolean = False
            Dim shuchojo As Boolean = False
            Select Case meisaishoRow.HonshitenKbn
                Case "1" '本店
                    honten = True
                Case "2" '支店等
                    shiten = True
                Case "3" '本所
                    honsho = True
                Case "4" '支所
                    shisho = True
                Case "5" '出張所
                    shuchojo = True
            End Select
            Report.Visible("Circle-Honten", honten)  '本店(チェックボックス)
            Report.Visible("Circle-Shiten", shiten)  '支店等(チェックボックス)
            Report.Visible("Circle-Honsho", honsho)  '本所(チェックボックス)
            Report.Visible("Circle-Shisho", shisho)  '支所(チェックボックス)
            Report.Visible("Circle-Shuchojo", shuchojo)  '出張所(チェックボックス)

            ' When Etax is on, the deposit type is normalised. Spaces are removed, then an empty
            ' value or one of the listed names prints as is, and anything else becomes "その他". For
            ' example, "定 期" becomes "定期" and then prints "その他".
            If ReportCommonInfo.Instance.Etax Then
                Dim yokinNameEtax As String = Strings.RemoveSpace(meisaishoRow.YokinShurui)
                Select Case yokinNameEtax
                    Case String.Empty
                    Case "普通", "当座", "納税準備", "通知", "別段", "貯蓄"
                    Case Else
                        yokinNameEtax = "その他"
                End Select
                Report.Text("Yokin", yokinNameEtax) '預金の種類
            Else
                ' Outside Etax mode the stored text prints unchanged, spaces included.
                Report.Text("Yokin", meisaishoRow.YokinShurui)               '預金の種類
            End If

            Report.Text("Koza", meisaishoRow.KozaNumber)  '口座番号
            Report.Text("TukanName", meisaishoRow.TsukanGyoshaName)  '通貫業者 名称
            Report.Text("TukanAddress", meisaishoRow.TsukanGyoshaAddress)  '通貫業者 所在地

        Finally
            ' Each dataset is disposed only if it exists, so a failure partway through merging
            ' still releases the ones already built.
            If kihonDs0 IsNot Nothing Then
                kihonDs0.Dispose()
            End If
            If kihonDs IsNot Nothing Then
                kihonDs.Dispose()
            End If
            If kihonDsR05 IsNot Nothing Then
                kihonDsR05.Dispose()
            End If
            If meisaishoDs IsNot Nothing Then
                meisaishoDs.Dispose()
            End If
            If shisanDs IsNot Nothing Then
                shisanDs.Dispose()
            End If
            If yushutsuDs IsNot Nothing Then
                yushutsuDs.Dispose()
            End If
        End Try
    End Sub
End Class
