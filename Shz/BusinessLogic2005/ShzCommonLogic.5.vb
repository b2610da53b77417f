' Carries a taxpayer's consumption-tax return data from an earlier record set into a new one, one
' form table at a time. Each private Transfer function follows the same path: it merges oldDs into
' a typed dataset and takes the first row, or a fresh detached row when none exists. It then
' builds one new row keyed by the office ID from userContext and the internal ID from
' newUserContext.Komonsaki, copies or resets the listed fields, and appends a copy of the one-row
' table to newDs. The functions share no state and only grow the newDs they are given, so each may
' run at most once per newDs, because a second table with the same name is rejected by the
' DataTableCollection.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data.AccessClass
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCommonLogic

#Region "還付請求申告書作成ルーチン"
    ''' <summary>
    ''' Produces the single new ShzV272Fhyo1Ippan row. Only the identity columns, the listed Kbn
    ''' flags and the updater ID are set explicitly. Every other column keeps the default a new
    ''' typed row carries.
    ''' </summary>
    Private Function TransferShzV272Fhyo1Ippan(ByVal userContext As UserContextData, _
                                               ByVal newUserContext As UserContextData, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet
        '還付請求申告書一般
        Dim wOld_ShzV272Fhyo1IppanDs As New ShzV272Fhyo1IppanData
        ' Merge matches tables by name, so T_ShzV272Fhyo1Ippan receives only the rows of a
        ' same-named table in oldDs. If oldDs has no such table, the typed table stays empty and
        ' the Count check below takes the new-row branch.
        wOld_ShzV272Fhyo1IppanDs.Merge(oldDs)

        Dim wOldRow As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow
        ' Only the first stored row is considered. When the table is empty, a detached NewRow
        ' takes its place so wOldRow is never Nothing, and that row is never added to any table.
        If wOld_ShzV272Fhyo1IppanDs.T_ShzV272Fhyo1Ippan.Count = 0 Then
            wOldRow = wOld_ShzV272Fhyo1IppanDs.T_ShzV272Fhyo1Ippan.NewT_ShzV272Fhyo1IppanRow
        Else
            wOldRow = wOld_ShzV272Fhyo1IppanDs.T_ShzV272Fhyo1Ippan.Item(0)
        End If

        ' A separate typed dataset holds the new row, so its schema, constraints and column
        ' defaults come from the generated class and not from whatever shape oldDs had.
        Dim wNew_ShzV272Fhyo1IppanDs As New ShzV272Fhyo1IppanData
        Dim wNewRow As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow
        wNewRow = wNew_ShzV272Fhyo1IppanDs.T_ShzV272Fhyo1Ippan.NewT_ShzV272Fhyo1IppanRow

        With wNewRow
            ' JimushoID comes from the current userContext, while NaibuID comes from the target
            ' client in newUserContext.Komonsaki. The two contexts are not interchangeable here.
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' Each listed Kbn flag is set to False explicitly, whatever the previous record held.
            .NFhyo1Kingaku1AKbn = False
            .NFhyo1Kingaku1BKbn = False
            .NFhyo1Kingaku1CKbn = False
            .NFhyo1Kingaku1_1AKbn = False
            .NFhyo1Kingaku1_1BKbn = False
            .NFhyo1Kingaku1_1CKbn = False
            .NFhyo1Kingaku1_2CKbn = False
            .NFhyo1Kingaku2AKbn = False
            .NFhyo1Kingaku2BKbn = False
            .NFhyo1Kingaku2CKbn = False
            .NFhyo1Kingaku3AKbn = False
            .NFhyo1Kingaku3BKbn = False
            .NFhyo1Kingaku3CKbn = False
            .NFhyo1Kingaku4AKbn = False
            .NFhyo1Kingaku4BKbn = False
            .NFhyo1Kingaku4CKbn = False
            .NFhyo1Kingaku5AKbn = False
            .NFhyo1Kingaku5BKbn = False
            .NFhyo1Kingaku5CKbn = False
            .NFhyo1Kingaku11BKbn = False
            .NFhyo1Kingaku11CKbn = False
            .NFhyo1Kingaku12BKbn = False
            .NFhyo1Kingaku12CKbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        ' The row has to be added before the table is copied, otherwise the Copy below would carry
        ' an empty table into newDs.
        wNew_ShzV272Fhyo1IppanDs.T_ShzV272Fhyo1Ippan.AddT_ShzV272Fhyo1IppanRow(wNewRow)

        ' Copy is required because a DataTable can belong to only one DataSet, and Tables(0) is
        ' still owned by wNew_ShzV272Fhyo1IppanDs. Add throws if newDs already holds a table of
        ' the same name.
        newDs.Tables.Add(wNew_ShzV272Fhyo1IppanDs.Tables(0).Copy)

        ' newDs is changed in place, and the returned reference is the same object the caller
        ' passed in.
        Return newDs

    End Function

    ''' <summary>
    ''' Same flow as TransferShzV272Fhyo1Ippan, for the ShzV272Fhyo2Ippan table. Besides the
    ''' identity and updater columns, it resets seven flags, including NKazeiUriageRateKbn.
    ''' </summary>
    Private Function TransferShzV272Fhyo2Ippan(ByVal userContext As UserContextData, _
                                              ByVal newUserContext As UserContextData, _
                                              ByVal oldDs As DataSet, _
                                              ByVal newDs As DataSet) As DataSet
        '還付請求申告書一般
        Dim wOld_ShzV272Fhyo2IppanDs As New ShzV272Fhyo2IppanData
        wOld_ShzV272Fhyo2IppanDs.Merge(oldDs)

        Dim wOldRow As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow
        If wOld_ShzV272Fhyo2IppanDs.T_ShzV272Fhyo2Ippan.Count = 0 Then
            wOldRow = wOld_ShzV272Fhyo2IppanDs.T_ShzV272Fhyo2Ippan.NewT_ShzV272Fhyo2IppanRow
        Else
            wOldRow = wOld_ShzV272Fhyo2IppanDs.T_ShzV272Fhyo2Ippan.Item(0)
        End If

        Dim wNew_ShzV272Fhyo2IppanDs As New ShzV272Fhyo2IppanData
        Dim wNewRow As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow
        wNewRow = wNew_ShzV272Fhyo2IppanDs.T_ShzV272Fhyo2Ippan.NewT_ShzV272Fhyo2IppanRow

        With wNewRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            .NFhyo2Kingaku1Kbn = False
            .NKazeiUriageRateKbn = False
            .NFhyo2Kingaku8Kbn = False
            .NFhyo2Kingaku9Kbn = False
            .NFhyo2Kingaku11Kbn = False
            .NFhyo2Kingaku22Kbn = False
            .NFhyo2Kingaku23Kbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        wNew_ShzV272Fhyo2IppanDs.T_ShzV272Fhyo2Ippan.AddT_ShzV272Fhyo2IppanRow(wNewRow)

        ' As in every transfer here, a detached copy is appended so the typed dataset keeps
        ' ownership of its original table.
        newDs.Tables.Add(wNew_ShzV272Fhyo2IppanDs.Tables(0).Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Same flow for the ShzV272Fhyo2_2Ippan table, whose flags are split by A, B and C suffixes.
    ''' Seventeen flags are reset, one of them the unsuffixed NKazeiUriageRateKbn that also appears
    ''' in the Fhyo2 table.
    ''' </summary>
    Private Function TransferShzV272Fhyo2_2Ippan(ByVal userContext As UserContextData, _
                                              ByVal newUserContext As UserContextData, _
                                              ByVal oldDs As DataSet, _
                                              ByVal newDs As DataSet) As DataSet
        '還付請求申告書一般その２
        Dim wOld_ShzV272Fhyo2_2IppanDs As New ShzV272Fhyo2_2IppanData
        wOld_ShzV272Fhyo2_2IppanDs.Merge(oldDs)

        Dim wOldRow As ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow
        If wOld_ShzV272Fhyo2_2IppanDs.T_ShzV272Fhyo2_2Ippan.Count = 0 Then
            wOldRow = wOld_ShzV272Fhyo2_2IppanDs.T_ShzV272Fhyo2_2Ippan.NewT_ShzV272Fhyo2_2IppanRow
        Else
            wOldRow = wOld_ShzV272Fhyo2_2IppanDs.T_ShzV272Fhyo2_2Ippan.Item(0)
        End If

        Dim wNew_ShzV272Fhyo2_2IppanDs As New ShzV272Fhyo2_2IppanData
        Dim wNewRow As ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow
        wNewRow = wNew_ShzV272Fhyo2_2IppanDs.T_ShzV272Fhyo2_2Ippan.NewT_ShzV272Fhyo2_2IppanRow

        With wNewRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            .NFhyo2_2Kingaku1AKbn = False
            .NFhyo2_2Kingaku1BKbn = False
            .NFhyo2_2Kingaku1CKbn = False
            .NKazeiUriageRateKbn = False
            .NFhyo2_2Kingaku8AKbn = False
            .NFhyo2_2Kingaku8BKbn = False
            .NFhyo2_2Kingaku8CKbn = False
            .NFhyo2_2Kingaku9AKbn = False
            .NFhyo2_2Kingaku9BKbn = False
            .NFhyo2_2Kingaku9CKbn = False
            .NFhyo2_2Kingaku11CKbn = False
            .NFhyo2_2Kingaku22AKbn = False
            .NFhyo2_2Kingaku22BKbn = False
            .NFhyo2_2Kingaku22CKbn = False
            .NFhyo2_2Kingaku23AKbn = False
            .NFhyo2_2Kingaku23BKbn = False
            .NFhyo2_2Kingaku23CKbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        wNew_ShzV272Fhyo2_2IppanDs.T_ShzV272Fhyo2_2Ippan.AddT_ShzV272Fhyo2_2IppanRow(wNewRow)

        ' The copied table keeps the ShzV272Fhyo2_2Ippan table name, so newDs ends up holding it
        ' next to the Fhyo2 table without a name clash.
        newDs.Tables.Add(wNew_ShzV272Fhyo2_2IppanDs.Tables(0).Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Unlike the form transfers above, this one carries most of the return forward. Header,
    ''' address and name fields with their flags, the Yuko/Muko pairs, the blank flags, account data
    ''' and the NRangai fields are copied from wOldRow. The amount flags are reset, and the taxable
    ''' period is taken from the client master of the target context.
    ''' </summary>
    Private Function TransferShzV272ShinkokushoIppan(ByVal userContext As UserContextData, _
                                                     ByVal newUserContext As UserContextData, _
                                                     ByVal oldDs As DataSet, _
                                                     ByVal newDs As DataSet) As DataSet
        '申告書一般
        Dim wOld_ShzV272ShinkokushoIppanDs As New ShzV272ShinkokushoIppanData
        wOld_ShzV272ShinkokushoIppanDs.Merge(oldDs)

        Dim wOldRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
        ' When oldDs has no stored return, every field copied below takes the value a freshly
        ' created typed row holds, and no stored data is carried over.
        If wOld_ShzV272ShinkokushoIppanDs.T_ShzV272ShinkokushoIppan.Count = 0 Then
            wOldRow = wOld_ShzV272ShinkokushoIppanDs.T_ShzV272ShinkokushoIppan.NewT_ShzV272ShinkokushoIppanRow
        Else
            wOldRow = wOld_ShzV272ShinkokushoIppanDs.T_ShzV272ShinkokushoIppan.Item(0)
        End If

        Dim wNew_ShzV272ShinkokushoIppanDs As New ShzV272ShinkokushoIppanData
        Dim wNewRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
        wNewRow = wNew_ShzV272ShinkokushoIppanDs.T_ShzV272ShinkokushoIppan.NewT_ShzV272ShinkokushoIppanRow

        With wNewRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            'ヘッダー部
            .NShinkokushoSofuKbn = wOldRow.NShinkokushoSofuKbn
            .NShokan = wOldRow.NShokan
            .NYohi = wOldRow.NYohi
            .NZeimuShochoName = wOldRow.NZeimuShochoName
            .NZeimuShochoNameKbn = wOldRow.NZeimuShochoNameKbn
            .NNozeichiAddressInyoMotoKbn = wOldRow.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = wOldRow.NNozeichiAddress1
            .NNozeichiAddress2 = wOldRow.NNozeichiAddress2
            .NNozeichiAddressKbn = wOldRow.NNozeichiAddressKbn
            .NNozeichiTel = wOldRow.NNozeichiTel
            .NNozeichiTelKbn = wOldRow.NNozeichiTelKbn
            .NYagoFurigana = wOldRow.NYagoFurigana
            .NYagoFuriganaKbn = wOldRow.NYagoFuriganaKbn
            .NYago = wOldRow.NYago
            .NYagoKbn = wOldRow.NYagoKbn
            .NDaihyoshaFurigana = wOldRow.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = wOldRow.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = wOldRow.NDaihyoshaName
            .NDaihyoshaNameKbn = wOldRow.NDaihyoshaNameKbn
            '関与先マスタの事業期間を格納する
            .FromKazeiKikan = newUserContext.Komonsaki.FromJigyoNendo
            .ToKazeiKikan = newUserContext.Komonsaki.ToJigyoNendo

            ''一般部
            .NShinkokushoKbn = "1"
            .NIppanKingaku1Kbn = False
            .NIppanKingaku2Kbn = False
            .NIppanKingaku3Kbn = False
            .NIppanKingaku4Kbn = False
            .NIppanKingaku5Kbn = False
            .NIppanKingaku6Kbn = False
            .NIppanKingaku15Kbn = False
            .NIppanKingaku16Kbn = False
            .NIppanKingaku17Kbn = False
            .NIppanKingaku18Kbn = False
            ' The Yuko/Muko field pairs and NKoujoZeigakuCalc are copied unchanged, unlike the
            ' amount flags set to False around them.
            .NKappuKijunYuko = wOldRow.NKappuKijunYuko
            .NKappuKijunMuko = wOldRow.NKappuKijunMuko
            .NNobebaraiKijunYuko = wOldRow.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = wOldRow.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = wOldRow.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = wOldRow.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = wOldRow.NGenkinShugiYuko
            .NGenkinShugiMuko = wOldRow.NGenkinShugiMuko
            .NTokureiYuko = wOldRow.NTokureiYuko
            .NTokureiMuko = wOldRow.NTokureiMuko
            .NKoujoZeigakuCalc = wOldRow.NKoujoZeigakuCalc
            .NKazeiHyojun3PKingakuKbn = False
            .NKazeiHyojun4PKingakuKbn = False
            .NKazeiHyojun6_3PKingakuKbn = False
            ' NKazeiHyojunBlankKbn and, further down, NChihoShohizeiBlankKbn keep their old
            ' values, while the per-rate flags beside them are reset to False.
            .NKazeiHyojunBlankKbn = wOldRow.NKazeiHyojunBlankKbn
            .NShohizei3PKingakuKbn = False
            .NShohizei4PKingakuKbn = False
            .NShohizei6_3PKingakuKbn = False
            .NChihoShohizei4PKingakuKbn = False
            .NChihoShohizei6_3PKingakuKbn = False
            .NChihoShohizeiBlankKbn = wOldRow.NChihoShohizeiBlankKbn

            ' Account fields are copied, but the flags are handled differently. NShitenNameKbn and
            ' NKozaBangoKbn are forced to False, while NBankKbn and NShitenKbn keep the old
            ' values.
            .NBankName = wOldRow.NBankName
            .NBankKbn = wOldRow.NBankKbn
            .NShitenName = wOldRow.NShitenName
            .NShitenNameKbn = False
            .NShitenKbn = wOldRow.NShitenKbn
            .NYokinName = wOldRow.NYokinName
            .NKozaBango = wOldRow.NKozaBango
            .NKozaBangoKbn = False
            .NYubinkyokuName = wOldRow.NYubinkyokuName
            .NYokinNo1 = wOldRow.NYokinNo1
            .NYokinNo2 = wOldRow.NYokinNo2
            ' The NRangai upper and lower fields are copied as-is, with no flag attached.
            .NRangaiUpper1 = wOldRow.NRangaiUpper1
            .NRangaiUpper2 = wOldRow.NRangaiUpper2
            .NRangaiLower1 = wOldRow.NRangaiLower1
            .NRangaiLower2 = wOldRow.NRangaiLower2
            ' The updater is the user of the current userContext, not of newUserContext, matching
            ' the other tables in this region.
            .LastUpdateUserID = userContext.User.UserID
        End With

        wNew_ShzV272ShinkokushoIppanDs.T_ShzV272ShinkokushoIppan.AddT_ShzV272ShinkokushoIppanRow(wNewRow)

        newDs.Tables.Add(wNew_ShzV272ShinkokushoIppanDs.Tables(0).Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Same flow for the ShzV272TokuKazeiShiire table. Only four flags are reset, NKingaku2Kbn,
    ''' NKingaku3Kbn, NKingaku5Kbn and NKingaku6Kbn, and every other column keeps the new row's
    ''' defaults.
    ''' </summary>
    Private Function TransferShzV272TokuKazeiShiire(ByVal userContext As UserContextData, _
                                                    ByVal newUserContext As UserContextData, _
                                                    ByVal oldDs As DataSet, _
                                                    ByVal newDs As DataSet) As DataSet
        '簡易課税用仕入
        Dim wOld_ShzV272TokuKazeiShiireDs As New ShzV272TokuKazeiShiireData
        wOld_ShzV272TokuKazeiShiireDs.Merge(oldDs)

        Dim wOldRow As ShzV272TokuKazeiShiireData.T_ShzV272TokuKazeiShiireRow
        If wOld_ShzV272TokuKazeiShiireDs.T_ShzV272TokuKazeiShiire.Count = 0 Then
            wOldRow = wOld_ShzV272TokuKazeiShiireDs.T_ShzV272TokuKazeiShiire.NewT_ShzV272TokuKazeiShiireRow
        Else
            wOldRow = wOld_ShzV272TokuKazeiShiireDs.T_ShzV272TokuKazeiShiire.Item(0)
        End If

        Dim wNew_ShzV272TokuKazeiShiireDs As New ShzV272TokuKazeiShiireData
        Dim wNewRow As ShzV272TokuKazeiShiireData.T_ShzV272TokuKazeiShiireRow
        wNewRow = wNew_ShzV272TokuKazeiShiireDs.T_ShzV272TokuKazeiShiire.NewT_ShzV272TokuKazeiShiireRow

        With wNewRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            .NKingaku2Kbn = False
            .NKingaku3Kbn = False
            .NKingaku5Kbn = False
            .NKingaku6Kbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        wNew_ShzV272TokuKazeiShiireDs.T_ShzV272TokuKazeiShiire.AddT_ShzV272TokuKazeiShiireRow(wNewRow)

        newDs.Tables.Add(wNew_ShzV272TokuKazeiShiireDs.Tables(0).Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Carries the payment slip forward. Slip number, tax-office fields, contact, address and name
    ''' fields, with their flags, come from the old row. The era, amount and due-date fields are
    ''' cleared to DBNull, and two code fields receive fixed values.
    ''' </summary>
    Private Function TransferShzNofusho(ByVal userContext As UserContextData, _
                                        ByVal newUserContext As UserContextData, _
                                        ByVal oldDs As DataSet, _
                                        ByVal newDs As DataSet) As DataSet
        '納付書
        Dim wOld_ShzNofushoDs As New ShzNofushoData
        wOld_ShzNofushoDs.Merge(oldDs)

        Dim wOldRow As ShzNofushoData.T_ShzNofushoRow
        ' Only in this empty case are the two fixed values written into the detached row. A stored
        ' slip row is used exactly as it was saved.
        If wOld_ShzNofushoDs.T_ShzNofusho.Count = 0 Then
            wOldRow = wOld_ShzNofushoDs.T_ShzNofusho.NewT_ShzNofushoRow

            'デフォルト値設定（旧デフォルトが閉じたことによる）
            wOldRow.NofushoNumber = "32619"
            wOldRow.NofushoZeimokuNumber = "240"
        Else
            wOldRow = wOld_ShzNofushoDs.T_ShzNofusho.Item(0)
        End If

        Dim wNew_Ds As New ShzNofushoData
        Dim wNewRow As ShzNofushoData.T_ShzNofushoRow
        wNewRow = wNew_Ds.T_ShzNofusho.NewT_ShzNofushoRow

        With wNewRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            ' The era is cleared while the NNofushoNendo value is copied, yet both of their Kbn
            ' flags end up False.
            .NNofushoNumber = wOldRow.NNofushoNumber
            .NNofushoNendoEra = DBNull.Value
            .NNofushoNendoEraKbn = False
            .NNofushoNendo = wOldRow.NNofushoNendo
            .NNofushoNendoKbn = False
            .NNofushoZeimokuNumber = wOldRow.NNofushoZeimokuNumber
            .NNofushoZeimushoName = wOldRow.NNofushoZeimushoName
            .NNofushoZeimushoNameKbn = wOldRow.NNofushoZeimushoNameKbn
            .NNofushoZeimushoNumber = wOldRow.NNofushoZeimushoNumber
            .NNofushoZeimushoNumberKbn = wOldRow.NNofushoZeimushoNumberKbn
            .NNofushoSeiriNumber = wOldRow.NNofushoSeiriNumber
            .NNofushoSeiriNumberKbn = wOldRow.NNofushoSeiriNumberKbn
            .NNofushoZeimokuName = wOldRow.NNofushoZeimokuName
            ' Every amount and total field from here to NNofushoToNoki is set to DBNull.Value, so
            ' the new slip carries no figures or due dates. Only NNofushoHonzeiKingaku has a flag,
            ' and it is reset.
            .NNofushoHonzeiKingaku = DBNull.Value
            .NNofushoHonzeiKingakuKbn = False
            .NNofushoJukazeiKingaku = DBNull.Value
            ' NNofushoKasanzeiGaitoKbn and NNofushoShinkokuKbn get the fixed codes "0" and "3"
            ' instead of the old values.
            .NNofushoKasanzeiGaitoKbn = "0"
            .NNofushoKasanzeiZeigaku = DBNull.Value
            .NNofushoRishigaku = DBNull.Value
            .NNofushoEntaigaku = DBNull.Value
            .NNofushoGokeigaku = DBNull.Value
            .NNofushoFromNoki = DBNull.Value
            .NNofushoToNoki = DBNull.Value
            .NNofushoShinkokuKbn = "3"
            .NNofushoTel = wOldRow.NNofushoTel
            .NNofushoTelKbn = wOldRow.NNofushoTelKbn
            .NNofushoAddress = wOldRow.NNofushoAddress
            .NNofushoAddressKbn = wOldRow.NNofushoAddressKbn
            .NNofushoName = wOldRow.NNofushoName
            .NNofushoNameKbn = wOldRow.NNofushoNameKbn
            .NNofushoFurigana = wOldRow.NNofushoFurigana
            .NNofushoFuriganaKbn = wOldRow.NNofushoFuriganaKbn
            ' This table names its updater column NLastUpdateUserID, unlike the LastUpdateUserID
            ' of the other tables here.
            .NLastUpdateUserID = userContext.User.UserID
        End With

        wNew_Ds.T_ShzNofusho.AddT_ShzNofushoRow(wNewRow)

        ' The table is reached through its typed property, not Tables(0). The copy, not the owned
        ' original, is what goes into newDs.
        newDs.Tables.Add(wNew_Ds.T_ShzNofusho.Copy)

        Return newDs

    End Function

    ''' <summary>
    ''' Same flow for the Shz10PerFhyo1_1Ippan table, whose flags use D and E suffixes. Fifteen
    ''' flags are reset, and no old value is copied into the new row.
    ''' </summary>
    Private Function TransferShz10PerFhyo1_1Ippan(ByVal userContext As UserContextData, _
                                         ByVal newUserContext As UserContextData, _
                                         ByVal oldDs As DataSet, _
                                         ByVal newDs As DataSet) As DataSet
        '軽減税率10%還付請求申告書１－１一般表
        Dim wOld_Shz10PerFhyo1_1IppanDs As New Shz10PerFhyo1_1IppanData
        wOld_Shz10PerFhyo1_1IppanDs.Merge(oldDs)

        Dim wOldRow As Shz10PerFhyo1_1IppanData.T_Shz10PerFhyo1_1IppanRow
        If wOld_Shz10PerFhyo1_1IppanDs.T_Shz10PerFhyo1_1Ippan.Count = 0 Then
            wOldRow = wOld_Shz10PerFhyo1_1IppanDs.T_Shz10PerFhyo1_1Ippan.NewT_Shz10PerFhyo1_1IppanRow
        Else
            wOldRow = wOld_Shz10PerFhyo1_1IppanDs.T_Shz10PerFhyo1_1Ippan.Item(0)
        End If

        Dim wNew_Shz10PerFhyo1_1IppanDs As New Shz10PerFhyo1_1IppanData
        Dim wNewRow As Shz10PerFhyo1_1IppanData.T_Shz10PerFhyo1_1IppanRow
        wNewRow = wNew_Shz10PerFhyo1_1IppanDs.T_Shz10PerFhyo1_1Ippan.NewT_Shz10PerFhyo1_1IppanRow

        With wNewRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID
            .NFhyo1_1Kingaku1DKbn = False
            .NFhyo1_1Kingaku1EKbn = False
            .NFhyo1_1Kingaku1_1DKbn = False
            .NFhyo1_1Kingaku1_1EKbn = False
            .NFhyo1_1Kingaku1_2EKbn = False
            .NFhyo1_1Kingaku2DKbn = False
            .NFhyo1_1Kingaku2EKbn = False
            .NFhyo1_1Kingaku3DKbn = False
            .NFhyo1_1Kingaku3EKbn = False
            .NFhyo1_1Kingaku4DKbn = False
            .NFhyo1_1Kingaku4EKbn = False
            .NFhyo1_1Kingaku5DKbn = False
            .NFhyo1_1Kingaku5EKbn = False
            .NFhyo1_1Kingaku11EKbn = False
            .NFhyo1_1Kingaku12EKbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        wNew_Shz10PerFhyo1_1IppanDs.T_Shz10PerFhyo1_1Ippan.AddT_Shz10PerFhyo1_1IppanRow(wNewRow)

        ' As elsewhere, Add throws if newDs already contains a Shz10PerFhyo1_1Ippan table, so this
        ' transfer runs once per target DataSet.
        newDs.Tables.Add(wNew_Shz10PerFhyo1_1IppanDs.Tables(0).Copy)

        Return newDs

    End Function

#End Region

End Class
