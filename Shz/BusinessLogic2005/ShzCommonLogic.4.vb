' Builds the next-period copy of several consumption tax form records, with one private function
' per form and the same path in each. The saved DataSet is merged into the form's typed DataSet,
' and its first row, or a detached blank row if there is none, becomes the source. A fresh row is
' then filled with the office ID, the destination NaibuID and selected carried-over items, while
' the Kbn flags are reset to False. A copy of the resulting table is appended to the output
' DataSet, which is passed in and returned, so the caller threads one newDs through successive
' calls. userContext supplies the office and the updating user, while newUserContext or newNaibuID
' supplies the destination key.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCommonLogic

#Region " 様式情報複写 "

#Region " 付表5-2 (簡易課税) "
    '''========================================================================
    ''' <summary>
    ''' 付表5-2 (簡易課税) の複写
    ''' </summary>
    Private Function TransferShz6ShuFhyo5_2_2Kani(ByVal userContext As UserContextData, _
                                                  ByVal newNaibuID As Integer, _
                                                  ByVal oldDs As DataSet, _
                                                  ByVal newDs As DataSet) As DataSet

        '複写元DS
        Dim oldShz6ShuFhyo5_2KaniDs As New Shz6ShuFhyo5_2KaniData
        ' Merge matches tables by name, so saved data reaches the typed table only when oldDs
        ' holds a table with the same name as T_Shz6ShuFhyo5_2Kani; any other tables in oldDs are
        ' merged alongside and never looked at here.
        oldShz6ShuFhyo5_2KaniDs.Merge(oldDs)
        Dim oldShz6ShuFhyo5_2KaniRow As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow
        ' With no saved row, a row from NewT_Shz6ShuFhyo5_2KaniRow stands in; it holds the table's
        ' column defaults and is never added to the table.
        If oldShz6ShuFhyo5_2KaniDs.T_Shz6ShuFhyo5_2Kani.Count = 0 Then
            oldShz6ShuFhyo5_2KaniRow = oldShz6ShuFhyo5_2KaniDs.T_Shz6ShuFhyo5_2Kani.NewT_Shz6ShuFhyo5_2KaniRow
        Else
            ' Only index 0 is taken, so if the merged table holds three rows, rows 1 and 2 play no
            ' part in the copy.
            oldShz6ShuFhyo5_2KaniRow = oldShz6ShuFhyo5_2KaniDs.T_Shz6ShuFhyo5_2Kani(0)
        End If

        '複写先DS
        Dim newShz6ShuFhyo5_2KaniDs As New Shz6ShuFhyo5_2KaniData
        Dim newShz6ShuFhyo5_2KaniRow As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow
        ' The destination row starts detached from its table; it joins the table and is checked
        ' against the table's constraints only when the Add call below runs.
        newShz6ShuFhyo5_2KaniRow = newShz6ShuFhyo5_2KaniDs.T_Shz6ShuFhyo5_2Kani.NewT_Shz6ShuFhyo5_2KaniRow

        With newShz6ShuFhyo5_2KaniRow
            ' JimushoID comes from the current context, but NaibuID comes from the newNaibuID
            ' argument. This lets the copy land under the destination key; this method alone takes
            ' that key as an Integer instead of reading it from a second context.
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID
            ' Every Kbn flag of the Kingaku lines is set to False and no Kingaku value is
            ' assigned. Those columns therefore keep the defaults given by
            ' NewT_Shz6ShuFhyo5_2KaniRow, and no value from the source row is written into this
            ' row.
            .Fhyo5_2Kingaku1AKbn = False
            .Fhyo5_2Kingaku1BKbn = False
            .Fhyo5_2Kingaku1CKbn = False
            .Fhyo5_2Kingaku6AKbn = False
            .Fhyo5_2Kingaku6BKbn = False
            .Fhyo5_2Kingaku6CKbn = False
            .Fhyo5_2Kingaku7DWariaiKbn = False
            .Fhyo5_2Kingaku8DWariaiKbn = False
            .Fhyo5_2Kingaku9DWariaiKbn = False
            .Fhyo5_2Kingaku10DWariaiKbn = False
            .Fhyo5_2Kingaku11DWariaiKbn = False
            .Fhyo5_2Kingaku12DWariaiKbn = False
            .Fhyo5_2Kingaku14AKbn = False
            .Fhyo5_2Kingaku14BKbn = False
            .Fhyo5_2Kingaku14CKbn = False
            .Fhyo5_2Kingaku15AKbn = False
            .Fhyo5_2Kingaku15BKbn = False
            .Fhyo5_2Kingaku15CKbn = False
            .Fhyo5_2Kingaku16AKbn = False
            .Fhyo5_2Kingaku16BKbn = False
            .Fhyo5_2Kingaku16CKbn = False
            .Fhyo5_2Kingaku17AKbn = False
            .Fhyo5_2Kingaku17BKbn = False
            .Fhyo5_2Kingaku17CKbn = False
            .Fhyo5_2Kingaku18AKbn = False
            .Fhyo5_2Kingaku18BKbn = False
            .Fhyo5_2Kingaku18CKbn = False
            .Fhyo5_2Kingaku19AKbn = False
            .Fhyo5_2Kingaku19BKbn = False
            .Fhyo5_2Kingaku19CKbn = False
            .Fhyo5_2Kingaku20AKbn = False
            .Fhyo5_2Kingaku20BKbn = False
            .Fhyo5_2Kingaku20CKbn = False
            .Fhyo5_2Kingaku21AKbn = False
            .Fhyo5_2Kingaku21BKbn = False
            .Fhyo5_2Kingaku21CKbn = False
            .Fhyo5_2Kingaku22AKbn = False
            .Fhyo5_2Kingaku22BKbn = False
            .Fhyo5_2Kingaku22CKbn = False
            .Fhyo5_2Kingaku23AKbn = False
            .Fhyo5_2Kingaku23BKbn = False
            .Fhyo5_2Kingaku23CKbn = False
            .Fhyo5_2Kingaku24AKbn = False
            .Fhyo5_2Kingaku24BKbn = False
            .Fhyo5_2Kingaku24CKbn = False
            .Fhyo5_2Kingaku25AKbn = False
            .Fhyo5_2Kingaku25BKbn = False
            .Fhyo5_2Kingaku25CKbn = False
            .Fhyo5_2Kingaku26AKbn = False
            .Fhyo5_2Kingaku26BKbn = False
            .Fhyo5_2Kingaku26CKbn = False
            .Fhyo5_2Kingaku27AKbn = False
            .Fhyo5_2Kingaku27BKbn = False
            .Fhyo5_2Kingaku27CKbn = False
            .Fhyo5_2Kingaku28AKbn = False
            .Fhyo5_2Kingaku28BKbn = False
            .Fhyo5_2Kingaku28CKbn = False
            .Fhyo5_2Kingaku29AKbn = False
            .Fhyo5_2Kingaku29BKbn = False
            .Fhyo5_2Kingaku29CKbn = False
            .Fhyo5_2Kingaku30AKbn = False
            .Fhyo5_2Kingaku30BKbn = False
            .Fhyo5_2Kingaku30CKbn = False
            .Fhyo5_2Kingaku31AKbn = False
            .Fhyo5_2Kingaku31BKbn = False
            .Fhyo5_2Kingaku31CKbn = False
            .Fhyo5_2Kingaku32AKbn = False
            .Fhyo5_2Kingaku32BKbn = False
            .Fhyo5_2Kingaku32CKbn = False
            .Fhyo5_2Kingaku33AKbn = False
            .Fhyo5_2Kingaku33BKbn = False
            .Fhyo5_2Kingaku33CKbn = False
            .Fhyo5_2Kingaku34AKbn = False
            .Fhyo5_2Kingaku34BKbn = False
            .Fhyo5_2Kingaku34CKbn = False
            .Fhyo5_2Kingaku35AKbn = False
            .Fhyo5_2Kingaku35BKbn = False
            .Fhyo5_2Kingaku35CKbn = False
            .Fhyo5_2Kingaku36AKbn = False
            .Fhyo5_2Kingaku36BKbn = False
            .Fhyo5_2Kingaku36CKbn = False
            .Fhyo5_2Keisanshiki37AKbn = False
            .Fhyo5_2Kingaku37AKbn = False
            .Fhyo5_2Keisanshiki37BKbn = False
            .Fhyo5_2Kingaku37BKbn = False
            .Fhyo5_2Keisanshiki37CKbn = False
            .Fhyo5_2Kingaku37CKbn = False
            .Fhyo5_2Keisanshiki37DKbn = False
            .Fhyo5_2Kingaku37DKbn = False
            ' LastUpdateUserID records the user running the copy, taken from userContext rather
            ' than from the destination side.
            .LastUpdateUserID = userContext.User.UserID
        End With

        '付表5-2のデータを新規追加
        newShz6ShuFhyo5_2KaniDs.T_Shz6ShuFhyo5_2Kani.AddT_Shz6ShuFhyo5_2KaniRow(newShz6ShuFhyo5_2KaniRow)

        '付表5-2のテーブルを設定
        newDs.Tables.Add(newShz6ShuFhyo5_2KaniDs.Tables(0).Copy)

        ' The table was copied rather than added directly because a DataTable owned by
        ' newShz6ShuFhyo5_2KaniDs cannot join a second DataSet. The same newDs instance comes
        ' back, and since its table collection rejects a second table of the same name, calling
        ' this method twice with one newDs throws.
        Return newDs

    End Function
#End Region


#Region " 申告書 (簡易課税) "
    '''========================================================================
    ''' <summary>
    ''' 申告書 (簡易課税) の複写
    ''' </summary>
    Private Function TransferShz6ShuShinkokushoKani(ByVal userContext As UserContextData, _
                                                    ByVal newUserContext As UserContextData, _
                                                    ByVal oldDs As DataSet, _
                                                    ByVal newDs As DataSet) As DataSet

        '複写元DS
        Dim oldShz6ShuShinkokushoKaniDs As New Shz6ShuShinkokushoKaniData
        ' Merging finds the T_Shz6ShuShinkokushoKani table by name. If that table is empty, the
        ' detached blank row becomes the source, so every item read from it below comes from
        ' column defaults rather than saved data.
        oldShz6ShuShinkokushoKaniDs.Merge(oldDs)
        Dim oldShz6ShuShinkokushoKaniRow As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow
        If oldShz6ShuShinkokushoKaniDs.T_Shz6ShuShinkokushoKani.Count = 0 Then
            oldShz6ShuShinkokushoKaniRow = oldShz6ShuShinkokushoKaniDs.T_Shz6ShuShinkokushoKani.NewT_Shz6ShuShinkokushoKaniRow
        Else
            ' Only the first saved row is the source; further rows are ignored.
            oldShz6ShuShinkokushoKaniRow = oldShz6ShuShinkokushoKaniDs.T_Shz6ShuShinkokushoKani(0)
        End If

        '複写先DS
        Dim newShz6ShuShinkokushoKaniDs As New Shz6ShuShinkokushoKaniData
        Dim newShz6ShuShinkokushoKaniRow As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow
        ' The new row stays detached until the Add call after the With block, so only the
        ' assignments inside that block shape it.
        newShz6ShuShinkokushoKaniRow = newShz6ShuShinkokushoKaniDs.T_Shz6ShuShinkokushoKani.NewT_Shz6ShuShinkokushoKaniRow

        With newShz6ShuShinkokushoKaniRow
            ' The office ID and updating user come from userContext, while NaibuID and the taxable
            ' period come from newUserContext.Komonsaki, which keys the copy to the destination
            ' record.
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' The items from NShinkokushoSofuKbn to NKeiriTantoshaNameKbn are carried over
            ' unchanged from the source row, each value together with its paired Kbn flag.
            .NShinkokushoSofuKbn = oldShz6ShuShinkokushoKaniRow.NShinkokushoSofuKbn
            .NShokan = oldShz6ShuShinkokushoKaniRow.NShokan
            .NYohi = oldShz6ShuShinkokushoKaniRow.NYohi
            .NZeimuShochoName = oldShz6ShuShinkokushoKaniRow.NZeimuShochoName
            .NZeimuShochoNameKbn = oldShz6ShuShinkokushoKaniRow.NZeimuShochoNameKbn
            .NNozeichiAddressInyoMotoKbn = oldShz6ShuShinkokushoKaniRow.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = oldShz6ShuShinkokushoKaniRow.NNozeichiAddress1
            .NNozeichiAddress2 = oldShz6ShuShinkokushoKaniRow.NNozeichiAddress2
            .NNozeichiAddressKbn = oldShz6ShuShinkokushoKaniRow.NNozeichiAddressKbn
            .NNozeichiTel = oldShz6ShuShinkokushoKaniRow.NNozeichiTel
            .NNozeichiTelKbn = oldShz6ShuShinkokushoKaniRow.NNozeichiTelKbn
            .NYagoFurigana = oldShz6ShuShinkokushoKaniRow.NYagoFurigana
            .NYagoFuriganaKbn = oldShz6ShuShinkokushoKaniRow.NYagoFuriganaKbn
            .NYago = oldShz6ShuShinkokushoKaniRow.NYago
            .NYagoKbn = oldShz6ShuShinkokushoKaniRow.NYagoKbn
            .NDaihyoshaFurigana = oldShz6ShuShinkokushoKaniRow.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = oldShz6ShuShinkokushoKaniRow.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = oldShz6ShuShinkokushoKaniRow.NDaihyoshaName
            .NDaihyoshaNameKbn = oldShz6ShuShinkokushoKaniRow.NDaihyoshaNameKbn
            .NKeiriTantoshaName = oldShz6ShuShinkokushoKaniRow.NKeiriTantoshaName
            .NKeiriTantoshaNameKbn = oldShz6ShuShinkokushoKaniRow.NKeiriTantoshaNameKbn
            ' The period is not copied. FromKazeiKikan and ToKazeiKikan take FromJigyoNendo and
            ' ToJigyoNendo of the destination context, so a destination covering a new year range
            ' gets that range whatever the source row held.
            .FromKazeiKikan = newUserContext.Komonsaki.FromJigyoNendo
            .ToKazeiKikan = newUserContext.Komonsaki.ToJigyoNendo
            ' ShinkokushoKbn is fixed to the string "1" regardless of the source row's value.
            .ShinkokushoKbn = "1"
            ' The listed KaniKingaku flags are reset to False. Columns not assigned in this block
            ' keep the defaults from NewT_Shz6ShuShinkokushoKaniRow.
            .KaniKingaku1Kbn = False
            .KaniKingaku2Kbn = False
            .KaniKingaku3Kbn = False
            .KaniKingaku4Kbn = False
            .KaniKingaku5Kbn = False
            .KaniKingaku6Kbn = False
            .KaniKingaku15Kbn = False
            .KaniKingaku17Kbn = False
            .KaniKingaku18Kbn = False
            ' Each Yuko/Muko pair is copied as saved, so the two members of a pair stay consistent
            ' with each other in the copy.
            .NKappuKijunYuko = oldShz6ShuShinkokushoKaniRow.NKappuKijunYuko
            .NKappuKijunMuko = oldShz6ShuShinkokushoKaniRow.NKappuKijunMuko
            .NNobebaraiKijunYuko = oldShz6ShuShinkokushoKaniRow.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = oldShz6ShuShinkokushoKaniRow.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = oldShz6ShuShinkokushoKaniRow.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = oldShz6ShuShinkokushoKaniRow.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = oldShz6ShuShinkokushoKaniRow.NGenkinShugiYuko
            .NGenkinShugiMuko = oldShz6ShuShinkokushoKaniRow.NGenkinShugiMuko
            .NTokureiYuko = oldShz6ShuShinkokushoKaniRow.NTokureiYuko
            .NTokureiMuko = oldShz6ShuShinkokushoKaniRow.NTokureiMuko
            ' KazeiUriage 1 to 6 each have a Kingaku flag and a Rate flag, and all twelve are
            ' cleared.
            .KazeiUriage1KingakuKbn = False
            .KazeiUriage1RateKbn = False
            .KazeiUriage2KingakuKbn = False
            .KazeiUriage2RateKbn = False
            .KazeiUriage3KingakuKbn = False
            .KazeiUriage3RateKbn = False
            .KazeiUriage4KingakuKbn = False
            .KazeiUriage4RateKbn = False
            .KazeiUriage5KingakuKbn = False
            .KazeiUriage5RateKbn = False
            .KazeiUriage6KingakuKbn = False
            .KazeiUriage6RateKbn = False
            ' NTokureitekiyoYuko and NTokureitekiyoMuko are carried over as a pair, in the same
            ' way as the Yuko/Muko items above.
            .NTokureitekiyoYuko = oldShz6ShuShinkokushoKaniRow.NTokureitekiyoYuko
            .NTokureitekiyoMuko = oldShz6ShuShinkokushoKaniRow.NTokureitekiyoMuko
            ' Flags for the KazeiHyojun, Shohizei and ChihoShohizei amounts are cleared; the
            ' ChihoShohizei group sets only 4P and 6_3P here.
            .KazeiHyojun3PKingakuKbn = False
            .KazeiHyojun4PKingakuKbn = False
            .KazeiHyojun6_3PKingakuKbn = False
            .Shohizei3PKingakuKbn = False
            .Shohizei4PKingakuKbn = False
            .Shohizei6_3PKingakuKbn = False
            .ChihoShohizei4PKingakuKbn = False
            .ChihoShohizei6_3PKingakuKbn = False
            ' NBankName through NRangaiLower2 are copied from the source row. The exceptions are
            ' ShitenNameKbn and KozaBangoKbn, which are set to False, while NBankKbn and
            ' NShitenKbn are carried over.
            .NBankName = oldShz6ShuShinkokushoKaniRow.NBankName
            .NBankKbn = oldShz6ShuShinkokushoKaniRow.NBankKbn
            .NShitenName = oldShz6ShuShinkokushoKaniRow.NShitenName
            .ShitenNameKbn = False
            .NShitenKbn = oldShz6ShuShinkokushoKaniRow.NShitenKbn
            .NYokinName = oldShz6ShuShinkokushoKaniRow.NYokinName
            .NKozaBango = oldShz6ShuShinkokushoKaniRow.NKozaBango
            .KozaBangoKbn = False
            .NYubinkyokuName = oldShz6ShuShinkokushoKaniRow.NYubinkyokuName
            .NYokinNo1 = oldShz6ShuShinkokushoKaniRow.NYokinNo1
            .NYokinNo2 = oldShz6ShuShinkokushoKaniRow.NYokinNo2
            .NRangaiUpper1 = oldShz6ShuShinkokushoKaniRow.NRangaiUpper1
            .NRangaiUpper2 = oldShz6ShuShinkokushoKaniRow.NRangaiUpper2
            .NRangaiLower1 = oldShz6ShuShinkokushoKaniRow.NRangaiLower1
            .NRangaiLower2 = oldShz6ShuShinkokushoKaniRow.NRangaiLower2
            ' The updating user again comes from userContext, matching the other form copies in
            ' this class.
            .LastUpdateUserID = userContext.User.UserID
        End With

        '申告書 (簡易課税) のデータを新規追加
        newShz6ShuShinkokushoKaniDs.T_Shz6ShuShinkokushoKani.AddT_Shz6ShuShinkokushoKaniRow(newShz6ShuShinkokushoKaniRow)

        '申告書 (簡易課税) のテーブルを設定
        newDs.Tables.Add(newShz6ShuShinkokushoKaniDs.Tables(0).Copy)

        ' Returns the shared newDs with a copy of T_Shz6ShuShinkokushoKani appended. The same rule
        ' applies as for the other tables: one call per newDs, because a duplicate table name is
        ' rejected.
        Return newDs

    End Function
#End Region

#Region " V.27 2.事業所得に関する収入金額 "
    '''========================================================================
    ''' <summary>
    ''' V.27 2.事業所得に関する収入金額
    ''' </summary>
    Private Function TransferShzV272JigyoKazei(ByVal userContext As UserContextData, _
                                               ByVal newUserContext As UserContextData, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet

        '複写元DS
        Dim oldShzV272JigyoKazeiDs As New ShzV272JigyoKazeiData
        ' T_ShzV272JigyoKazei is located and its first row chosen the same way as above, with a
        ' detached blank row when nothing was saved.
        oldShzV272JigyoKazeiDs.Merge(oldDs)
        Dim oldShzV272JigyoKazeiRow As ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiRow
        If oldShzV272JigyoKazeiDs.T_ShzV272JigyoKazei.Count = 0 Then
            oldShzV272JigyoKazeiRow = oldShzV272JigyoKazeiDs.T_ShzV272JigyoKazei.NewT_ShzV272JigyoKazeiRow
        Else
            oldShzV272JigyoKazeiRow = oldShzV272JigyoKazeiDs.T_ShzV272JigyoKazei(0)
        End If

        '複写先DS
        Dim newShzV272JigyoKazeiDs As New ShzV272JigyoKazeiData
        Dim newShzV272JigyoKazeiRow As ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiRow
        newShzV272JigyoKazeiRow = newShzV272JigyoKazeiDs.T_ShzV272JigyoKazei.NewT_ShzV272JigyoKazeiRow

        With newShzV272JigyoKazeiRow
            ' Apart from the key and user columns, only the name items 25 to 30 are carried over.
            ' Every other column keeps its default from NewT_ShzV272JigyoKazeiRow.
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            .NJigyoKazeiName25 = oldShzV272JigyoKazeiRow.NJigyoKazeiName25
            .NJigyoKazeiName26 = oldShzV272JigyoKazeiRow.NJigyoKazeiName26
            .NJigyoKazeiName27 = oldShzV272JigyoKazeiRow.NJigyoKazeiName27
            .NJigyoKazeiName28 = oldShzV272JigyoKazeiRow.NJigyoKazeiName28
            .NJigyoKazeiName29 = oldShzV272JigyoKazeiRow.NJigyoKazeiName29
            .NJigyoKazeiName30 = oldShzV272JigyoKazeiRow.NJigyoKazeiName30
            .LastUpdateUserID = userContext.User.UserID
        End With

        '事業所得に関する収入金額のデータを新規追加
        newShzV272JigyoKazeiDs.T_ShzV272JigyoKazei.AddT_ShzV272JigyoKazeiRow(newShzV272JigyoKazeiRow)

        '事業所得に関する収入金額のテーブルを設定
        newDs.Tables.Add(newShzV272JigyoKazeiDs.Tables(0).Copy)

        ' Returns newDs with a copy of T_ShzV272JigyoKazei appended; calling this method twice
        ' with the same newDs would hit the duplicate-name rule.
        Return newDs

    End Function

#End Region

#Region " V.27 4.農業所得に関する収入金額 "
    '''========================================================================
    ''' <summary>
    ''' V.27 4.農業所得に関する収入金額
    ''' </summary>
    Private Function TransferShzV272NogyoKazei(ByVal userContext As UserContextData, _
                                               ByVal newUserContext As UserContextData, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet

        '複写元DS
        Dim oldShzV272NogyoKazeiDs As New ShzV272NogyoKazeiData
        ' T_ShzV272NogyoKazei is merged and read the same way: the first saved row if any,
        ' otherwise a blank detached row.
        oldShzV272NogyoKazeiDs.Merge(oldDs)
        Dim oldShzV272NogyoKazeiRow As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiRow
        If oldShzV272NogyoKazeiDs.T_ShzV272NogyoKazei.Count = 0 Then
            oldShzV272NogyoKazeiRow = oldShzV272NogyoKazeiDs.T_ShzV272NogyoKazei.NewT_ShzV272NogyoKazeiRow
        Else
            oldShzV272NogyoKazeiRow = oldShzV272NogyoKazeiDs.T_ShzV272NogyoKazei(0)
        End If

        '複写先DS
        Dim newShzV272NogyoKazeiDs As New ShzV272NogyoKazeiData
        Dim newShzV272NogyoKazeiRow As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiRow
        newShzV272NogyoKazeiRow = newShzV272NogyoKazeiDs.T_ShzV272NogyoKazei.NewT_ShzV272NogyoKazeiRow

        With newShzV272NogyoKazeiRow
            .JimushoID = userContext.JimushoID
            ' NaibuID is the destination key from newUserContext, while JimushoID stays with the
            ' current office in userContext.
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' Only name items 27 to 29 carry over; any other column keeps its default.
            .NNogyoKazeiName27 = oldShzV272NogyoKazeiRow.NNogyoKazeiName27
            .NNogyoKazeiName28 = oldShzV272NogyoKazeiRow.NNogyoKazeiName28
            .NNogyoKazeiName29 = oldShzV272NogyoKazeiRow.NNogyoKazeiName29
            .LastUpdateUserID = userContext.User.UserID
        End With

        '農業所得に関する収入金額のデータを新規追加
        newShzV272NogyoKazeiDs.T_ShzV272NogyoKazei.AddT_ShzV272NogyoKazeiRow(newShzV272NogyoKazeiRow)

        '農業所得に関する収入金額のテーブルを設定
        newDs.Tables.Add(newShzV272NogyoKazeiDs.Tables(0).Copy)

        ' Returns newDs with a copy of T_ShzV272NogyoKazei appended.
        Return newDs

    End Function

#End Region

#Region " V.27 3.不動産所得に関する収入金額 "
    '''========================================================================
    ''' <summary>
    ''' V.27 3.不動産所得に関する収入金額
    ''' </summary>
    Private Function TransferShzV272FudosanKazei(ByVal userContext As UserContextData, _
                                                 ByVal newUserContext As UserContextData, _
                                                 ByVal oldDs As DataSet, _
                                                 ByVal newDs As DataSet) As DataSet

        '複写元DS
        Dim oldShzV272FudosanKazeiDs As New ShzV272FudosanKazeiData
        ' T_ShzV272FudosanKazei follows the same merge and first-row pattern; an empty table
        ' yields a blank detached source row.
        oldShzV272FudosanKazeiDs.Merge(oldDs)
        Dim oldShzV272FudosanKazeiRow As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow
        If oldShzV272FudosanKazeiDs.T_ShzV272FudosanKazei.Count = 0 Then
            oldShzV272FudosanKazeiRow = oldShzV272FudosanKazeiDs.T_ShzV272FudosanKazei.NewT_ShzV272FudosanKazeiRow
        Else
            oldShzV272FudosanKazeiRow = oldShzV272FudosanKazeiDs.T_ShzV272FudosanKazei(0)
        End If

        '複写先DS
        Dim newShzV272FudosanKazeiDs As New ShzV272FudosanKazeiData
        Dim newShzV272FudosanKazeiRow As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow
        newShzV272FudosanKazeiRow = newShzV272FudosanKazeiDs.T_ShzV272FudosanKazei.NewT_ShzV272FudosanKazeiRow

        With newShzV272FudosanKazeiRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' Just two name items are copied, numbers 3 and 12, not a continuous range like the
            ' other income tables.
            .NFudosanKazeiName3 = oldShzV272FudosanKazeiRow.NFudosanKazeiName3
            .NFudosanKazeiName12 = oldShzV272FudosanKazeiRow.NFudosanKazeiName12
            .LastUpdateUserID = userContext.User.UserID
        End With

        '不動産所得に関する収入金額のデータを新規追加
        newShzV272FudosanKazeiDs.T_ShzV272FudosanKazei.AddT_ShzV272FudosanKazeiRow(newShzV272FudosanKazeiRow)

        '不動産所得に関する収入金額のテーブルを設定
        newDs.Tables.Add(newShzV272FudosanKazeiDs.Tables(0).Copy)

        ' Returns newDs with a copy of T_ShzV272FudosanKazei appended.
        Return newDs

    End Function

#End Region

#Region " V.27 課税売上 "
    '''========================================================================
    ''' <summary>
    ''' V.27 課税売上
    ''' </summary>
    Private Function TransferShzV272KazeiUriage(ByVal userContext As UserContextData, _
                                                ByVal newUserContext As UserContextData, _
                                                ByVal oldDs As DataSet, _
                                                ByVal newDs As DataSet) As DataSet

        '複写元DS
        Dim oldShzV272KazeiUriageDs As New ShzV272KazeiUriageData
        ' T_ShzV272KazeiUriage is merged by name, and its first row, or a blank detached row,
        ' becomes the source.
        oldShzV272KazeiUriageDs.Merge(oldDs)
        Dim oldShzV272KazeiUriageRow As ShzV272KazeiUriageData.T_ShzV272KazeiUriageRow
        If oldShzV272KazeiUriageDs.T_ShzV272KazeiUriage.Count = 0 Then
            oldShzV272KazeiUriageRow = oldShzV272KazeiUriageDs.T_ShzV272KazeiUriage.NewT_ShzV272KazeiUriageRow
        Else
            oldShzV272KazeiUriageRow = oldShzV272KazeiUriageDs.T_ShzV272KazeiUriage(0)
        End If

        '複写先DS
        Dim newShzV272KazeiUriageDs As New ShzV272KazeiUriageData
        Dim newShzV272KazeiUriageRow As ShzV272KazeiUriageData.T_ShzV272KazeiUriageRow
        newShzV272KazeiUriageRow = newShzV272KazeiUriageDs.T_ShzV272KazeiUriage.NewT_ShzV272KazeiUriageRow

        With newShzV272KazeiUriageRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' The flags set here are those numbered 1, 2, 4, 5, 7 and 8, all reset to False; any
            ' column not named in this block keeps its default.
            .NKazeiUriageKingaku1Kbn = False
            .NKazeiUriageKingaku2Kbn = False
            .NKazeiUriageKingaku4Kbn = False
            .NKazeiUriageKingaku5Kbn = False
            .NKazeiUriageKingaku7Kbn = False
            .NKazeiUriageKingaku8Kbn = False
            ' NKazeiUriageShotokuName is the only value taken from the source row.
            .NKazeiUriageShotokuName = oldShzV272KazeiUriageRow.NKazeiUriageShotokuName
            .LastUpdateUserID = userContext.User.UserID
        End With

        '課税売上のデータを新規追加
        newShzV272KazeiUriageDs.T_ShzV272KazeiUriage.AddT_ShzV272KazeiUriageRow(newShzV272KazeiUriageRow)

        '課税売上のテーブルを設定
        newDs.Tables.Add(newShzV272KazeiUriageDs.Tables(0).Copy)

        ' Returns newDs with a copy of T_ShzV272KazeiUriage appended.
        Return newDs

    End Function

#End Region

#Region " V.27 課税仕入 "
    '''========================================================================
    ''' <summary>
    ''' V.27 課税仕入
    ''' </summary>
    Private Function TransferShzV272KazeiShiire(ByVal userContext As UserContextData, _
                                                ByVal newUserContext As UserContextData, _
                                                ByVal oldDs As DataSet, _
                                                ByVal newDs As DataSet) As DataSet

        '複写元DS
        Dim oldShzV272KazeiShiireDs As New ShzV272KazeiShiireData
        ' The purchase table is handled exactly like the sales table above: merged by name, with
        ' row 0 or a blank detached row as the source.
        oldShzV272KazeiShiireDs.Merge(oldDs)
        Dim oldShzV272KazeiShiireRow As ShzV272KazeiShiireData.T_ShzV272KazeiShiireRow
        If oldShzV272KazeiShiireDs.T_ShzV272KazeiShiire.Count = 0 Then
            oldShzV272KazeiShiireRow = oldShzV272KazeiShiireDs.T_ShzV272KazeiShiire.NewT_ShzV272KazeiShiireRow
        Else
            oldShzV272KazeiShiireRow = oldShzV272KazeiShiireDs.T_ShzV272KazeiShiire(0)
        End If

        '複写先DS
        Dim newShzV272KazeiShiireDs As New ShzV272KazeiShiireData
        Dim newShzV272KazeiShiireRow As ShzV272KazeiShiireData.T_ShzV272KazeiShiireRow
        newShzV272KazeiShiireRow = newShzV272KazeiShiireDs.T_ShzV272KazeiShiire.NewT_ShzV272KazeiShiireRow

        With newShzV272KazeiShiireRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' The same six numbered flags as on the sales side, 1, 2, 4, 5, 7 and 8, are reset to
            ' False.
            .NKazeiShiireKingaku1Kbn = False
            .NKazeiShiireKingaku2Kbn = False
            .NKazeiShiireKingaku4Kbn = False
            .NKazeiShiireKingaku5Kbn = False
            .NKazeiShiireKingaku7Kbn = False
            .NKazeiShiireKingaku8Kbn = False
            ' NKazeiShiireShotokuName is the only item carried over from the source row.
            .NKazeiShiireShotokuName = oldShzV272KazeiShiireRow.NKazeiShiireShotokuName
            .LastUpdateUserID = userContext.User.UserID
        End With

        '課税仕入のデータを新規追加
        newShzV272KazeiShiireDs.T_ShzV272KazeiShiire.AddT_ShzV272KazeiShiireRow(newShzV272KazeiShiireRow)

        '課税仕入のテーブルを設定
        newDs.Tables.Add(newShzV272KazeiShiireDs.Tables(0).Copy)

        ' Returns newDs with a copy of T_ShzV272KazeiShiire appended; one call per newDs applies
        ' here as well.
        Return newDs

    End Function

#End Region

#End Region

End Class
