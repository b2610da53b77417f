' Builds the new year's record for five simplified-taxation consumption-tax forms when a client's
' data moves into the next processing year. Each method takes the same path. It merges the old
' DataSet into a typed dataset for its form and picks the first prior row, or an unattached fresh
' row when there is none. It then fills one new row keyed to the office of userContext and the
' client of newUserContext, appends a copy of that one-row table to newDs and returns newDs.
' Per-item Kbn flags are mostly reset to False, and descriptive entries are carried from the prior
' row only where a method copies them explicitly.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCommonLogic

#Region "11.2022年度対応"

#Region "前年度からの引継ぎ処理"
    ''' <summary>
    ''' 付表5-1（簡易課税）
    ''' </summary>
    ''' <param name="userContext">制限ユーザーコンテキスト</param>
    ''' <param name="newUserContext">取込先ユーザーコンテキスト</param>
    ''' <param name="oldDs">変更前データセット</param>
    ''' <param name="newDs">変更後データセット</param>
    ''' <returns>変更後データセット</returns>
    Private Function TransferShz10PerFhyo5_1Kani(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        '前年度からのデータの有無により、作成する処理を分ける
        Dim BeforeRow As Shz10PerFhyo5_1KaniData.T_Shz10PerFhyo5_1KaniRow
        ' Merge loads oldDs into the typed dataset, so rows of a same-named table in oldDs become
        ' visible through the typed T_Shz10PerFhyo5_1Kani accessor below.
        Dim beforeDs As Shz10PerFhyo5_1KaniData = New Shz10PerFhyo5_1KaniData()
        beforeDs.Merge(oldDs)
        ' With no prior row, BeforeRow is a new row that is never added to the table and holds
        ' only column defaults. Otherwise only index 0 is taken and any further rows are ignored.
        If beforeDs.T_Shz10PerFhyo5_1Kani.Count = 0 Then
            '行新規
            BeforeRow = beforeDs.T_Shz10PerFhyo5_1Kani.NewT_Shz10PerFhyo5_1KaniRow()
        Else
            '前年度データを取得
            BeforeRow = beforeDs.T_Shz10PerFhyo5_1Kani(0)
        End If

        '処理年度分のデータの内容を生成
        Dim Tdata2 As Shz10PerFhyo5_1KaniData = New Shz10PerFhyo5_1KaniData
        Dim newTrow2 As Shz10PerFhyo5_1KaniData.T_Shz10PerFhyo5_1KaniRow
        ' The row comes from Tdata2's own table, so it matches the schema that is later copied
        ' into newDs. It stays detached until AddT_Shz10PerFhyo5_1KaniRow below.
        newTrow2 = Tdata2.T_Shz10PerFhyo5_1Kani.NewT_Shz10PerFhyo5_1KaniRow()

        With newTrow2
            ' The office ID comes from the restricted user's context, but the client key comes
            ' from the destination context, so the new row belongs to the import target.
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' Every item flag on this form starts the new year as False. None is carried from the
            ' prior row, so the new year begins with no item flag set.
            .NFhyo5_1Kingaku1DKbn = False
            .NFhyo5_1Kingaku1EKbn = False
            .NFhyo5_1Kingaku6DKbn = False
            .NFhyo5_1Kingaku6EKbn = False
            .NFhyo5_1Kingaku7FWariaiKbn = False
            .NFhyo5_1Kingaku8FWariaiKbn = False
            .NFhyo5_1Kingaku9FWariaiKbn = False
            .NFhyo5_1Kingaku10FWariaiKbn = False
            .NFhyo5_1Kingaku11FWariaiKbn = False
            .NFhyo5_1Kingaku12FWariaiKbn = False
            .NFhyo5_1Kingaku14DKbn = False
            .NFhyo5_1Kingaku14EKbn = False
            .NFhyo5_1Kingaku15DKbn = False
            .NFhyo5_1Kingaku15EKbn = False
            .NFhyo5_1Kingaku16DKbn = False
            .NFhyo5_1Kingaku16EKbn = False
            .NFhyo5_1Kingaku17DKbn = False
            .NFhyo5_1Kingaku17EKbn = False
            .NFhyo5_1Kingaku18DKbn = False
            .NFhyo5_1Kingaku18EKbn = False
            .NFhyo5_1Kingaku19DKbn = False
            .NFhyo5_1Kingaku19EKbn = False
            .NFhyo5_1Kingaku20DKbn = False
            .NFhyo5_1Kingaku20EKbn = False
            .NFhyo5_1Kingaku21DKbn = False
            .NFhyo5_1Kingaku21EKbn = False
            .NFhyo5_1Kingaku22DKbn = False
            .NFhyo5_1Kingaku22EKbn = False
            .NFhyo5_1Kingaku23DKbn = False
            .NFhyo5_1Kingaku23EKbn = False
            .NFhyo5_1Kingaku24DKbn = False
            .NFhyo5_1Kingaku24EKbn = False
            .NFhyo5_1Kingaku25DKbn = False
            .NFhyo5_1Kingaku25EKbn = False
            .NFhyo5_1Kingaku26DKbn = False
            .NFhyo5_1Kingaku26EKbn = False
            .NFhyo5_1Kingaku27DKbn = False
            .NFhyo5_1Kingaku27EKbn = False
            .NFhyo5_1Kingaku28DKbn = False
            .NFhyo5_1Kingaku28EKbn = False
            .NFhyo5_1Kingaku29DKbn = False
            .NFhyo5_1Kingaku29EKbn = False
            .NFhyo5_1Kingaku30DKbn = False
            .NFhyo5_1Kingaku30EKbn = False
            .NFhyo5_1Kingaku31DKbn = False
            .NFhyo5_1Kingaku31EKbn = False
            .NFhyo5_1Kingaku32DKbn = False
            .NFhyo5_1Kingaku32EKbn = False
            .NFhyo5_1Kingaku33DKbn = False
            .NFhyo5_1Kingaku33EKbn = False
            .NFhyo5_1Kingaku34DKbn = False
            .NFhyo5_1Kingaku34EKbn = False
            .NFhyo5_1Kingaku35DKbn = False
            .NFhyo5_1Kingaku35EKbn = False
            .NFhyo5_1Kingaku36DKbn = False
            .NFhyo5_1Kingaku36EKbn = False
            ' Item 37 has Keisanshiki flags alongside its Kingaku flags, and these
            ' calculation-formula flags are reset as well.
            .NFhyo5_1Keisanshiki37XKbn = False
            .NFhyo5_1Keisanshiki37DKbn = False
            .NFhyo5_1Kingaku37DKbn = False
            .NFhyo5_1Keisanshiki37EKbn = False
            .NFhyo5_1Kingaku37EKbn = False
            .NFhyo5_1Keisanshiki37FKbn = False


            ' The updater recorded is the restricted user from userContext, not a user of the
            ' destination context.
            .LastUpdateUserID = userContext.User.UserID
        End With

        ' After this Add, Tdata2's table holds exactly this one row, and that single row is what
        ' the copy below transfers.
        Tdata2.T_Shz10PerFhyo5_1Kani.AddT_Shz10PerFhyo5_1KaniRow(newTrow2)
        ' Copy is required because a DataTable can belong to only one DataSet. The copy keeps the
        ' table name, so a newDs that already holds a table of that name makes Add throw, which
        ' limits this transfer to one call per newDs.
        newDs.Tables.Add(Tdata2.Tables(0).Copy)

        ' Returns the same newDs instance that was passed in, now holding one more table.
        Return newDs
    End Function

    ''' <summary>
    ''' 付表5-2（簡易課税）
    ''' </summary>
    ''' <param name="userContext">制限ユーザーコンテキスト</param>
    ''' <param name="newUserContext">取込先ユーザーコンテキスト</param>
    ''' <param name="oldDs">変更前データセット</param>
    ''' <param name="newDs">変更後データセット</param>
    ''' <returns>変更後データセット</returns>
    Private Function TransferShz10PerFhyo5_2Kani(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        '前年度からのデータの有無により、作成する処理を分ける
        Dim BeforeRow As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow
        Dim beforeDs As Shz10PerFhyo5_2KaniData = New Shz10PerFhyo5_2KaniData()
        ' Same merge as the 5-1 transfer: matching rows from oldDs surface through
        ' T_Shz10PerFhyo5_2Kani, and only the first one is ever taken.
        beforeDs.Merge(oldDs)
        If beforeDs.T_Shz10PerFhyo5_2Kani.Count = 0 Then
            '行新規
            BeforeRow = beforeDs.T_Shz10PerFhyo5_2Kani.NewT_Shz10PerFhyo5_2KaniRow()
        Else
            '前年度データを取得
            BeforeRow = beforeDs.T_Shz10PerFhyo5_2Kani(0)
        End If

        '処理年度分のデータの内容を生成
        Dim Tdata2 As Shz10PerFhyo5_2KaniData = New Shz10PerFhyo5_2KaniData
        Dim newTrow2 As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow
        ' The new row is built against Tdata2's schema and is attached only by the Add call after
        ' the With block.
        newTrow2 = Tdata2.T_Shz10PerFhyo5_2Kani.NewT_Shz10PerFhyo5_2KaniRow()

        With newTrow2
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' On this form each item has A, B and C column flags. Items 1, 6 and 14 through 37 are
            ' all reset to False.
            .NFhyo5_2Kingaku1AKbn = False
            .NFhyo5_2Kingaku1BKbn = False
            .NFhyo5_2Kingaku1CKbn = False
            .NFhyo5_2Kingaku6AKbn = False
            .NFhyo5_2Kingaku6BKbn = False
            .NFhyo5_2Kingaku6CKbn = False
            .NFhyo5_2Kingaku14AKbn = False
            .NFhyo5_2Kingaku14BKbn = False
            .NFhyo5_2Kingaku14CKbn = False
            .NFhyo5_2Kingaku15AKbn = False
            .NFhyo5_2Kingaku15BKbn = False
            .NFhyo5_2Kingaku15CKbn = False
            .NFhyo5_2Kingaku16AKbn = False
            .NFhyo5_2Kingaku16BKbn = False
            .NFhyo5_2Kingaku16CKbn = False
            .NFhyo5_2Kingaku17AKbn = False
            .NFhyo5_2Kingaku17BKbn = False
            .NFhyo5_2Kingaku17CKbn = False
            .NFhyo5_2Kingaku18AKbn = False
            .NFhyo5_2Kingaku18BKbn = False
            .NFhyo5_2Kingaku18CKbn = False
            .NFhyo5_2Kingaku19AKbn = False
            .NFhyo5_2Kingaku19BKbn = False
            .NFhyo5_2Kingaku19CKbn = False
            .NFhyo5_2Kingaku20AKbn = False
            .NFhyo5_2Kingaku20BKbn = False
            .NFhyo5_2Kingaku20CKbn = False
            .NFhyo5_2Kingaku21AKbn = False
            .NFhyo5_2Kingaku21BKbn = False
            .NFhyo5_2Kingaku21CKbn = False
            .NFhyo5_2Kingaku22AKbn = False
            .NFhyo5_2Kingaku22BKbn = False
            .NFhyo5_2Kingaku22CKbn = False
            .NFhyo5_2Kingaku23AKbn = False
            .NFhyo5_2Kingaku23BKbn = False
            .NFhyo5_2Kingaku23CKbn = False
            .NFhyo5_2Kingaku24AKbn = False
            .NFhyo5_2Kingaku24BKbn = False
            .NFhyo5_2Kingaku24CKbn = False
            .NFhyo5_2Kingaku25AKbn = False
            .NFhyo5_2Kingaku25BKbn = False
            .NFhyo5_2Kingaku25CKbn = False
            .NFhyo5_2Kingaku26AKbn = False
            .NFhyo5_2Kingaku26BKbn = False
            .NFhyo5_2Kingaku26CKbn = False
            .NFhyo5_2Kingaku27AKbn = False
            .NFhyo5_2Kingaku27BKbn = False
            .NFhyo5_2Kingaku27CKbn = False
            .NFhyo5_2Kingaku28AKbn = False
            .NFhyo5_2Kingaku28BKbn = False
            .NFhyo5_2Kingaku28CKbn = False
            .NFhyo5_2Kingaku29AKbn = False
            .NFhyo5_2Kingaku29BKbn = False
            .NFhyo5_2Kingaku29CKbn = False
            .NFhyo5_2Kingaku30AKbn = False
            .NFhyo5_2Kingaku30BKbn = False
            .NFhyo5_2Kingaku30CKbn = False
            .NFhyo5_2Kingaku31AKbn = False
            .NFhyo5_2Kingaku31BKbn = False
            .NFhyo5_2Kingaku31CKbn = False
            .NFhyo5_2Kingaku32AKbn = False
            .NFhyo5_2Kingaku32BKbn = False
            .NFhyo5_2Kingaku32CKbn = False
            .NFhyo5_2Kingaku33AKbn = False
            .NFhyo5_2Kingaku33BKbn = False
            .NFhyo5_2Kingaku33CKbn = False
            .NFhyo5_2Kingaku34AKbn = False
            .NFhyo5_2Kingaku34BKbn = False
            .NFhyo5_2Kingaku34CKbn = False
            .NFhyo5_2Kingaku35AKbn = False
            .NFhyo5_2Kingaku35BKbn = False
            .NFhyo5_2Kingaku35CKbn = False
            .NFhyo5_2Kingaku36AKbn = False
            .NFhyo5_2Kingaku36BKbn = False
            .NFhyo5_2Kingaku36CKbn = False
            ' The item 37 calculation-formula flags, including the X flag, are reset together with
            ' the item 37 amount flags.
            .NFhyo5_2Keisanshiki37AKbn = False
            .NFhyo5_2Kingaku37AKbn = False
            .NFhyo5_2Keisanshiki37BKbn = False
            .NFhyo5_2Kingaku37BKbn = False
            .NFhyo5_2Keisanshiki37CKbn = False
            .NFhyo5_2Kingaku37CKbn = False
            .NFhyo5_2Keisanshiki37XKbn = False


            ' As in the other transfers, the last updater is the restricted user from userContext.
            .LastUpdateUserID = userContext.User.UserID
        End With

        Tdata2.T_Shz10PerFhyo5_2Kani.AddT_Shz10PerFhyo5_2KaniRow(newTrow2)
        ' Appends a copy of the one-row table to the shared newDs. A second call with the same
        ' newDs would collide on the table name.
        newDs.Tables.Add(Tdata2.Tables(0).Copy)

        Return newDs
    End Function

    ''' <summary>
    ''' 簡易課税用申告書
    ''' </summary>
    ''' <param name="userContext">制限ユーザーコンテキスト</param>
    ''' <param name="newUserContext">取込先ユーザーコンテキスト</param>
    ''' <param name="oldDs">変更前データセット</param>
    ''' <param name="newDs">変更後データセット</param>
    ''' <returns>変更後データセット</returns>
    Private Function TransferShz10PerShinkokushoKani(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        '前年度からのデータの有無により、作成する処理を分ける
        Dim BeforeRow As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
        Dim beforeDs As Shz10PerShinkokushoKaniData = New Shz10PerShinkokushoKaniData()
        ' Unlike the two transfers above, the prior row's values are read here. When oldDs has no
        ' matching row, every column copied below takes whatever default the unattached new row
        ' holds.
        beforeDs.Merge(oldDs)
        If beforeDs.T_Shz10PerShinkokushoKani.Count = 0 Then
            '行新規
            BeforeRow = beforeDs.T_Shz10PerShinkokushoKani.NewT_Shz10PerShinkokushoKaniRow()
        Else
            '前年度データを取得
            BeforeRow = beforeDs.T_Shz10PerShinkokushoKani(0)
        End If

        '処理年度分のデータの内容を生成
        Dim Tdata2 As Shz10PerShinkokushoKaniData = New Shz10PerShinkokushoKaniData
        Dim newTrow2 As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
        newTrow2 = Tdata2.T_Shz10PerShinkokushoKani.NewT_Shz10PerShinkokushoKaniRow()

        With newTrow2
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID


            ' Submission choice, tax office, taxpayer address and phone, trade name and
            ' representative are carried over, each with its own Kbn flag as it stood.
            .NShinkokushoSofuKbn = BeforeRow.NShinkokushoSofuKbn
            .NShokan = BeforeRow.NShokan
            .NYohi = BeforeRow.NYohi
            .NZeimuShochoName = BeforeRow.NZeimuShochoName
            .NZeimuShochoNameKbn = BeforeRow.NZeimuShochoNameKbn
            .NNozeichiAddressInyoMotoKbn = BeforeRow.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = BeforeRow.NNozeichiAddress1
            .NNozeichiAddress2 = BeforeRow.NNozeichiAddress2
            .NNozeichiAddressKbn = BeforeRow.NNozeichiAddressKbn
            .NNozeichiTel = BeforeRow.NNozeichiTel
            .NNozeichiTelKbn = BeforeRow.NNozeichiTelKbn
            .NYagoFurigana = BeforeRow.NYagoFurigana
            .NYagoFuriganaKbn = BeforeRow.NYagoFuriganaKbn
            .NYago = BeforeRow.NYago
            .NYagoKbn = BeforeRow.NYagoKbn
            .NDaihyoshaFurigana = BeforeRow.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = BeforeRow.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = BeforeRow.NDaihyoshaName
            .NDaihyoshaNameKbn = BeforeRow.NDaihyoshaNameKbn
            ' The taxable period comes from the destination client's business year rather than the
            ' prior row, so it advances with the new year.
            .NFromKazeiKikan = newUserContext.Komonsaki.FromJigyoNendo
            .NToKazeiKikan = newUserContext.Komonsaki.ToJigyoNendo
            ' The return kind is fixed at "1" for every carried-over return, whatever the prior
            ' row held.
            .NShinkokushoKbn = "1"
            ' Amount flags on the return itself are reset, so no amount flag set in the prior year
            ' carries into the new one.
            .NKaniKingaku1Kbn = False
            .NKaniKingaku2Kbn = False
            .NKaniKingaku3Kbn = False
            .NKaniKingaku4Kbn = False
            .NKaniKingaku5Kbn = False
            .NKaniKingaku6Kbn = False
            .NKaniKingaku15Kbn = False
            .NKaniKingaku17Kbn = False
            .NKaniKingaku18Kbn = False
            .NKaniKingaku26Kbn = False
            ' The paired Yuko/Muko values for the instalment, deferred-payment,
            ' construction-progress, cash-basis and special-rule options are copied unchanged.
            .NKappuKijunYuko = BeforeRow.NKappuKijunYuko
            .NKappuKijunMuko = BeforeRow.NKappuKijunMuko
            .NNobebaraiKijunYuko = BeforeRow.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = BeforeRow.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = BeforeRow.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = BeforeRow.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = BeforeRow.NGenkinShugiYuko
            .NGenkinShugiMuko = BeforeRow.NGenkinShugiMuko
            .NTokureiYuko = BeforeRow.NTokureiYuko
            .NTokureiMuko = BeforeRow.NTokureiMuko
            ' Amount and rate flags for all six taxable-sales categories are reset to False.
            .NKazeiUriage1KingakuKbn = False
            .NKazeiUriage1RateKbn = False
            .NKazeiUriage2KingakuKbn = False
            .NKazeiUriage2RateKbn = False
            .NKazeiUriage3KingakuKbn = False
            .NKazeiUriage3RateKbn = False
            .NKazeiUriage4KingakuKbn = False
            .NKazeiUriage4RateKbn = False
            .NKazeiUriage5KingakuKbn = False
            .NKazeiUriage5RateKbn = False
            .NKazeiUriage6KingakuKbn = False
            .NKazeiUriage6RateKbn = False
            ' The special-rule applicability pair and the bank name with its NBankKbn flag are
            ' carried over as they stood.
            .NTokureitekiyoYuko = BeforeRow.NTokureitekiyoYuko
            .NTokureitekiyoMuko = BeforeRow.NTokureitekiyoMuko
            .NBankName = BeforeRow.NBankName
            .NBankKbn = BeforeRow.NBankKbn
            .NShitenName = BeforeRow.NShitenName
            ' The branch name is copied but its flag is reset, while NShitenKbn is copied. The
            ' account number below follows the same pattern: the value is kept and NKozaBangoKbn
            ' is cleared.
            .NShitenNameKbn = False
            .NShitenKbn = BeforeRow.NShitenKbn
            .NYokinName = BeforeRow.NYokinName
            .NKozaBango = BeforeRow.NKozaBango
            .NKozaBangoKbn = False
            .NYubinkyokuName = BeforeRow.NYubinkyokuName
            .NYokinNo1 = BeforeRow.NYokinNo1
            .NYokinNo2 = BeforeRow.NYokinNo2
            .NZeirishiho30Jo = BeforeRow.NZeirishiho30Jo
            .NZeirishiho30JoKbn = BeforeRow.NZeirishiho30JoKbn
            .NZeirishiho33Jo2 = BeforeRow.NZeirishiho33Jo2
            .NZeirishiho33Jo2Kbn = BeforeRow.NZeirishiho33Jo2Kbn
            ' Free-text margin entries, two above and two below, are carried over verbatim.
            .NRangaiUpper1 = BeforeRow.NRangaiUpper1
            .NRangaiUpper2 = BeforeRow.NRangaiUpper2
            .NRangaiLower1 = BeforeRow.NRangaiLower1
            .NRangaiLower2 = BeforeRow.NRangaiLower2
            '2022年4月1日以降に終了する事業年度分の申告書は新様式2号に対応
            If DateValue("2022/04/01") <= newUserContext.Komonsaki.ToJigyoNendo Then
                ' Chosen when the destination business year ends on or after the cutoff in the
                ' DateValue call. The comparison is inclusive, so a year ending on the cutoff day
                ' gets "1".
                .NShinkokushoYoshiki2Kbn = "1"
            Else
                ' A year ending even one day before the cutoff keeps the old return format, "0".
                .NShinkokushoYoshiki2Kbn = "0"
            End If

            ' The transfer-continuation and notice-request flags restart as False, while the
            ' account-consent flag NKozaDoiKbn is carried from the prior row.
            .NFurikaeKeizokuKbn = False
            .NKozaDoiKbn = BeforeRow.NKozaDoiKbn
            .NTsuchiKiboKbn = False

            .LastUpdateUserID = userContext.User.UserID
        End With

        Tdata2.T_Shz10PerShinkokushoKani.AddT_Shz10PerShinkokushoKaniRow(newTrow2)
        newDs.Tables.Add(Tdata2.Tables(0).Copy)

        Return newDs
    End Function

    ''' <param name="userContext">制限ユーザーコンテキスト</param>
    ''' <param name="newUserContext">取込先ユーザーコンテキスト</param>
    ''' <param name="oldDs">変更前データセット</param>
    ''' <param name="newDs">変更後データセット</param>
    ''' <returns>変更後データセット</returns>
    Private Function TransferShz10PerT05x01x(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        '前年度からのデータの有無により、作成する処理を分ける
        Dim BeforeRow As Shz10PerT05x01xData.T_Shz10PerT05x01xRow
        Dim beforeDs As Shz10PerT05x01xData = New Shz10PerT05x01xData()
        ' Matching rows from oldDs reach T_Shz10PerT05x01x through the merge, and only the first
        ' is used as the source of the copied names.
        beforeDs.Merge(oldDs)
        If beforeDs.T_Shz10PerT05x01x.Count = 0 Then
            '行新規
            BeforeRow = beforeDs.T_Shz10PerT05x01x.NewT_Shz10PerT05x01xRow()
        Else
            '前年度データを取得
            BeforeRow = beforeDs.T_Shz10PerT05x01x(0)
        End If

        '処理年度分のデータの内容を生成
        Dim Tdata2 As Shz10PerT05x01xData = New Shz10PerT05x01xData
        Dim newTrow2 As Shz10PerT05x01xData.T_Shz10PerT05x01xRow
        newTrow2 = Tdata2.T_Shz10PerT05x01x.NewT_Shz10PerT05x01xRow()

        With newTrow2
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' Both period flags are reset, so the new year starts with neither flag set.
            .NFromTaishoKikanKbn = False
            .NToTaishoKikanKbn = False
            ' The three business names are copied from the first prior row. With no prior row,
            ' they take the unattached row's defaults.
            .NJigyoName1 = BeforeRow.NJigyoName1
            .NJigyoName2 = BeforeRow.NJigyoName2
            .NJigyoName3 = BeforeRow.NJigyoName3
            ' The rate flags and the amount flags for columns 1 to 3 are all reset to False.
            .NKazeiUriageRate5_1Kbn = False
            .NKazeiUriageRate5_2Kbn = False
            .NKazeiUriageRate5_3Kbn = False
            .NKingaku6_1Kbn = False
            .NKingaku6_2Kbn = False
            .NKingaku6_3Kbn = False
            .NKingaku7_1Kbn = False
            .NKingaku7_2Kbn = False
            .NKingaku7_3Kbn = False

            ' The last updater is the restricted user, as in every other transfer here.
            .LastUpdateUserID = userContext.User.UserID
        End With

        Tdata2.T_Shz10PerT05x01x.AddT_Shz10PerT05x01xRow(newTrow2)
        ' The single-row copy joins newDs under this table's name. newDs must not already contain
        ' a table with that name.
        newDs.Tables.Add(Tdata2.Tables(0).Copy)

        Return newDs
    End Function

    ''' <param name="userContext">制限ユーザーコンテキスト</param>
    ''' <param name="newUserContext">取込先ユーザーコンテキスト</param>
    ''' <param name="oldDs">変更前データセット</param>
    ''' <param name="newDs">変更後データセット</param>
    ''' <returns>変更後データセット</returns>
    Private Function TransferShz10PerT05x02x(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        '前年度からのデータの有無により、作成する処理を分ける
        Dim BeforeRow As Shz10PerT05x02xData.T_Shz10PerT05x02xRow
        Dim beforeDs As Shz10PerT05x02xData = New Shz10PerT05x02xData()
        ' Merge exposes matching oldDs rows through T_Shz10PerT05x02x, and only index 0 is
        ' consulted.
        beforeDs.Merge(oldDs)
        If beforeDs.T_Shz10PerT05x02x.Count = 0 Then
            '行新規
            BeforeRow = beforeDs.T_Shz10PerT05x02x.NewT_Shz10PerT05x02xRow()
        Else
            '前年度データを取得
            BeforeRow = beforeDs.T_Shz10PerT05x02x(0)
        End If

        '処理年度分のデータの内容を生成
        Dim Tdata2 As Shz10PerT05x02xData = New Shz10PerT05x02xData
        Dim newTrow2 As Shz10PerT05x02xData.T_Shz10PerT05x02xRow
        newTrow2 = Tdata2.T_Shz10PerT05x02x.NewT_Shz10PerT05x02xRow()

        With newTrow2
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' Period flags are reset. The two business names below are the only values carried
            ' from the prior row.
            .NFromTaishoKikanKbn = False
            .NToTaishoKikanKbn = False
            .NJigyoName1 = BeforeRow.NJigyoName1
            .NJigyoName2 = BeforeRow.NJigyoName2
            ' The rate and amount flags for both business columns restart as False.
            .NKazeiUriageRate6_1Kbn = False
            .NKazeiUriageRate6_2Kbn = False
            .NKingaku8_1Kbn = False
            .NKingaku8_2Kbn = False
            .NKingaku9_1Kbn = False
            .NKingaku9_2Kbn = False

            .LastUpdateUserID = userContext.User.UserID
        End With

        Tdata2.T_Shz10PerT05x02x.AddT_Shz10PerT05x02xRow(newTrow2)
        ' Copy detaches the table from Tdata2 so it can join newDs. The returned newDs is the
        ' caller's instance, now holding one more table.
        newDs.Tables.Add(Tdata2.Tables(0).Copy)

        Return newDs
    End Function
#End Region

#End Region

End Class
