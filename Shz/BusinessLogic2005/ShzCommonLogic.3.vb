' Builds carry-over rows for moving data to a new NaibuID. Each function reads the first row of
' one typed table from an old DataSet and writes a fresh row that copies the N-prefixed fields and
' sets the listed Kbn flags to False. It then appends a copy of that one-row table to the caller's
' DataSet. All seven functions run the same steps: merge oldDs into a typed dataset, take row 0 or
' a detached blank row, fill and add the new row, copy table 0 into newDs and return the same
' newDs. Each call adds a table, and DataSet.Tables.Add rejects a second table with the same name,
' so a given function can run only once per newDs.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzCommonLogic

#Region " Transfer Shz 秘書類型 "

    ''' <summary>
    ''' Shz8perShinkokushoKani Private function for TransferShz8perShinkokushoKani
    ''' </summary>
    Private Function TransferShz8PerShinkokushoKani( _
            ByVal userContext As UserContextData, _
            ByVal newUserContext As UserContextData, _
            ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        ' This first function takes the whole new user context rather than just the new NaibuID.
        ' It reads both the NaibuID and the fiscal period from newUserContext.Komonsaki.
        Dim oldRow As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow
        Dim oldData As New Shz8perShinkokushoKaniData

        ' Merge matches tables by name, so only a table in oldDs named like
        ' T_Shz8perShinkokushoKani fills this typed table. If oldDs lacks it, the count below is
        ' zero and the blank-row branch runs.
        oldData.Merge(oldDs)

        '1.old data row 
        If oldData.T_Shz8perShinkokushoKani.Count = 0 Then
            ' With no old row, a detached new row of the typed table serves as the source, so the
            ' copied fields get the column defaults. A column with no default is DBNull, and
            ' reading it through the typed property throws StrongTypingException. This row is
            ' never added to oldData.
            oldRow = oldData.T_Shz8perShinkokushoKani.NewT_Shz8perShinkokushoKaniRow
        Else
            ' Only the first row is read; any further rows in the old table are ignored.
            oldRow = oldData.T_Shz8perShinkokushoKani(0)
        End If

        ' A separate typed dataset holds the new row, so its table contains just this one row when
        ' it is copied into newDs below.
        Dim data As New Shz8perShinkokushoKaniData
        Dim row As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow = data.T_Shz8perShinkokushoKani.NewT_Shz8perShinkokushoKaniRow

        With row
            ' JimushoID comes from the current user context and NaibuID from the new one, so the
            ' row keeps the caller's JimushoID but is keyed to the target NaibuID.
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' Fields whose names start with N are copied from the old row unchanged. Most Kbn
            ' flags without the N prefix are set to False instead of being copied.
            .NShinkokushoSofuKbn = oldRow.NShinkokushoSofuKbn
            .NShokan = oldRow.NShokan
            .NYohi = oldRow.NYohi
            .NZeimuShochoName = oldRow.NZeimuShochoName
            .NZeimuShochoNameKbn = oldRow.NZeimuShochoNameKbn
            .NNozeichiAddressInyoMotoKbn = oldRow.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = oldRow.NNozeichiAddress1
            .NNozeichiAddress2 = oldRow.NNozeichiAddress2
            .NNozeichiAddressKbn = oldRow.NNozeichiAddressKbn
            .NNozeichiTel = oldRow.NNozeichiTel
            .NNozeichiTelKbn = oldRow.NNozeichiTelKbn
            .NYagoFurigana = oldRow.NYagoFurigana
            .NYagoFuriganaKbn = oldRow.NYagoFuriganaKbn
            .NYago = oldRow.NYago
            .NYagoKbn = oldRow.NYagoKbn
            .NDaihyoshaFurigana = oldRow.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = oldRow.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = oldRow.NDaihyoshaName
            .NDaihyoshaNameKbn = oldRow.NDaihyoshaNameKbn
            .NKeiriTantoshaName = oldRow.NKeiriTantoshaName
            .NKeiriTantoshaNameKbn = oldRow.NKeiriTantoshaNameKbn
            ' The taxable period is not copied from the old row; it comes from the new context's
            ' FromJigyoNendo and ToJigyoNendo.
            .FromKazeiKikan = newUserContext.Komonsaki.FromJigyoNendo
            .ToKazeiKikan = newUserContext.Komonsaki.ToJigyoNendo
            ' ShinkokushoKbn is a fixed key value here and does not depend on the old row.
            .ShinkokushoKbn = "1"   ' #32 申告書区分 Key Value of ShinkokushoKbn

            '#75 (1)「４ 地方法人税の中間申告における控除税額」欄にある「課税標準額」欄・「所得金額」欄
            .KaniKingaku1Kbn = False
            ' Every KaniKingaku flag in this group is set False whatever the old row held, so none
            ' of these flag states survive the transfer.
            .KaniKingaku2Kbn = False
            .KaniKingaku3Kbn = False
            .KaniKingaku4Kbn = False
            .KaniKingaku5Kbn = False
            .KaniKingaku6Kbn = False
            .KaniKingaku15Kbn = False
            .KaniKingaku17Kbn = False
            .KaniKingaku18Kbn = False

            ' Like the earlier N-prefixed fields, these paired Yuko and Muko values are copied
            ' from the old row as they stand.
            .NKappuKijunYuko = oldRow.NKappuKijunYuko
            .NKappuKijunMuko = oldRow.NKappuKijunMuko
            .NNobebaraiKijunYuko = oldRow.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = oldRow.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = oldRow.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = oldRow.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = oldRow.NGenkinShugiYuko
            .NGenkinShugiMuko = oldRow.NGenkinShugiMuko
            .NTokureiYuko = oldRow.NTokureiYuko
            .NTokureiMuko = oldRow.NTokureiMuko

            '#75 (2) ４ 地方法人税の中間申告における控除税額」欄にある「控除税額」欄
            .KazeiUriage1KingakuKbn = False
            ' All KazeiUriage amount and rate flags, through KazeiUriagekeiKbn, start False in the
            ' new row.
            .KazeiUriage1RateKbn = False
            .KazeiUriage2KingakuKbn = False
            .KazeiUriage2RateKbn = False
            .KazeiUriage3KingakuKbn = False
            .KazeiUriage3RateKbn = False
            .KazeiUriage4KingakuKbn = False
            .KazeiUriage4RateKbn = False
            .KazeiUriage5KingakuKbn = False
            .KazeiUriage5RateKbn = False
            .KazeiUriagekeiKbn = False
            '新設   
            .NTokureitekiyoYuko = oldRow.NTokureitekiyoYuko
            ' NTokureitekiyoYuko and NTokureitekiyoMuko are copied together, so the pair matches
            ' the old row.
            .NTokureitekiyoMuko = oldRow.NTokureitekiyoMuko

            ' The KazeiHyojun, Shohizei and ChihoShohizei amount flags are also reset to False
            ' rather than copied.
            .KazeiHyojun3PKingakuKbn = False
            .KazeiHyojun4PKingakuKbn = False
            .KazeiHyojun6_3PKingakuKbn = False
            .Shohizei3PKingakuKbn = False
            .Shohizei4PKingakuKbn = False
            .Shohizei6_3PKingakuKbn = False
            .ChihoShohizei4PKingakuKbn = False
            .ChihoShohizei6_3PKingakuKbn = False

            '#75 (3)「中間納付、修正申告、更正、決定において納付する法人税額の計算」
            '「４ 納付額の計算」欄の「既に納付した額」欄にある「還付金及び過誤納金」欄
            .NBankName = oldRow.NBankName
            ' In the bank account block, the N-prefixed fields, including NShitenKbn, are copied.
            ' ShitenNameKbn and KozaBangoKbn are reset to False, so the account values carry over
            ' but those two flags do not.
            .NBankKbn = oldRow.NBankKbn
            .NShitenName = oldRow.NShitenName
            .ShitenNameKbn = False
            .NShitenKbn = oldRow.NShitenKbn
            .NYokinName = oldRow.NYokinName
            .NKozaBango = oldRow.NKozaBango
            .KozaBangoKbn = False
            .NYubinkyokuName = oldRow.NYubinkyokuName
            .NYokinNo1 = oldRow.NYokinNo1
            .NYokinNo2 = oldRow.NYokinNo2
            .NRangaiUpper1 = oldRow.NRangaiUpper1
            .NRangaiUpper2 = oldRow.NRangaiUpper2
            .NRangaiLower1 = oldRow.NRangaiLower1
            .NRangaiLower2 = oldRow.NRangaiLower2

            ' LastUpdateUserID is taken from userContext, the current user, not from
            ' newUserContext.
            .LastUpdateUserID = userContext.User.UserID
        End With

        ' Adding the row puts it in the Added state, and DataTable.Copy keeps row states, so newDs
        ' sees it as a new row. The table is copied rather than moved because a DataTable can
        ' belong to only one DataSet.
        data.T_Shz8perShinkokushoKani.AddT_Shz8perShinkokushoKaniRow(row)

        '4. Copy New Data Row and merge to New DS
        newDs.Tables.Add(data.Tables(0).Copy)

        ' newDs is the same object that was passed in, so the caller sees the added table through
        ' either reference.
        Return newDs

    End Function

    ''' <summary>
    ''' Shz8perJigyoKzei Private function for TransferShz8perJigyoKazei
    ''' </summary>
    Private Function TransferShz8PerJigyoKazei( _
            ByVal userContext As UserContextData, _
            ByVal newNaibuID As Integer, _
            ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        ' Same steps as the function above, but the target NaibuID is passed in directly and no
        ' period is set. Only the application flag and the six NJigyoKazeiName fields carry over.
        Dim oldRow As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiRow
        Dim oldData As New Shz8perJigyoKazeiData

        oldData.Merge(oldDs)

        '1.old data row 
        If oldData.T_Shz8perJigyoKazei.Count = 0 Then
            ' If oldDs has no rows for this table, the detached blank row supplies column defaults
            ' for every copied field.
            oldRow = oldData.T_Shz8perJigyoKazei.NewT_Shz8perJigyoKazeiRow
        Else
            oldRow = oldData.T_Shz8perJigyoKazei(0)
        End If

        Dim data As New Shz8perJigyoKazeiData
        Dim row As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiRow = data.T_Shz8perJigyoKazei.NewT_Shz8perJigyoKazeiRow

        With row
            .JimushoID = userContext.JimushoID
            ' newNaibuID is written as given. It is not checked here, so zero or any other value
            ' goes into the row unchanged.
            .NaibuID = newNaibuID

            .NJigyoKazeiZeiTekiyoKbn = oldRow.NJigyoKazeiZeiTekiyoKbn
            .NJigyoKazeiName25 = oldRow.NJigyoKazeiName25
            .NJigyoKazeiName26 = oldRow.NJigyoKazeiName26
            .NJigyoKazeiName27 = oldRow.NJigyoKazeiName27
            .NJigyoKazeiName28 = oldRow.NJigyoKazeiName28
            .NJigyoKazeiName29 = oldRow.NJigyoKazeiName29
            .NJigyoKazeiName30 = oldRow.NJigyoKazeiName30

            .LastUpdateUserID = userContext.User.UserID
        End With

        ' The row is added in the Added state, and the one-row table is then copied into newDs.
        data.T_Shz8perJigyoKazei.AddT_Shz8perJigyoKazeiRow(row)

        '4. Copy New Data Row and merge to New DS
        newDs.Tables.Add(data.Tables(0).Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Shz8perNogyoKazei Private function for TransferShz8perNogyoKazei
    ''' </summary>
    Private Function TransferShz8PerNogyoKazei( _
            ByVal userContext As UserContextData, _
            ByVal newNaibuID As Integer, _
            ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        ' Same pattern for the NogyoKazei table. Only NNogyoKazeiZeiTekiyoKbn and
        ' NNogyoKazeiName27 to 29 are copied, and no flags are reset.
        Dim oldRow As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow
        Dim oldData As New Shz8perNogyoKazeiData

        oldData.Merge(oldDs)

        '1.old data row 
        If oldData.T_Shz8perNogyoKazei.Count = 0 Then
            oldRow = oldData.T_Shz8perNogyoKazei.NewT_Shz8perNogyoKazeiRow
        Else
            oldRow = oldData.T_Shz8perNogyoKazei(0)
        End If

        Dim data As New Shz8perNogyoKazeiData
        Dim row As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = data.T_Shz8perNogyoKazei.NewT_Shz8perNogyoKazeiRow

        With row
            .JimushoID = userContext.JimushoID
            ' The key is the current JimushoID plus the passed newNaibuID, as in the functions
            ' around it.
            .NaibuID = newNaibuID

            .NNogyoKazeiZeiTekiyoKbn = oldRow.NNogyoKazeiZeiTekiyoKbn
            .NNogyoKazeiName27 = oldRow.NNogyoKazeiName27
            .NNogyoKazeiName28 = oldRow.NNogyoKazeiName28
            .NNogyoKazeiName29 = oldRow.NNogyoKazeiName29

            .LastUpdateUserID = userContext.User.UserID
        End With

        data.T_Shz8perNogyoKazei.AddT_Shz8perNogyoKazeiRow(row)

        '4. Copy New Data Row and merge to New DS
        newDs.Tables.Add(data.Tables(0).Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Shz8perFudosanKazei Private function for TransferShz8perFudosanKazei
    ''' </summary>
    Private Function TransferShz8PerFudosanKazei( _
            ByVal userContext As UserContextData, _
            ByVal newNaibuID As Integer, _
            ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        ' For the FudosanKazei table, only the application flag and NFudosanKazeiName3 and 12
        ' carry over. Every other column of the new row keeps the table default, or DBNull where
        ' there is none.
        Dim oldRow As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow
        Dim oldData As New Shz8perFudosanKazeiData

        oldData.Merge(oldDs)

        '1.old data row 
        If oldData.T_Shz8perFudosanKazei.Count = 0 Then
            oldRow = oldData.T_Shz8perFudosanKazei.NewT_Shz8perFudosanKazeiRow
        Else
            ' As in the other functions, only row 0 of the old table is used.
            oldRow = oldData.T_Shz8perFudosanKazei(0)
        End If

        Dim data As New Shz8perFudosanKazeiData
        Dim row As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = data.T_Shz8perFudosanKazei.NewT_Shz8perFudosanKazeiRow

        With row
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID

            .NFudosanKazeiZeiTekiyoKbn = oldRow.NFudosanKazeiZeiTekiyoKbn
            .NFudosanKazeiName3 = oldRow.NFudosanKazeiName3
            .NFudosanKazeiName12 = oldRow.NFudosanKazeiName12

            .LastUpdateUserID = userContext.User.UserID
        End With

        data.T_Shz8perFudosanKazei.AddT_Shz8perFudosanKazeiRow(row)

        '4. Copy New Data Row and merge to New DS
        newDs.Tables.Add(data.Tables(0).Copy)

        Return newDs

    End Function


    ''' <summary>
    ''' Shz8perKazeiUriage Private function for TransferShz8perKazeiUriage
    ''' </summary>
    Private Function TransferShz8PerKazeiUriage( _
            ByVal userContext As UserContextData, _
            ByVal newNaibuID As Integer, _
            ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        ' The KazeiUriage transfer both copies and resets. The application flag and
        ' NKazeiUriageShotokuName are copied, while the eight KazeiUriageKingaku flags, including
        ' the 3B/3C and 6B/6C pairs, are set False.
        Dim oldRow As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow
        Dim oldData As New Shz8perKazeiUriageData

        oldData.Merge(oldDs)

        '1.old data row 
        If oldData.T_Shz8perKazeiUriage.Count = 0 Then
            oldRow = oldData.T_Shz8perKazeiUriage.NewT_Shz8perKazeiUriageRow
        Else
            oldRow = oldData.T_Shz8perKazeiUriage(0)
        End If

        Dim data As New Shz8perKazeiUriageData
        Dim row As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow = data.T_Shz8perKazeiUriage.NewT_Shz8perKazeiUriageRow

        With row
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID

            .NKazeiUriageZeiTekiyoKbn = oldRow.NKazeiUriageZeiTekiyoKbn

            .KazeiUriageKingaku1Kbn = False
            .KazeiUriageKingaku2Kbn = False
            .KazeiUriageKingaku3BKbn = False
            .KazeiUriageKingaku3CKbn = False
            .KazeiUriageKingaku4Kbn = False
            .KazeiUriageKingaku5Kbn = False
            .KazeiUriageKingaku6BKbn = False
            .KazeiUriageKingaku6CKbn = False
            ' This copied name comes after the reset flags, but the order in the With block does
            ' not matter, since each assignment writes its own column.
            .NKazeiUriageShotokuName = oldRow.NKazeiUriageShotokuName

            .LastUpdateUserID = userContext.User.UserID
        End With

        data.T_Shz8perKazeiUriage.AddT_Shz8perKazeiUriageRow(row)

        '4. Copy New Data Row and merge to New DS
        newDs.Tables.Add(data.Tables(0).Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Shz8perKazeiShiire Private function for TransferShz8perKazeiShiire
    ''' </summary>
    Private Function TransferShz8PerKazeiShiire( _
            ByVal userContext As UserContextData, _
            ByVal newNaibuID As Integer, _
            ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        ' KazeiShiire mirrors the KazeiUriage function column for column, with Shiire in place of
        ' Uriage. The application flag and shotoku name are copied, and the eight Kingaku flags
        ' are reset.
        Dim oldRow As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow
        Dim oldData As New Shz8perKazeiShiireData

        oldData.Merge(oldDs)

        '1.old data row 
        If oldData.T_Shz8perKazeiShiire.Count = 0 Then
            oldRow = oldData.T_Shz8perKazeiShiire.NewT_Shz8perKazeiShiireRow
        Else
            oldRow = oldData.T_Shz8perKazeiShiire(0)
        End If

        Dim data As New Shz8perKazeiShiireData
        Dim row As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow = data.T_Shz8perKazeiShiire.NewT_Shz8perKazeiShiireRow

        With row
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID

            ' The application flag comes from the old row, or from the column default when oldDs
            ' had no row for this table.
            .NKazeiShiireZeiTekiyoKbn = oldRow.NKazeiShiireZeiTekiyoKbn
            .KazeiShiireKingaku1Kbn = False
            .KazeiShiireKingaku2Kbn = False
            .KazeiShiireKingaku3BKbn = False
            .KazeiShiireKingaku3CKbn = False
            .KazeiShiireKingaku4Kbn = False
            .KazeiShiireKingaku5Kbn = False
            .KazeiShiireKingaku6BKbn = False
            .KazeiShiireKingaku6CKbn = False
            .NKazeiShiireShotokuName = oldRow.NKazeiShiireShotokuName

            .LastUpdateUserID = userContext.User.UserID
        End With

        data.T_Shz8perKazeiShiire.AddT_Shz8perKazeiShiireRow(row)

        '4. Copy New Data Row and merge to New DS
        newDs.Tables.Add(data.Tables(0).Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Shz6ShuFhyo5Kani Private function for TransferShz6ShumokuFhyo5Kani
    ''' </summary>
    Private Function TransferShz6ShuFhyo5Kani( _
            ByVal userContext As UserContextData, _
            ByVal newNaibuID As Integer, _
            ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

        Dim oldRow As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow
        Dim oldData As New Shz6ShuFhyo5KaniData

        oldData.Merge(oldDs)

        '1.old data row 
        If oldData.T_Shz6ShuFhyo5Kani.Count = 0 Then
            oldRow = oldData.T_Shz6ShuFhyo5Kani.NewT_Shz6ShuFhyo5KaniRow
        Else
            oldRow = oldData.T_Shz6ShuFhyo5Kani(0)
        End If

        Dim data As New Shz6ShuFhyo5KaniData
        Dim row As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow = data.T_Shz6ShuFhyo5Kani.NewT_Shz6ShuFhyo5KaniRow

        With row
            .JimushoID = userContext.JimushoID
            ' The key is JimushoID from userContext plus the passed newNaibuID, as in the
            ' functions above.
            .NaibuID = newNaibuID

            '#76 (1)「４ 地方法人税の中間申告であれば・・・」
            .Fhyo5Kingaku1Kbn = False
            ' Each Fhyo5 flag in this group, from Kingaku1 through the Sanshutsu items, is written
            ' as False in the new row.
            .Fhyo5KazeiUriage6Kbn = False
            .Fhyo5UriageRate7Kbn = False
            .Fhyo5UriageRate8Kbn = False
            .Fhyo5UriageRate9Kbn = False
            .Fhyo5UriageRate10Kbn = False
            .Fhyo5UriageRate11Kbn = False
            .Fhyo5UriageRate12Kbn = False
            .Fhyo5Shouhizei14Kbn = False
            .Fhyo5Shouhizei15Kbn = False
            .Fhyo5Shouhizei16Kbn = False
            .Fhyo5Shouhizei17Kbn = False
            .Fhyo5Shouhizei18Kbn = False
            .Fhyo5Shouhizei19Kbn = False
            .Fhyo5Sanshutsu20Kbn = False
            .Fhyo5Sanshutsu21Kbn = False
            .Fhyo5Sanshutsu22Kbn = False
            .Fhyo5Sanshutsu23Kbn = False
            .Fhyo5Sanshutsu24Kbn = False
            .Fhyo5Sanshutsu25Kbn = False
            .Fhyo5Sanshutsu26Kbn = False
            .Fhyo5Sanshutsu27Kbn = False
            .Fhyo5Sanshutsu28Kbn = False
            .Fhyo5Sanshutsu29Kbn = False
            .Fhyo5Sanshutsu30Kbn = False
            .Fhyo5Sanshutsu31Kbn = False
            .Fhyo5Sanshutsu32Kbn = False
            .Fhyo5Sanshutsu33Kbn = False
            .Fhyo5Sanshutsu34Kbn = False
            .Fhyo5Sanshutsu35Kbn = False
            .Fhyo5Sanshutsu36Kbn = False
            ' Both the Select flag and the ordinary flag for Sanshutsu37 are reset.
            .Fhyo5Sanshutsu37SelectKbn = False
            .Fhyo5Sanshutsu37Kbn = False


            ' The last update user is again the current user from userContext.
            .LastUpdateUserID = userContext.User.UserID
        End With

        ' Adding the row gives it the Added state, which the table copy below keeps.
        data.T_Shz6ShuFhyo5Kani.AddT_Shz6ShuFhyo5KaniRow(row)

        '4. Copy New Data Row and merge to New DS
        newDs.Tables.Add(data.Tables(0).Copy)

        ' newDs comes back with one more table than it had on entry. Calling this again with the
        ' same newDs would try to add a second table of the same name.
        Return newDs

    End Function


#End Region

End Class
