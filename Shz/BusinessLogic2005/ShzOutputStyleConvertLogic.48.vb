Imports Jalnorex.Ixvorio.Framework.FwConst
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Common.Data.CommonData
Imports Jalnorex.Ixvorio.Common.Data.CommonData.T_shr_mst_shikuchosonData
Imports Jalnorex.Ixvorio.Common.Data.CommonData.T_Shr_Zeirishi_MstData
Imports Jalnorex.Ixvorio.Framework.Data.FwData.T_Scr_IraiData
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzCommonData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzMasterData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzScreenData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzReportData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzOutputSystemData


Partial Public Class ShzOutputStyleConvertLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "メンバー変数定義"

#End Region

#Region "法人用データ登録・更新処理"

#Region "申告書（一般）データセット"

    ''' <summary>
    ''' 申告書（一般）データを申告書データ（様式5-1）データに項目コピーする
    ''' </summary>
    ''' <remarks>上記テーブルのデータ追加、更新を行う際に使用します。</remarks>
    Private Sub Set10PerShinkokushoIppanDataFromVR051ShinkokushoIppan(ByVal userContext As Framework.Data.UserContextData)
        ''行取得
        Dim ppanOutput As DataRow = dataResultDs.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0)

        ''「T_Shz10PerShinkokushoIppan」を最新化
        Dim ttlsh10ppanOutput As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanDataTable

        ' The target table is rebuilt by rotation. Row 0 of T_ShzVR051ShinkokushoIppan must exist
        ' and supplies the shared fields. If the target already holds rows, its current first row
        ' lends its IppanKingaku amounts and flags, is removed, and the new row is appended at the
        ' end. With rows A, B, C, one call gives B, C, A', and three calls give A', B', C'. An
        ' empty target ends with one row of shared fields only. ShitenName is cut to 12 bytes
        ' after the common copy. ShinkokushoYoshiki2Kbn is set from the fiscal year's end, not
        ' copied from either row.
        ttlsh10ppanOutput = dataResultDs.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan

        ''「T_Shz10PerShinkokushoIppan」更新用データ行の作成
        Dim newshzOutputRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = DirectCast(ttlsh10ppanOutput.NewT_Shz10PerShinkokushoIppanRow(), Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow)

        ''****************************************
        ''１行目「一般」
        Dim ippan1Columns As New Dictionary(Of String, String) From {
            {"JimushoID", "JimushoID"},
            {"NaibuID", "NaibuID"},
            {"ShinkokushoSofuKbn", "ShinkokushoSofuKbn"},
            {"Shokan", "Shokan"},
            {"Yohi", "Yohi"},
            {"ZeimuShochoName", "ZeimuShochoName"},
            {"ZeimuShochoNameKbn", "ZeimuShochoNameKbn"},
            {"NozeichiAddressInyoMotoKbn", "NozeichiAddressInyoMotoKbn"},
            {"NozeichiAddress1", "NozeichiAddress1"},
            {"NozeichiAddress2", "NozeichiAddress2"},
            {"NozeichiAddressKbn", "NozeichiAddressKbn"},
            {"NozeichiTel", "NozeichiTel"},
            {"NozeichiTelKbn", "NozeichiTelKbn"},
            {"YagoFurigana", "YagoFurigana"},
            {"YagoFuriganaKbn", "YagoFuriganaKbn"},
            {"Yago", "Yago"},
            {"YagoKbn", "YagoKbn"},
            {"DaihyoshaFurigana", "DaihyoshaFurigana"},
            {"DaihyoshaFuriganaKbn", "DaihyoshaFuriganaKbn"},
            {"DaihyoshaName", "DaihyoshaName"},
            {"DaihyoshaNameKbn", "DaihyoshaNameKbn"},
            {"FromKazeiKikan", "FromKazeiKikan"},
            {"ToKazeiKikan", "ToKazeiKikan"},
            {"ShinkokushoKbn", "ShinkokushoKbn"},
            {"FromChukanShinkokuKikan", "FromChukanShinkokuKikan"},
            {"ToChukanShinkokuKikan", "ToChukanShinkokuKikan"},
            {"KappuKijunYuko", "KappuKijunYuko"},
            {"KappuKijunMuko", "KappuKijunMuko"},
            {"NobebaraiKijunYuko", "NobebaraiKijunYuko"},
            {"NobebaraiKijunMuko", "NobebaraiKijunMuko"},
            {"KojiShinkoKijunYuko", "KojiShinkoKijunYuko"},
            {"KojiShinkoKijunMuko", "KojiShinkoKijunMuko"},
            {"GenkinShugiYuko", "GenkinShugiYuko"},
            {"GenkinShugiMuko", "GenkinShugiMuko"},
            {"TokureiYuko", "TokureiYuko"},
            {"TokureiMuko", "TokureiMuko"},
            {"KoujoZeigakuCalc", "KoujoZeigakuCalc"},
            {"KijunkikanKazeiuriage", "KijunkikanKazeiuriage"},
            {"BankName", "BankName"},
            {"BankKbn", "BankKbn"},
            {"ShitenName", "ShitenName"},
            {"ShitenNameKbn", "ShitenNameKbn"},
            {"ShitenKbn", "ShitenKbn"},
            {"YokinName", "YokinName"},
            {"KozaBango", "KozaBango"},
            {"KozaBangoKbn", "KozaBangoKbn"},
            {"YubinkyokuName", "YubinkyokuName"},
            {"YokinNo1", "YokinNo1"},
            {"YokinNo2", "YokinNo2"},
            {"Zeirishiho30Jo", "Zeirishiho30Jo"},
            {"Zeirishiho30JoKbn", "Zeirishiho30JoKbn"},
            {"Zeirishiho33Jo2", "Zeirishiho33Jo2"},
            {"Zeirishiho33Jo2Kbn", "Zeirishiho33Jo2Kbn"},
            {"RangaiUpper1", "RangaiUpper1"},
            {"RangaiUpper2", "RangaiUpper2"},
            {"RangaiLower1", "RangaiLower1"},
            {"RangaiLower2", "RangaiLower2"},
            {"CoronaKbn", String.Empty},
            {"FurikaeKeizokuKbn", "FurikaeKeizokuKbn"},
            {"KozaDoiKbn", "KozaDoiKbn"},
            {"TsuchiKiboKbn", "TsuchiKiboKbn"}
        }

        ''１行目「一般」の「入力事項」転記用データ行設定
        Dim ippan1StyleFStyle As New Dictionary(Of String, String) From {
            {"IppanKingaku1", "IppanKingaku1"},
            {"IppanKingaku1Kbn", "IppanKingaku1Kbn"},
            {"IppanKingaku2", "IppanKingaku2"},
            {"IppanKingaku2Kbn", "IppanKingaku2Kbn"},
            {"IppanKingaku3", "IppanKingaku3"},
            {"IppanKingaku3Kbn", "IppanKingaku3Kbn"},
            {"IppanKingaku4", "IppanKingaku4"},
            {"IppanKingaku4Kbn", "IppanKingaku4Kbn"},
            {"IppanKingaku5", "IppanKingaku5"},
            {"IppanKingaku5Kbn", "IppanKingaku5Kbn"},
            {"IppanKingaku6", "IppanKingaku6"},
            {"IppanKingaku6Kbn", "IppanKingaku6Kbn"},
            {"IppanKingaku7", "IppanKingaku7"},
            {"IppanKingaku8", "IppanKingaku8"},
            {"IppanKingaku9", "IppanKingaku9"},
            {"IppanKingaku10", "IppanKingaku10"},
            {"IppanKingaku11", "IppanKingaku11"},
            {"IppanKingaku12", "IppanKingaku12"},
            {"IppanKingaku13", "IppanKingaku13"},
            {"IppanKingaku14", "IppanKingaku14"},
            {"IppanKingaku15", "IppanKingaku15"},
            {"IppanKingaku15Kbn", "IppanKingaku15Kbn"},
            {"IppanKingaku16", "IppanKingaku16"},
            {"IppanKingaku16Kbn", "IppanKingaku16Kbn"},
            {"IppanKingaku17", "IppanKingaku17"},
            {"IppanKingaku17Kbn", "IppanKingaku17Kbn"},
            {"IppanKingaku18", "IppanKingaku18"},
            {"IppanKingaku18Kbn", "IppanKingaku18Kbn"},
            {"IppanKingaku19", "IppanKingaku19"},
            {"IppanKingaku20", "IppanKingaku20"},
            {"IppanKingaku21", "IppanKingaku21"},
            {"IppanKingaku22", "IppanKingaku22"},
            {"IppanKingaku23", "IppanKingaku23"},
            {"IppanKingaku24", "IppanKingaku24"},
            {"IppanKingaku25", "IppanKingaku25"},
            {"IppanKingaku26", "IppanKingaku26"},
            {"IppanKingaku26Kbn", "IppanKingaku26Kbn"}
        }

        ''①「共通項目」をコピー
        CopyRowData(newshzOutputRow, ppanOutput, ippan1Columns, userContext.User.UserID)

        ''支店名を12桁化
        newshzOutputRow.ShitenName = Framework.Library.Strings.MidB2(newshzOutputRow.ShitenName, 1, 12).Value

        ''②「申告書様式２区分」に令和4年4月1日以後に終了する事業年度なら"1"、それ以前なら"0"を設定
        newshzOutputRow.ShinkokushoYoshiki2Kbn = If(DateValue("2022/04/01") <= userContext.Komonsaki.ToJigyoNendo, "1", "0")

        ''③「1行目」ならば「入力事項」をコピー
        If ttlsh10ppanOutput.Rows.Count > 0 Then
            ''入力事項部分のコピー
            CopyRowData(newshzOutputRow, ttlsh10ppanOutput(0), ippan1StyleFStyle, userContext.User.UserID)

            '2行目から処理を繰り返すため1行目データを削除
            ttlsh10ppanOutput.Rows.RemoveAt(0)
        End If

        ''全ての行に共通項目を出力する為、既存のデータがあっても追加処理をする
        ttlsh10ppanOutput.AddT_Shz10PerShinkokushoIppanRow(newshzOutputRow)

        ''追加された行の変更を確定する
        ttlsh10ppanOutput.AcceptChanges()

    End Sub

#End Region

#Region "申告書（様式5-1）データセット"
    ''' <summary>
    ''' 申告書（様式5-1）データを申告書データ（簡便）データに項目コピーする
    ''' </summary>
    ''' <remarks>上記テーブルのデータ追加、更新を行う際に使用します。</remarks>
    Private Sub SetVR051ShinkokushoKaniDataFrom10PerShinkokushoKani(ByVal userContext As Framework.Data.UserContextData)
        ''行取得
        Dim ppan5Output As DataRow = dataResultDs.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)

        ''「T_ShzVR051ShinkokushoKani」を最新化
        Dim ttlsh10ppan5Output As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniDataTable

        ' Reverse direction: the shared fields come from row 0 of T_Shz10PerShinkokushoKani,
        ' which must hold a row, and land in T_ShzVR051ShinkokushoKani. Unlike the two methods
        ' that write to the 10Per tables, this one neither cuts ShitenName to 12 bytes nor
        ' sets ShinkokushoYoshiki2Kbn, and its common map has no CoronaKbn entry. Its amount
        ' map does include NiwaritokureiKbn, so that flag travels with the amounts of the
        ' replaced first row. The rotation is the same: each call consumes the current first
        ' row of the target if there is one and appends the new row at the end. N calls over N
        ' existing rows therefore rebuild them in their original order. An empty target ends
        ' with a single row holding only the shared fields.
        ttlsh10ppan5Output = dataResultDs.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani

        ''「T_ShzVR051ShinkokushoKani」更新用データ行の作成
        Dim newshzOutputRow As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow = DirectCast(ttlsh10ppan5Output.NewT_ShzVR051ShinkokushoKaniRow(), ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow)

        ''****************************************
        ''１行目「一般」
        Dim ippan1Columns As New Dictionary(Of String, String) From {
            {"JimushoID", "JimushoID"},
            {"NaibuID", "NaibuID"},
            {"ShinkokushoSofuKbn", "ShinkokushoSofuKbn"},
            {"Shokan", "Shokan"},
            {"Yohi", "Yohi"},
            {"ZeimuShochoName", "ZeimuShochoName"},
            {"ZeimuShochoNameKbn", "ZeimuShochoNameKbn"},
            {"NozeichiAddressInyoMotoKbn", "NozeichiAddressInyoMotoKbn"},
            {"NozeichiAddress1", "NozeichiAddress1"},
            {"NozeichiAddress2", "NozeichiAddress2"},
            {"NozeichiAddressKbn", "NozeichiAddressKbn"},
            {"NozeichiTel", "NozeichiTel"},
            {"NozeichiTelKbn", "NozeichiTelKbn"},
            {"YagoFurigana", "YagoFurigana"},
            {"YagoFuriganaKbn", "YagoFuriganaKbn"},
            {"Yago", "Yago"},
            {"YagoKbn", "YagoKbn"},
            {"DaihyoshaFurigana", "DaihyoshaFurigana"},
            {"DaihyoshaFuriganaKbn", "DaihyoshaFuriganaKbn"},
            {"DaihyoshaName", "DaihyoshaName"},
            {"DaihyoshaNameKbn", "DaihyoshaNameKbn"},
            {"FromKazeiKikan", "FromKazeiKikan"},
            {"ToKazeiKikan", "ToKazeiKikan"},
            {"ShinkokushoKbn", "ShinkokushoKbn"},
            {"FromChukanShinkokuKikan", "FromChukanShinkokuKikan"},
            {"ToChukanShinkokuKikan", "ToChukanShinkokuKikan"},
            {"KappuKijunYuko", "KappuKijunYuko"},
            {"KappuKijunMuko", "KappuKijunMuko"},
            {"NobebaraiKijunYuko", "NobebaraiKijunYuko"},
            {"NobebaraiKijunMuko", "NobebaraiKijunMuko"},
            {"KojiShinkoKijunYuko", "KojiShinkoKijunYuko"},
            {"KojiShinkoKijunMuko", "KojiShinkoKijunMuko"},
            {"GenkinShugiYuko", "GenkinShugiYuko"},
            {"GenkinShugiMuko", "GenkinShugiMuko"},
            {"TokureiYuko", "TokureiYuko"},
            {"TokureiMuko", "TokureiMuko"},
            {"TokureitekiyoYuko", "TokureitekiyoYuko"},
            {"TokureitekiyoMuko", "TokureitekiyoMuko"},
            {"BankName", "BankName"},
            {"BankKbn", "BankKbn"},
            {"ShitenName", "ShitenName"},
            {"ShitenNameKbn", "ShitenNameKbn"},
            {"ShitenKbn", "ShitenKbn"},
            {"YokinName", "YokinName"},
            {"KozaBango", "KozaBango"},
            {"KozaBangoKbn", "KozaBangoKbn"},
            {"YubinkyokuName", "YubinkyokuName"},
            {"YokinNo1", "YokinNo1"},
            {"YokinNo2", "YokinNo2"},
            {"Zeirishiho30Jo", "Zeirishiho30Jo"},
            {"Zeirishiho30JoKbn", "Zeirishiho30JoKbn"},
            {"Zeirishiho33Jo2", "Zeirishiho33Jo2"},
            {"Zeirishiho33Jo2Kbn", "Zeirishiho33Jo2Kbn"},
            {"RangaiUpper1", "RangaiUpper1"},
            {"RangaiUpper2", "RangaiUpper2"},
            {"RangaiLower1", "RangaiLower1"},
            {"RangaiLower2", "RangaiLower2"},
            {"FurikaeKeizokuKbn", "FurikaeKeizokuKbn"},
            {"KozaDoiKbn", "KozaDoiKbn"},
            {"TsuchiKiboKbn", "TsuchiKiboKbn"}
        }

        ''１行目「一般」の「入力事項」転記用データ行設定
        Dim ippan1StyleFStyle As New Dictionary(Of String, String) From {
            {"KaniKingaku1", "KaniKingaku1"},
            {"KaniKingaku1Kbn", "KaniKingaku1Kbn"},
            {"KaniKingaku2", "KaniKingaku2"},
            {"KaniKingaku2Kbn", "KaniKingaku2Kbn"},
            {"KaniKingaku3", "KaniKingaku3"},
            {"KaniKingaku3Kbn", "KaniKingaku3Kbn"},
            {"KaniKingaku4", "KaniKingaku4"},
            {"KaniKingaku4Kbn", "KaniKingaku4Kbn"},
            {"KaniKingaku5", "KaniKingaku5"},
            {"KaniKingaku5Kbn", "KaniKingaku5Kbn"},
            {"KaniKingaku6", "KaniKingaku6"},
            {"KaniKingaku6Kbn", "KaniKingaku6Kbn"},
            {"KaniKingaku7", "KaniKingaku7"},
            {"KaniKingaku8", "KaniKingaku8"},
            {"KaniKingaku9", "KaniKingaku9"},
            {"KaniKingaku10", "KaniKingaku10"},
            {"KaniKingaku11", "KaniKingaku11"},
            {"KaniKingaku12", "KaniKingaku12"},
            {"KaniKingaku13", "KaniKingaku13"},
            {"KaniKingaku14", "KaniKingaku14"},
            {"KaniKingaku15", "KaniKingaku15"},
            {"KaniKingaku15Kbn", "KaniKingaku15Kbn"},
            {"KaniKingaku16", "KaniKingaku16"},
            {"KaniKingaku17", "KaniKingaku17"},
            {"KaniKingaku17Kbn", "KaniKingaku17Kbn"},
            {"KaniKingaku18", "KaniKingaku18"},
            {"KaniKingaku18Kbn", "KaniKingaku18Kbn"},
            {"KaniKingaku19", "KaniKingaku19"},
            {"KaniKingaku20", "KaniKingaku20"},
            {"KaniKingaku21", "KaniKingaku21"},
            {"KaniKingaku22", "KaniKingaku22"},
            {"KaniKingaku23", "KaniKingaku23"},
            {"KaniKingaku24", "KaniKingaku24"},
            {"KaniKingaku25", "KaniKingaku25"},
            {"KaniKingaku26", "KaniKingaku26"},
            {"KaniKingaku26Kbn", "KaniKingaku26Kbn"},
            {"KazeiUriage1Kingaku", "KazeiUriage1Kingaku"},
            {"KazeiUriage1KingakuKbn", "KazeiUriage1KingakuKbn"},
            {"KazeiUriage1Rate", "KazeiUriage1Rate"},
            {"KazeiUriage1RateKbn", "KazeiUriage1RateKbn"},
            {"KazeiUriage2Kingaku", "KazeiUriage2Kingaku"},
            {"KazeiUriage2KingakuKbn", "KazeiUriage2KingakuKbn"},
            {"KazeiUriage2Rate", "KazeiUriage2Rate"},
            {"KazeiUriage2RateKbn", "KazeiUriage2RateKbn"},
            {"KazeiUriage3Kingaku", "KazeiUriage3Kingaku"},
            {"KazeiUriage3KingakuKbn", "KazeiUriage3KingakuKbn"},
            {"KazeiUriage3Rate", "KazeiUriage3Rate"},
            {"KazeiUriage3RateKbn", "KazeiUriage3RateKbn"},
            {"KazeiUriage4Kingaku", "KazeiUriage4Kingaku"},
            {"KazeiUriage4KingakuKbn", "KazeiUriage4KingakuKbn"},
            {"KazeiUriage4Rate", "KazeiUriage4Rate"},
            {"KazeiUriage4RateKbn", "KazeiUriage4RateKbn"},
            {"KazeiUriage5Kingaku", "KazeiUriage5Kingaku"},
            {"KazeiUriage5KingakuKbn", "KazeiUriage5KingakuKbn"},
            {"KazeiUriage5Rate", "KazeiUriage5Rate"},
            {"KazeiUriage5RateKbn", "KazeiUriage5RateKbn"},
            {"KazeiUriage6Kingaku", "KazeiUriage6Kingaku"},
            {"KazeiUriage6KingakuKbn", "KazeiUriage6KingakuKbn"},
            {"KazeiUriage6Rate", "KazeiUriage6Rate"},
            {"KazeiUriage6RateKbn", "KazeiUriage6RateKbn"},
            {"NiwaritokureiKbn", "NiwaritokureiKbn"}
        }

        ''①「共通項目」をコピー
        CopyRowData(newshzOutputRow, ppan5Output, ippan1Columns, userContext.User.UserID)

        ''②「1行目」ならば「入力事項」をコピー
        If ttlsh10ppan5Output.Rows.Count > 0 Then
            ''入力事項部分のコピー
            CopyRowData(newshzOutputRow, ttlsh10ppan5Output(0), ippan1StyleFStyle, userContext.User.UserID)

            '2行目から処理を繰り返すため1行目データを削除
            ttlsh10ppan5Output.Rows.RemoveAt(0)
        End If

        ''全ての行に共通項目を出力する為、既存のデータがあっても追加処理をする
        ttlsh10ppan5Output.AddT_ShzVR051ShinkokushoKaniRow(newshzOutputRow)

        ''追加された行の変更を確定する
        ttlsh10ppan5Output.AcceptChanges()

    End Sub

#End Region

#Region "申告書（簡便）データセット"

    ''' <summary>
    ''' 申告書（簡便）データを申告書データ（様式5-1）データに項目コピーする
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks>上記テーブルのデータ追加、更新を行う際に使用します。</remarks>
    Private Sub Set10PerShinkokushoKaniDataFromVR051ShinkokushoKani(ByVal userContext As Framework.Data.UserContextData)
        ''行取得
        Dim outputKaniRow As DataRow = dataResultDs.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0)

        ''「T_Shz10PerShinkokushoKani」を最新化
        Dim ttlsh10KaniOutput As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniDataTable

        ' Same rotation as the general layout, from VR051 to 10Per for the simplified layout.
        ' Row 0 of T_ShzVR051ShinkokushoKani must exist, and each call appends one new row.
        ' When the target is not empty, its first row lends its KaniKingaku and KazeiUriage
        ' amounts and is removed. Two existing rows X, Y become Y, X' after one call and X',
        ' Y' after two. As in the general method, ShitenName is cut to 12 bytes only after the
        ' common copy, and ShinkokushoYoshiki2Kbn follows the fiscal year's end. The amount map here has no
        ' NiwaritokureiKbn entry, so this copy does not take that column from the replaced
        ' row. The common map lists CoronaKbn with an empty source name, matching the general
        ' method, while TokureitekiyoYuko and TokureitekiyoMuko come from the source row.
        ' AcceptChanges leaves every row Unchanged, and the removed row is gone from the
        ' collection rather than marked Deleted.
        ttlsh10KaniOutput = dataResultDs.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani

        ''「T_Shz10PerShinkokushoKani」更新用データ行の作成
        Dim newshzOutputRow As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow = DirectCast(ttlsh10KaniOutput.NewT_Shz10PerShinkokushoKaniRow(), Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow)

        ''****************************************
        ''１行目「一般」
        Dim ippan1Columns As New Dictionary(Of String, String) From {
            {"JimushoID", "JimushoID"},
            {"NaibuID", "NaibuID"},
            {"ShinkokushoSofuKbn", "ShinkokushoSofuKbn"},
            {"Shokan", "Shokan"},
            {"Yohi", "Yohi"},
            {"ZeimuShochoName", "ZeimuShochoName"},
            {"ZeimuShochoNameKbn", "ZeimuShochoNameKbn"},
            {"NozeichiAddressInyoMotoKbn", "NozeichiAddressInyoMotoKbn"},
            {"NozeichiAddress1", "NozeichiAddress1"},
            {"NozeichiAddress2", "NozeichiAddress2"},
            {"NozeichiAddressKbn", "NozeichiAddressKbn"},
            {"NozeichiTel", "NozeichiTel"},
            {"NozeichiTelKbn", "NozeichiTelKbn"},
            {"YagoFurigana", "YagoFurigana"},
            {"YagoFuriganaKbn", "YagoFuriganaKbn"},
            {"Yago", "Yago"},
            {"YagoKbn", "YagoKbn"},
            {"DaihyoshaFurigana", "DaihyoshaFurigana"},
            {"DaihyoshaFuriganaKbn", "DaihyoshaFuriganaKbn"},
            {"DaihyoshaName", "DaihyoshaName"},
            {"DaihyoshaNameKbn", "DaihyoshaNameKbn"},
            {"FromKazeiKikan", "FromKazeiKikan"},
            {"ToKazeiKikan", "ToKazeiKikan"},
            {"ShinkokushoKbn", "ShinkokushoKbn"},
            {"FromChukanShinkokuKikan", "FromChukanShinkokuKikan"},
            {"ToChukanShinkokuKikan", "ToChukanShinkokuKikan"},
            {"KappuKijunYuko", "KappuKijunYuko"},
            {"KappuKijunMuko", "KappuKijunMuko"},
            {"NobebaraiKijunYuko", "NobebaraiKijunYuko"},
            {"NobebaraiKijunMuko", "NobebaraiKijunMuko"},
            {"KojiShinkoKijunYuko", "KojiShinkoKijunYuko"},
            {"KojiShinkoKijunMuko", "KojiShinkoKijunMuko"},
            {"GenkinShugiYuko", "GenkinShugiYuko"},
            {"GenkinShugiMuko", "GenkinShugiMuko"},
            {"TokureiYuko", "TokureiYuko"},
            {"TokureiMuko", "TokureiMuko"},
            {"TokureitekiyoYuko", "TokureitekiyoYuko"},
            {"TokureitekiyoMuko", "TokureitekiyoMuko"},
            {"BankName", "BankName"},
            {"BankKbn", "BankKbn"},
            {"ShitenName", "ShitenName"},
            {"ShitenNameKbn", "ShitenNameKbn"},
            {"ShitenKbn", "ShitenKbn"},
            {"YokinName", "YokinName"},
            {"KozaBango", "KozaBango"},
            {"KozaBangoKbn", "KozaBangoKbn"},
            {"YubinkyokuName", "YubinkyokuName"},
            {"YokinNo1", "YokinNo1"},
            {"YokinNo2", "YokinNo2"},
            {"Zeirishiho30Jo", "Zeirishiho30Jo"},
            {"Zeirishiho30JoKbn", "Zeirishiho30JoKbn"},
            {"Zeirishiho33Jo2", "Zeirishiho33Jo2"},
            {"Zeirishiho33Jo2Kbn", "Zeirishiho33Jo2Kbn"},
            {"RangaiUpper1", "RangaiUpper1"},
            {"RangaiUpper2", "RangaiUpper2"},
            {"RangaiLower1", "RangaiLower1"},
            {"RangaiLower2", "RangaiLower2"},
            {"CoronaKbn", String.Empty},
            {"FurikaeKeizokuKbn", "FurikaeKeizokuKbn"},
            {"KozaDoiKbn", "KozaDoiKbn"},
            {"TsuchiKiboKbn", "TsuchiKiboKbn"}
        }

        ''１行目「一般」の「入力事項」転記用データ行設定
        Dim Kani1StyleFStyle As New Dictionary(Of String, String) From {
            {"KaniKingaku1", "KaniKingaku1"},
            {"KaniKingaku1Kbn", "KaniKingaku1Kbn"},
            {"KaniKingaku2", "KaniKingaku2"},
            {"KaniKingaku2Kbn", "KaniKingaku2Kbn"},
            {"KaniKingaku3", "KaniKingaku3"},
            {"KaniKingaku3Kbn", "KaniKingaku3Kbn"},
            {"KaniKingaku4", "KaniKingaku4"},
            {"KaniKingaku4Kbn", "KaniKingaku4Kbn"},
            {"KaniKingaku5", "KaniKingaku5"},
            {"KaniKingaku5Kbn", "KaniKingaku5Kbn"},
            {"KaniKingaku6", "KaniKingaku6"},
            {"KaniKingaku6Kbn", "KaniKingaku6Kbn"},
            {"KaniKingaku7", "KaniKingaku7"},
            {"KaniKingaku8", "KaniKingaku8"},
            {"KaniKingaku9", "KaniKingaku9"},
            {"KaniKingaku10", "KaniKingaku10"},
            {"KaniKingaku11", "KaniKingaku11"},
            {"KaniKingaku12", "KaniKingaku12"},
            {"KaniKingaku13", "KaniKingaku13"},
            {"KaniKingaku14", "KaniKingaku14"},
            {"KaniKingaku15", "KaniKingaku15"},
            {"KaniKingaku15Kbn", "KaniKingaku15Kbn"},
            {"KaniKingaku16", "KaniKingaku16"},
            {"KaniKingaku17", "KaniKingaku17"},
            {"KaniKingaku17Kbn", "KaniKingaku17Kbn"},
            {"KaniKingaku18", "KaniKingaku18"},
            {"KaniKingaku18Kbn", "KaniKingaku18Kbn"},
            {"KaniKingaku19", "KaniKingaku19"},
            {"KaniKingaku20", "KaniKingaku20"},
            {"KaniKingaku21", "KaniKingaku21"},
            {"KaniKingaku22", "KaniKingaku22"},
            {"KaniKingaku23", "KaniKingaku23"},
            {"KaniKingaku24", "KaniKingaku24"},
            {"KaniKingaku25", "KaniKingaku25"},
            {"KaniKingaku26", "KaniKingaku26"},
            {"KaniKingaku26Kbn", "KaniKingaku26Kbn"},
            {"KazeiUriage1Kingaku", "KazeiUriage1Kingaku"},
            {"KazeiUriage1KingakuKbn", "KazeiUriage1KingakuKbn"},
            {"KazeiUriage1Rate", "KazeiUriage1Rate"},
            {"KazeiUriage1RateKbn", "KazeiUriage1RateKbn"},
            {"KazeiUriage2Kingaku", "KazeiUriage2Kingaku"},
            {"KazeiUriage2KingakuKbn", "KazeiUriage2KingakuKbn"},
            {"KazeiUriage2Rate", "KazeiUriage2Rate"},
            {"KazeiUriage2RateKbn", "KazeiUriage2RateKbn"},
            {"KazeiUriage3Kingaku", "KazeiUriage3Kingaku"},
            {"KazeiUriage3KingakuKbn", "KazeiUriage3KingakuKbn"},
            {"KazeiUriage3Rate", "KazeiUriage3Rate"},
            {"KazeiUriage3RateKbn", "KazeiUriage3RateKbn"},
            {"KazeiUriage4Kingaku", "KazeiUriage4Kingaku"},
            {"KazeiUriage4KingakuKbn", "KazeiUriage4KingakuKbn"},
            {"KazeiUriage4Rate", "KazeiUriage4Rate"},
            {"KazeiUriage4RateKbn", "KazeiUriage4RateKbn"},
            {"KazeiUriage5Kingaku", "KazeiUriage5Kingaku"},
            {"KazeiUriage5KingakuKbn", "KazeiUriage5KingakuKbn"},
            {"KazeiUriage5Rate", "KazeiUriage5Rate"},
            {"KazeiUriage5RateKbn", "KazeiUriage5RateKbn"},
            {"KazeiUriage6Kingaku", "KazeiUriage6Kingaku"},
            {"KazeiUriage6KingakuKbn", "KazeiUriage6KingakuKbn"},
            {"KazeiUriage6Rate", "KazeiUriage6Rate"},
            {"KazeiUriage6RateKbn", "KazeiUriage6RateKbn"}
        }

        ''①「共通項目」をコピー
        CopyRowData(newshzOutputRow, outputKaniRow, ippan1Columns, userContext.User.UserID)

        ''支店名を12桁化
        newshzOutputRow.ShitenName = Framework.Library.Strings.MidB2(newshzOutputRow.ShitenName, 1, 12).Value

        ''②「申告書様式２区分」に令和4年4月1日以後に終了する事業年度なら"1"、それ以前なら"0"を設定
        newshzOutputRow.ShinkokushoYoshiki2Kbn = If(DateValue("2022/04/01") <= userContext.Komonsaki.ToJigyoNendo, "1", "0")

        ''③「1行目」ならば「入力事項」をコピー
        If ttlsh10KaniOutput.Rows.Count > 0 Then
            ''入力事項部分のコピー
            CopyRowData(newshzOutputRow, ttlsh10KaniOutput(0), Kani1StyleFStyle, userContext.User.UserID)

            ''2行目から処理を繰り返すため1行目データを削除
            ttlsh10KaniOutput.Rows.RemoveAt(0)
        End If

        ''全ての行に共通項目を出力する為、既存のデータがあっても追加処理をする
        ttlsh10KaniOutput.AddT_Shz10PerShinkokushoKaniRow(newshzOutputRow)

        ''追加された行の変更を確定する
        ttlsh10KaniOutput.AcceptChanges()

    End Sub

#End Region

#End Region


End Class
