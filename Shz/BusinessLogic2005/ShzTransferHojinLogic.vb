' Carries a corporate client's consumption-tax data forward to a new internal ID, within a
' connection and transaction owned by the caller. ExecTransfer points the user context at the
' client, builds a second context for the target ID, and loads every source table in one DataSet
' through the DAC. Each private Shz builder then merges that DataSet into its typed dataset,
' writes fresh rows keyed to the office and new ID, and appends a copy of its table to m_NewDs.
' The common logic adds its part and returns the final DataSet, which DeleteInsertData writes.
' m_NewNaibuID must be set before the new context is built, and that context must exist before the
' return-form builders run.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data.SqlClient

''' <summary>
''' Business logic for the corporate year-rollover transfer; every database call it makes goes
''' through the SqlConnection and SqlTransaction handed in by the caller.
''' </summary>
Public Class ShzTransferHojinLogic
    Inherits BusinessLogicBase

#Region "Private変数"

    ''' <summary>
    ''' Target internal ID. ExecTransfer sets it before anything else reads it; every builder writes
    ''' it into NaibuID, and GetNewUserContextData uses it as the lookup key.
    ''' </summary>
    Private m_NewNaibuID As Integer
    ''' <summary>
    ''' Collects the tables to be written, one per builder plus the client master copy.
    ''' DataTableCollection.Add rejects a second table of the same name, so each builder must
    ''' contribute a distinct table name.
    ''' </summary>
    Private m_NewDs As New DataSet

#End Region

#Region "処理年度更新処理"
    ''' <summary>
    ''' Runs the whole transfer for one client and returns Code 0 on success. On any exception the
    ''' Catch block fills Code 1 and a message but then rethrows, so a failing caller gets the
    ''' exception and never receives that result object.
    ''' </summary>
    Public Function ExecTransfer(ByVal userContext As UserContextData, _
                                 ByVal con As SqlConnection, _
                                 ByVal trans As SqlTransaction, _
                                 ByVal komon As KomonsakiSelectData, _
                                 ByVal newNaibuID As Integer, _
                                 ByVal settingInfoDs As DataSet) As TransferResultData

        ' The result stays unset unless the run reaches its last step or the Catch block.
        Dim result As New TransferResultData
        ' Kept so the caller's client selection can be put back on both the success and the
        ' failure path.
        Dim OldKomon As KomonsakiSelectData = userContext.Komonsaki

        Try

            ' The lookups, the DAC select and the common logic below read the client from
            ' userContext, so it is switched to komon here. It is put back after
            ' DeleteInsertData succeeds, or in the Catch block if an exception propagates.
            userContext.Komonsaki = komon

            ' Must come before GetNewUserContextData, which seeds its lookup with this field, and
            ' before the builders, which stamp it into every row.
            Me.m_NewNaibuID = newNaibuID

            ' The returned context describes the target ID. Its FromJigyoNendo and ToJigyoNendo
            ' become the tax period of the return-form rows, and the common logic also receives
            ' it.
            Dim newUserContext As UserContextData = GetNewUserContextData(userContext, con, trans)

            ' SelectData runs with userContext already switched to komon. Its TransferHojinData
            ' holds every source table, and each builder later pulls its own table out of this one
            ' DataSet by name.
            Dim dac As New ShzTransferHojinLogicDac
            Dim SelectDs As DataSet = dac.SelectData(userContext, con, trans).TransferHojinData

            'M_CmmKomonsakiInfoを先に移入
            m_NewDs.Tables.Add(SelectDs.Tables("M_CmmKomonsakiInfo").Copy)

            '申告書基本情報
            Dim KojinHojinCommonLogic As New ShzCommonLogic
            ' Receives the new ID and the full source DataSet before any builder runs, on the same
            ' connection and transaction.
            KojinHojinCommonLogic.SetEigyoSeisekiShohizei(userContext, m_NewNaibuID, SelectDs, con, trans)
            '事業所得金額
            ShzJigyoKazei(userContext, SelectDs)
            '農業所得金額
            ShzNogyoKazei(userContext, SelectDs)
            '不動産所得金額
            ShzFudosanKazei(userContext, SelectDs)
            '課税売上高
            ShzKazeiUriage(userContext, SelectDs)
            '課税仕入高
            ShzKazeiShiire(userContext, SelectDs)
            '仕入控除税額
            ShzShiireKojo(userContext, SelectDs)
            '資産の譲渡等の対価の額の計算表（経過措置対象資産の譲渡等を含む課税期間用）
            ShzShisanJokyo(userContext, SelectDs)

            '法人用
            '仕入控除税額（２割特例）
            ShzShiireKojoHojin(userContext, SelectDs)
            'メイン課税仕入れ等の割合等
            ShzMainKazeiShiire(userContext, SelectDs)


            'フォーム２一般
            ShzFhyo2Ippan(userContext, SelectDs)
            'フォーム５簡易
            ShzFhyo5Kani(userContext, SelectDs)
            '一般
            ShzShinkokushoIppan(userContext, SelectDs, newUserContext)
            '簡易
            ShzShinkokushoKani(userContext, SelectDs, newUserContext)
            'チェック区分（ShzKentoInfoData)
            ShzKentoInfo(userContext, SelectDs)

            ' The returned DataSet replaces m_NewDs, so whatever the common logic adds or changes
            ' is exactly what the next line writes.
            m_NewDs = KojinHojinCommonLogic.TransferHojinKojinCommon(userContext, newUserContext, SelectDs, m_NewDs, False)

            ' Deletes and inserts the data for m_NewNaibuID through the caller's transaction.
            ' Commit or rollback is the caller's choice, since this method never ends the
            ' transaction.
            dac.DeleteInsertData(userContext, m_NewNaibuID, m_NewDs, con, trans)
            ' Restored only after the write succeeds, so all the earlier steps see komon.
            userContext.Komonsaki = OldKomon
            result.Code = 0

        Catch ex As Exception
            userContext.Komonsaki = OldKomon
            result.Code = 1
            ' Joins a fixed failure notice and the exception text with CRLF. The caller only sees
            ' this text if it holds the result from elsewhere, since the exception is rethrown.
            result.Message = "処理年度更新処理は失敗しました" + vbCrLf + ex.Message
            Throw ex
        End Try
        Return result
    End Function

#Region "更新処理"
    ''' <summary>
    ''' Single-row builder. It always produces exactly one destination row, copying the six name
    ''' columns 25 to 30 from the first source row, or from a blank row when the client has none.
    ''' </summary>
    Private Function ShzJigyoKazei(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzJigyoKazeiData
            ' Merge matches tables by name, so only the T_ShzJigyoKazei rows of the loaded DataSet
            ' feed the typed table that is read below.
            sourceDs.Merge(ds)

            Dim sourceDr As ShzJigyoKazeiData.T_ShzJigyoKazeiRow
            ' An empty source table still gives one destination row. The detached NewRow supplies
            ' the schema's default values, so the name columns copied below carry those defaults.
            If sourceDs.T_ShzJigyoKazei.Count = 0 Then
                sourceDr = sourceDs.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow
            Else
                ' Any rows after the first are ignored.
                sourceDr = sourceDs.T_ShzJigyoKazei(0)
            End If

            Dim destDs As New ShzJigyoKazeiData
            Dim destDr As ShzJigyoKazeiData.T_ShzJigyoKazeiRow
            ' Columns not assigned below keep the defaults the typed schema gives a new row.
            destDr = destDs.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow

            With destDr
                .Item("JimushoID") = userContext.JimushoID
                .Item("NaibuID") = m_NewNaibuID
                .Item("JigyoKazeiName25") = sourceDr.Item("JigyoKazeiName25")
                .Item("JigyoKazeiName26") = sourceDr.Item("JigyoKazeiName26")
                .Item("JigyoKazeiName27") = sourceDr.Item("JigyoKazeiName27")
                .Item("JigyoKazeiName28") = sourceDr.Item("JigyoKazeiName28")
                .Item("JigyoKazeiName29") = sourceDr.Item("JigyoKazeiName29")
                .Item("JigyoKazeiName30") = sourceDr.Item("JigyoKazeiName30")
                .Item("LastUpdateUserID") = userContext.User.UserID
            End With

            ' The row has to belong to destDs's table before that table is copied, or the copy
            ' would come out empty.
            destDs.T_ShzJigyoKazei.AddT_ShzJigyoKazeiRow(destDr)

            ' Copy is needed because a DataTable can belong to only one DataSet; adding destDs's
            ' own table to m_NewDs would throw.
            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            ' Rethrown unchanged to ExecTransfer, which restores the context and fills the result.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same single-row pattern as ShzJigyoKazei. One row is always produced, carrying the name
    ''' columns 27 to 29 from the first source row or from defaults.
    ''' </summary>
    Private Function ShzNogyoKazei(ByVal userContext As UserContextData, _
                                           ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzNogyoKazeiData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzNogyoKazeiData.T_ShzNogyoKazeiRow
            If sourceDs.T_ShzNogyoKazei.Count = 0 Then
                sourceDr = sourceDs.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow
            Else
                sourceDr = sourceDs.T_ShzNogyoKazei(0)
            End If

            Dim destDs As New ShzNogyoKazeiData
            Dim destDr As ShzNogyoKazeiData.T_ShzNogyoKazeiRow
            destDr = destDs.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow

            With destDr
                .Item("JimushoID") = userContext.JimushoID
                .Item("NaibuID") = m_NewNaibuID
                .Item("NogyoKazeiName27") = sourceDr.Item("NogyoKazeiName27")
                .Item("NogyoKazeiName28") = sourceDr.Item("NogyoKazeiName28")
                .Item("NogyoKazeiName29") = sourceDr.Item("NogyoKazeiName29")
                .Item("LastUpdateUserID") = userContext.User.UserID
            End With

            destDs.T_ShzNogyoKazei.AddT_ShzNogyoKazeiRow(destDr)

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same single-row pattern, carrying only FudosanKazeiName3 and FudosanKazeiName12 forward.
    ''' </summary>
    Private Function ShzFudosanKazei(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzFudosanKazeiData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzFudosanKazeiData.T_ShzFudosanKazeiRow
            If sourceDs.T_ShzFudosanKazei.Count = 0 Then
                sourceDr = sourceDs.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow
            Else
                sourceDr = sourceDs.T_ShzFudosanKazei(0)
            End If

            Dim destDs As New ShzFudosanKazeiData
            Dim destDr As ShzFudosanKazeiData.T_ShzFudosanKazeiRow
            destDr = destDs.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow

            With destDr
                .Item("JimushoID") = userContext.JimushoID
                .Item("NaibuID") = m_NewNaibuID
                .Item("FudosanKazeiName3") = sourceDr.Item("FudosanKazeiName3")
                .Item("FudosanKazeiName12") = sourceDr.Item("FudosanKazeiName12")
                .Item("LastUpdateUserID") = userContext.User.UserID
            End With

            destDs.T_ShzFudosanKazei.AddT_ShzFudosanKazeiRow(destDr)

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Single-row builder that keeps only the income name, KazeiUriageShotokuName. Its six Kbn
    ''' flags are reset to False, and any other column takes the schema default.
    ''' </summary>
    Private Function ShzKazeiUriage(ByVal userContext As UserContextData, _
                                    ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzKazeiUriageData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzKazeiUriageData.T_ShzKazeiUriageRow
            If sourceDs.T_ShzKazeiUriage.Count = 0 Then
                sourceDr = sourceDs.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
            Else
                sourceDr = sourceDs.T_ShzKazeiUriage(0)
            End If

            Dim destDs As New ShzKazeiUriageData
            Dim destDr As ShzKazeiUriageData.T_ShzKazeiUriageRow
            destDr = destDs.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow

            With destDr
                .Item("JimushoID") = userContext.JimushoID
                .Item("NaibuID") = m_NewNaibuID
                ' The flags are set to False explicitly rather than copied, so no flag from the
                ' old year survives into the new one.
                .Item("KazeiUriageKingaku1Kbn") = False
                .Item("KazeiUriageKingaku2Kbn") = False
                .Item("KazeiUriageKingaku4Kbn") = False
                .Item("KazeiUriageKingaku5Kbn") = False
                .Item("KazeiUriageKingaku7Kbn") = False
                .Item("KazeiUriageKingaku8Kbn") = False
                .Item("KazeiUriageShotokuName") = sourceDr.Item("KazeiUriageShotokuName")
                .Item("LastUpdateUserID") = userContext.User.UserID
            End With

            destDs.T_ShzKazeiUriage.AddT_ShzKazeiUriageRow(destDr)

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder. Each source row yields one destination row keeping only
    ''' KazeiShiireShotokuName, with six flags reset. With no source rows, an empty table is still
    ''' added to m_NewDs.
    ''' </summary>
    Private Function ShzKazeiShiire(ByVal userContext As UserContextData, _
                                    ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzKazeiShiireData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzKazeiShiireData.T_ShzKazeiShiireRow

            Dim destDs As New ShzKazeiShiireData
            Dim destDr As ShzKazeiShiireData.T_ShzKazeiShiireRow

            ' When Count is 0 the upper bound is -1, so the loop body never runs.
            For i As Integer = 0 To sourceDs.T_ShzKazeiShiire.Count - 1
                sourceDr = sourceDs.T_ShzKazeiShiire(i)

                destDr = destDs.T_ShzKazeiShiire.NewT_ShzKazeiShiireRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("KazeiShiireKingaku1Kbn") = False
                    .Item("KazeiShiireKingaku2Kbn") = False
                    .Item("KazeiShiireKingaku4Kbn") = False
                    .Item("KazeiShiireKingaku5Kbn") = False
                    .Item("KazeiShiireKingaku7Kbn") = False
                    .Item("KazeiShiireKingaku8Kbn") = False
                    .Item("KazeiShiireShotokuName") = sourceDr.Item("KazeiShiireShotokuName")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzKazeiShiire.AddT_ShzKazeiShiireRow(destDr)

            Next

            ' Tables(0) is taken as this typed dataset's T_ShzKazeiShiire table, which holds
            ' exactly the rows added in the loop.
            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder keeping only ShiireKojoShotokuName. Nine flags, namely the six column
    ''' flags plus KoteiShisanKbn, ShiireKinKbn and OtherKbn, are reset to False.
    ''' </summary>
    Private Function ShzShiireKojo(ByVal userContext As UserContextData, _
                                    ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzShiireKojoData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzShiireKojoData.T_ShzShiireKojoRow

            Dim destDs As New ShzShiireKojoData
            Dim destDr As ShzShiireKojoData.T_ShzShiireKojoRow

            For i As Integer = 0 To sourceDs.T_ShzShiireKojo.Count - 1
                sourceDr = sourceDs.T_ShzShiireKojo(i)

                destDr = destDs.T_ShzShiireKojo.NewT_ShzShiireKojoRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("ShiireKojo1IranKbn") = False
                    .Item("ShiireKojo1RoranKbn") = False
                    .Item("ShiireKojo2IranKbn") = False
                    .Item("ShiireKojo2RoranKbn") = False
                    .Item("ShiireKojo5IranKbn") = False
                    .Item("ShiireKojo5RoranKbn") = False
                    .Item("ShiireKojoShotokuName") = sourceDr.Item("ShiireKojoShotokuName")
                    .Item("KoteiShisanKbn") = False
                    .Item("ShiireKinKbn") = False
                    .Item("OtherKbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzShiireKojo.AddT_ShzShiireKojoRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder that carries only Renban. For example, source rows with Renban 1, 2 and
    ''' 3 become three rows under the new ID with Renban 1, 2 and 3 and every other column at its
    ''' default.
    ''' </summary>
    Private Function ShzShisanJokyo(ByVal userContext As UserContextData, _
                                    ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzShisanJokyoData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzShisanJokyoData.T_ShzShisanJokyoRow

            Dim destDs As New ShzShisanJokyoData
            Dim destDr As ShzShisanJokyoData.T_ShzShisanJokyoRow

            For i As Integer = 0 To sourceDs.T_ShzShisanJokyo.Count - 1
                sourceDr = sourceDs.T_ShzShisanJokyo(i)

                destDr = destDs.T_ShzShisanJokyo.NewT_ShzShisanJokyoRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("Renban") = sourceDr.Item("Renban")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzShisanJokyo.AddT_ShzShisanJokyoRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder that copies no source column. Only the number of rows carries over: two
    ''' source rows give two identical rows with SetsubiKbn, YushutsuKbn and OtherKbn set to False.
    ''' </summary>
    Private Function ShzShiireKojoHojin(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzShiireKojoHojinData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow

            Dim destDs As New ShzShiireKojoHojinData
            Dim destDr As ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow

            ' sourceDr is assigned on each pass but none of its values are read; only the
            ' iteration count matters.
            For i As Integer = 0 To sourceDs.T_ShzShiireKojoHojin.Count - 1
                sourceDr = sourceDs.T_ShzShiireKojoHojin(i)

                destDr = destDs.T_ShzShiireKojoHojin.NewT_ShzShiireKojoHojinRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("SetsubiKbn") = False
                    .Item("YushutsuKbn") = False
                    .Item("OtherKbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzShiireKojoHojin.AddT_ShzShiireKojoHojinRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder that carries Renban forward like ShzShisanJokyo, so the numbering of the
    ''' source rows is kept under the new ID.
    ''' </summary>
    Private Function ShzMainKazeiShiire(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzMainKazeiShiireData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzMainKazeiShiireData.T_ShzMainKazeiShiireRow

            Dim destDs As New ShzMainKazeiShiireData
            Dim destDr As ShzMainKazeiShiireData.T_ShzMainKazeiShiireRow

            For i As Integer = 0 To sourceDs.T_ShzMainKazeiShiire.Count - 1
                sourceDr = sourceDs.T_ShzMainKazeiShiire(i)

                destDr = destDs.T_ShzMainKazeiShiire.NewT_ShzMainKazeiShiireRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("Renban") = sourceDr.Item("Renban")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzMainKazeiShiire.AddT_ShzMainKazeiShiireRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder that copies no source value. Each source row becomes a row with six
    ''' flags reset to False.
    ''' </summary>
    Private Function ShzFhyo2Ippan(ByVal userContext As UserContextData, _
                                          ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzFhyo2IppanData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzFhyo2IppanData.T_ShzFhyo2IppanRow

            Dim destDs As New ShzFhyo2IppanData
            Dim destDr As ShzFhyo2IppanData.T_ShzFhyo2IppanRow

            For i As Integer = 0 To sourceDs.T_ShzFhyo2Ippan.Count - 1
                sourceDr = sourceDs.T_ShzFhyo2Ippan(i)

                destDr = destDs.T_ShzFhyo2Ippan.NewT_ShzFhyo2IppanRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("Fhyo2Kingaku1Kbn") = False
                    .Item("KazeiUriageRateKbn") = False
                    .Item("Fhyo2Kingaku8Kbn") = False
                    .Item("Fhyo2Kingaku9Kbn") = False
                    .Item("Fhyo2Kingaku20Kbn") = False
                    .Item("Fhyo2Kingaku21Kbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzFhyo2Ippan.AddT_ShzFhyo2IppanRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder that copies no source value. Each row gets 21 Kbn flags set to False,
    ''' covering Kingaku1, KazeiUriage6, UriageRate7 to 11, Sanshutsu18 to 30 and the Sanshutsu30
    ''' select flag.
    ''' </summary>
    Private Function ShzFhyo5Kani(ByVal userContext As UserContextData, _
                                          ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzFhyo5KaniData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzFhyo5KaniData.T_ShzFhyo5KaniRow

            Dim destDs As New ShzFhyo5KaniData
            Dim destDr As ShzFhyo5KaniData.T_ShzFhyo5KaniRow

            For i As Integer = 0 To sourceDs.T_ShzFhyo5Kani.Count - 1
                sourceDr = sourceDs.T_ShzFhyo5Kani(i)

                destDr = destDs.T_ShzFhyo5Kani.NewT_ShzFhyo5KaniRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("Fhyo5Kingaku1Kbn") = False
                    .Item("Fhyo5KazeiUriage6Kbn") = False
                    .Item("Fhyo5UriageRate7Kbn") = False
                    .Item("Fhyo5UriageRate8Kbn") = False
                    .Item("Fhyo5UriageRate9Kbn") = False
                    .Item("Fhyo5UriageRate10Kbn") = False
                    .Item("Fhyo5UriageRate11Kbn") = False
                    .Item("Fhyo5Sanshutsu18Kbn") = False
                    .Item("Fhyo5Sanshutsu19Kbn") = False
                    .Item("Fhyo5Sanshutsu20Kbn") = False
                    .Item("Fhyo5Sanshutsu21Kbn") = False
                    .Item("Fhyo5Sanshutsu22Kbn") = False
                    .Item("Fhyo5Sanshutsu23Kbn") = False
                    .Item("Fhyo5Sanshutsu24Kbn") = False
                    .Item("Fhyo5Sanshutsu25Kbn") = False
                    .Item("Fhyo5Sanshutsu26Kbn") = False
                    .Item("Fhyo5Sanshutsu27Kbn") = False
                    .Item("Fhyo5Sanshutsu28Kbn") = False
                    .Item("Fhyo5Sanshutsu29Kbn") = False
                    .Item("Fhyo5Sanshutsu30SelectKbn") = False
                    .Item("Fhyo5Sanshutsu30Kbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzFhyo5Kani.AddT_ShzFhyo5KaniRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder for the general-method return. It copies filing, address, name,
    ''' election, blank-label and bank columns, takes the tax period from newUserContext, fixes
    ''' ShinkokushoKbn to "1", and resets the amount flags together with ShitenNameKbn and
    ''' KozaBangoKbn.
    ''' </summary>
    Private Function ShzShinkokushoIppan(ByVal userContext As UserContextData, _
                                 ByVal ds As DataSet, _
                                 ByVal newUserContext As UserContextData) As DataSet
        Try

            Dim sourceDs As New ShzShinkokushoIppanData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow

            Dim destDs As New ShzShinkokushoIppanData
            Dim destDr As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow

            For i As Integer = 0 To sourceDs.T_ShzShinkokushoIppan.Count - 1
                sourceDr = sourceDs.T_ShzShinkokushoIppan(i)

                destDr = destDs.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("ShinkokushoSofuKbn") = sourceDr.Item("ShinkokushoSofuKbn")
                    .Item("Shokan") = sourceDr.Item("Shokan")
                    .Item("Yohi") = sourceDr.Item("Yohi")
                    .Item("ZeimuShochoName") = sourceDr.Item("ZeimuShochoName")
                    .Item("ZeimuShochoNameKbn") = sourceDr.Item("ZeimuShochoNameKbn")
                    .Item("NozeichiAddressInyoMotoKbn") = sourceDr.Item("NozeichiAddressInyoMotoKbn")
                    .Item("NozeichiAddress1") = sourceDr.Item("NozeichiAddress1")
                    .Item("NozeichiAddress2") = sourceDr.Item("NozeichiAddress2")
                    .Item("NozeichiAddressKbn") = sourceDr.Item("NozeichiAddressKbn")
                    .Item("NozeichiTel") = sourceDr.Item("NozeichiTel")
                    .Item("NozeichiTelKbn") = sourceDr.Item("NozeichiTelKbn")
                    .Item("YagoFurigana") = sourceDr.Item("YagoFurigana")
                    .Item("YagoFuriganaKbn") = sourceDr.Item("YagoFuriganaKbn")
                    .Item("Yago") = sourceDr.Item("Yago")
                    .Item("YagoKbn") = sourceDr.Item("YagoKbn")
                    .Item("DaihyoshaFurigana") = sourceDr.Item("DaihyoshaFurigana")
                    .Item("DaihyoshaFuriganaKbn") = sourceDr.Item("DaihyoshaFuriganaKbn")
                    .Item("DaihyoshaName") = sourceDr.Item("DaihyoshaName")
                    .Item("DaihyoshaNameKbn") = sourceDr.Item("DaihyoshaNameKbn")
                    .Item("KeiriTantoshaName") = sourceDr.Item("KeiriTantoshaName")
                    .Item("KeiriTantoshaNameKbn") = sourceDr.Item("KeiriTantoshaNameKbn")
                    ' The period comes from the target ID's record that GetNewUserContextData
                    ' looked up, not from the source row, so the new rows show the new year's
                    ' dates.
                    .Item("FromKazeiKikan") = newUserContext.Komonsaki.FromJigyoNendo
                    .Item("ToKazeiKikan") = newUserContext.Komonsaki.ToJigyoNendo
                    ' Every copied row gets the same value, whatever the source row held.
                    .Item("ShinkokushoKbn") = "1"    '"事業年度確定申告書"
                    .Item("IppanKingaku1Kbn") = False
                    .Item("IppanKingaku2Kbn") = False
                    .Item("IppanKingaku3Kbn") = False
                    .Item("IppanKingaku4Kbn") = False
                    .Item("IppanKingaku15Kbn") = False
                    .Item("IppanKingaku16Kbn") = False
                    .Item("KappuKijunYuko") = sourceDr.Item("KappuKijunYuko")
                    .Item("KappuKijunMuko") = sourceDr.Item("KappuKijunMuko")
                    .Item("NobebaraiKijunYuko") = sourceDr.Item("NobebaraiKijunYuko")
                    .Item("NobebaraiKijunMuko") = sourceDr.Item("NobebaraiKijunMuko")
                    .Item("KojiShinkoKijunYuko") = sourceDr.Item("KojiShinkoKijunYuko")
                    .Item("KojiShinkoKijunMuko") = sourceDr.Item("KojiShinkoKijunMuko")
                    .Item("GenkinShugiYuko") = sourceDr.Item("GenkinShugiYuko")
                    .Item("GenkinShugiMuko") = sourceDr.Item("GenkinShugiMuko")
                    .Item("TokureiYuko") = sourceDr.Item("TokureiYuko")
                    .Item("TokureiMuko") = sourceDr.Item("TokureiMuko")
                    .Item("KoujoZeigakuCalc") = sourceDr.Item("KoujoZeigakuCalc")
                    .Item("KazeiHyojunBlankName") = sourceDr.Item("KazeiHyojunBlankName")
                    .Item("ShohizeiBlankName") = sourceDr.Item("ShohizeiBlankName")
                    .Item("BankName") = sourceDr.Item("BankName")
                    .Item("BankKbn") = sourceDr.Item("BankKbn")
                    .Item("ShitenName") = sourceDr.Item("ShitenName")
                    ' The branch name itself is copied on the line above, but its flag restarts at
                    ' False. KozaBangoKbn below is handled the same way.
                    .Item("ShitenNameKbn") = False
                    .Item("ShitenKbn") = sourceDr.Item("ShitenKbn")
                    .Item("YokinName") = sourceDr.Item("YokinName")
                    .Item("KozaBango") = sourceDr.Item("KozaBango")
                    .Item("KozaBangoKbn") = False
                    .Item("YubinkyokuName") = sourceDr.Item("YubinkyokuName")
                    .Item("YokinNo1") = sourceDr.Item("YokinNo1")
                    .Item("YokinNo2") = sourceDr.Item("YokinNo2")
                    .Item("RangaiUpper1") = sourceDr.Item("RangaiUpper1")
                    .Item("RangaiUpper2") = sourceDr.Item("RangaiUpper2")
                    .Item("RangaiLower1") = sourceDr.Item("RangaiLower1")
                    .Item("RangaiLower2") = sourceDr.Item("RangaiLower2")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzShinkokushoIppan.AddT_ShzShinkokushoIppanRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Simplified-method counterpart of ShzShinkokushoIppan. It resets KaniKingaku and KazeiUriage
    ''' rate flags instead, also copies TokureitekiyoYuko and TokureitekiyoMuko, and does not carry
    ''' KoujoZeigakuCalc.
    ''' </summary>
    Private Function ShzShinkokushoKani(ByVal userContext As UserContextData, _
                                         ByVal ds As DataSet, _
                                         ByVal newUserContext As UserContextData) As DataSet
        Try

            Dim sourceDs As New ShzShinkokushoKaniData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow

            Dim destDs As New ShzShinkokushoKaniData
            Dim destDr As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow

            For i As Integer = 0 To sourceDs.T_ShzShinkokushoKani.Count - 1
                sourceDr = sourceDs.T_ShzShinkokushoKani(i)

                destDr = destDs.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("ShinkokushoSofuKbn") = sourceDr.Item("ShinkokushoSofuKbn")
                    .Item("Shokan") = sourceDr.Item("Shokan")
                    .Item("Yohi") = sourceDr.Item("Yohi")
                    .Item("ZeimuShochoName") = sourceDr.Item("ZeimuShochoName")
                    .Item("ZeimuShochoNameKbn") = sourceDr.Item("ZeimuShochoNameKbn")
                    .Item("NozeichiAddressInyoMotoKbn") = sourceDr.Item("NozeichiAddressInyoMotoKbn")
                    .Item("NozeichiAddress1") = sourceDr.Item("NozeichiAddress1")
                    .Item("NozeichiAddress2") = sourceDr.Item("NozeichiAddress2")
                    .Item("NozeichiAddressKbn") = sourceDr.Item("NozeichiAddressKbn")
                    .Item("NozeichiTel") = sourceDr.Item("NozeichiTel")
                    .Item("NozeichiTelKbn") = sourceDr.Item("NozeichiTelKbn")
                    .Item("YagoFurigana") = sourceDr.Item("YagoFurigana")
                    .Item("YagoFuriganaKbn") = sourceDr.Item("YagoFuriganaKbn")
                    .Item("Yago") = sourceDr.Item("Yago")
                    .Item("YagoKbn") = sourceDr.Item("YagoKbn")
                    .Item("DaihyoshaFurigana") = sourceDr.Item("DaihyoshaFurigana")
                    .Item("DaihyoshaFuriganaKbn") = sourceDr.Item("DaihyoshaFuriganaKbn")
                    .Item("DaihyoshaName") = sourceDr.Item("DaihyoshaName")
                    .Item("DaihyoshaNameKbn") = sourceDr.Item("DaihyoshaNameKbn")
                    .Item("KeiriTantoshaName") = sourceDr.Item("KeiriTantoshaName")
                    .Item("KeiriTantoshaNameKbn") = sourceDr.Item("KeiriTantoshaNameKbn")
                    ' As in the general return, the period comes from the target context and not
                    ' from the source row.
                    .Item("FromKazeiKikan") = newUserContext.Komonsaki.FromJigyoNendo
                    .Item("ToKazeiKikan") = newUserContext.Komonsaki.ToJigyoNendo
                    .Item("ShinkokushoKbn") = "1"    '"事業年度確定申告書"
                    .Item("KaniKingaku1Kbn") = False
                    .Item("KaniKingaku2Kbn") = False
                    .Item("KaniKingaku3Kbn") = False
                    .Item("KaniKingaku4Kbn") = False
                    .Item("KaniKingaku5Kbn") = False
                    .Item("KaniKingaku15Kbn") = False
                    .Item("KappuKijunYuko") = sourceDr.Item("KappuKijunYuko")
                    .Item("KappuKijunMuko") = sourceDr.Item("KappuKijunMuko")
                    .Item("NobebaraiKijunYuko") = sourceDr.Item("NobebaraiKijunYuko")
                    .Item("NobebaraiKijunMuko") = sourceDr.Item("NobebaraiKijunMuko")
                    .Item("KojiShinkoKijunYuko") = sourceDr.Item("KojiShinkoKijunYuko")
                    .Item("KojiShinkoKijunMuko") = sourceDr.Item("KojiShinkoKijunMuko")
                    .Item("GenkinShugiYuko") = sourceDr.Item("GenkinShugiYuko")
                    .Item("GenkinShugiMuko") = sourceDr.Item("GenkinShugiMuko")
                    .Item("TokureiYuko") = sourceDr.Item("TokureiYuko")
                    .Item("TokureiMuko") = sourceDr.Item("TokureiMuko")
                    .Item("KazeiUriage1RateKbn") = False
                    .Item("KazeiUriage2RateKbn") = False
                    .Item("KazeiUriage3RateKbn") = False
                    .Item("KazeiUriage4RateKbn") = False
                    .Item("KazeiUriage5RateKbn") = False
                    .Item("KazeiUriagekeiKbn") = False
                    ' These two columns exist only in this builder; the general-method builder has
                    ' no counterpart for them.
                    .Item("TokureitekiyoYuko") = sourceDr.Item("TokureitekiyoYuko")
                    .Item("TokureitekiyoMuko") = sourceDr.Item("TokureitekiyoMuko")
                    .Item("KazeiHyojunBlankName") = sourceDr.Item("KazeiHyojunBlankName")
                    .Item("ShohizeiBlankName") = sourceDr.Item("ShohizeiBlankName")
                    .Item("BankName") = sourceDr.Item("BankName")
                    .Item("BankKbn") = sourceDr.Item("BankKbn")
                    .Item("ShitenName") = sourceDr.Item("ShitenName")
                    .Item("ShitenNameKbn") = False
                    .Item("ShitenKbn") = sourceDr.Item("ShitenKbn")
                    .Item("YokinName") = sourceDr.Item("YokinName")
                    .Item("KozaBango") = sourceDr.Item("KozaBango")
                    .Item("KozaBangoKbn") = False
                    .Item("YubinkyokuName") = sourceDr.Item("YubinkyokuName")
                    .Item("YokinNo1") = sourceDr.Item("YokinNo1")
                    .Item("YokinNo2") = sourceDr.Item("YokinNo2")
                    .Item("RangaiUpper1") = sourceDr.Item("RangaiUpper1")
                    .Item("RangaiUpper2") = sourceDr.Item("RangaiUpper2")
                    .Item("RangaiLower1") = sourceDr.Item("RangaiLower1")
                    .Item("RangaiLower2") = sourceDr.Item("RangaiLower2")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzShinkokushoKani.AddT_ShzShinkokushoKaniRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Row-per-row builder that keeps the row count and sets YohiKbn to False on every row, copying
    ''' nothing else from the source.
    ''' </summary>
    Private Function ShzKentoInfo(ByVal userContext As UserContextData,
                                          ByVal ds As DataSet) As DataSet
        Try

            Dim sourceDs As New ShzKentoInfoData
            sourceDs.Merge(ds)

            Dim sourceDr As ShzKentoInfoData.T_ShzKentoInfoRow

            Dim destDs As New ShzKentoInfoData
            Dim destDr As ShzKentoInfoData.T_ShzKentoInfoRow

            For i As Integer = 0 To sourceDs.T_ShzKentoInfo.Count - 1
                sourceDr = sourceDs.T_ShzKentoInfo(i)

                destDr = destDs.T_ShzKentoInfo.NewT_ShzKentoInfoRow

                With destDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("YohiKbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With

                destDs.T_ShzKentoInfo.AddT_ShzKentoInfoRow(destDr)

            Next

            m_NewDs.Tables.Add(destDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "新しいユーザーコンテキストを生成"
    ''' <summary>
    ''' 新しいユーザーコンテキストを生成。
    ''' 科目・小科目名称Ｍを検索する場合に使用する。
    ''' </summary>
    ''' <param name="NowUserContext">ログインユーザーの事業所とユーザー情報を設定</param>
    Private Function GetNewUserContextData(ByVal NowUserContext As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction) As UserContextData

        ' Builds a context for the target ID. It copies the caller's office, user and subsystem
        ' identity, looks up the target client with the new ID as key, and fills in the lookup's
        ' NaibuID and basic and current fiscal-year bounds.
        Dim FwkKomonUtil As New FwkKomonsakiUtilLogic
        Dim KomonSearchData As New SubSystemKomonSearchData
        Dim userContext As New UserContextData

        Try


            With userContext
                ' The lookup key; this is why ExecTransfer must assign m_NewNaibuID before calling
                ' this method.
                .Komonsaki.NaibuID = Me.m_NewNaibuID
                .JimushoID = NowUserContext.JimushoID
                ' The user and subsystem fields are copied so the lookup runs under the same
                ' identity as the caller's context.
                .User.UserID = NowUserContext.User.UserID
                .User.Password = NowUserContext.User.Password
                .SubSystemID = NowUserContext.SubSystemID
                .SubSystemVersion = NowUserContext.SubSystemVersion
            End With


            ' Runs on the caller's connection and transaction, so it sees rows written earlier in
            ' that same transaction.
            KomonSearchData = FwkKomonUtil.GetSubSystemKomonDataInfoUsingTransfer(userContext, con, trans)

            ' Overwritten with the value the lookup returned, which then becomes the NaibuID the
            ' common logic sees in newUserContext.
            userContext.Komonsaki.NaibuID = KomonSearchData.NaibuID
            userContext.Komonsaki.FromBasicJigyoNendo = KomonSearchData.FromBasicJigyoNendo
            ' The builders only read FromJigyoNendo and ToJigyoNendo; both basic-year bounds are
            ' filled for the common logic's use.
            userContext.Komonsaki.FromJigyoNendo = KomonSearchData.FromJigyoNendo
            userContext.Komonsaki.ToBasicJigyoNendo = KomonSearchData.ToBasicJigyoNendo
            userContext.Komonsaki.ToJigyoNendo = KomonSearchData.ToJigyoNendo

            Return userContext

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#End Region

End Class
