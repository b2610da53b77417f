' Builds the next year's records for one client and writes them, all inside the connection and
' transaction the caller supplies. ExecTransfer points the user context at the target client and
' reads all current-year tables in one DataSet through the data access class. It then runs a fixed
' sequence of private builders. Each builder merges that DataSet into its own typed DataSet, makes
' new rows keyed by the office ID and the new internal ID, copies some columns, resets flag
' columns to False, and adds a copy of its table to the shared m_NewDs. A common logic step then
' adds or reshapes tables, and DeleteInsertData writes the final set; m_NewNaibuID must be set
' before GetNewUserContextData or any builder runs.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 処理年度更新引き継ぎ処理のビジネスロジック
''' </summary>
''' <remarks></remarks>
Public Class ShzTransferKojinLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Internal ID of the next year's record set. ExecTransfer assigns it before anything else,
    ''' GetNewUserContextData uses it as the lookup key, and every builder writes it into the
    ''' NaibuID column of each row it creates.
    ''' </summary>
    Private m_NewNaibuID As Integer
    ''' <summary>
    ''' Collects every table to be written: the copied client-info table, one table per builder, and
    ''' the tables of the set returned by TransferHojinKojinCommon. Tables are only ever added to it
    ''' here, and a DataSet rejects a second table with the same name, so one instance carries the
    ''' tables of a single transfer.
    ''' </summary>
    Private m_NewDs As New DataSet

    ''' <summary>
    ''' 処理年度更新引き継ぎ処理を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="komon"></param>
    ''' <param name="newNaibuID"></param>
    ''' <param name="settingInfoDs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ExecTransfer(ByVal userContext As Framework.Data.UserContextData, ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction, ByVal komon As Framework.Data.KomonsakiSelectData, ByVal newNaibuID As Integer, ByVal settingInfoDs As DataSet) As Common.Data.TransferResultData

        ' Returned only when every step completes, and then its Code is 0.
        Dim result As New Common.Data.TransferResultData

        Dim oldKomon As Framework.Data.KomonsakiSelectData
        ' Captured before the Try so that both the success path and the Catch can put the caller's
        ' client back.
        oldKomon = userContext.Komonsaki
        Try
            ' SelectData and the calls below take userContext, so from here on they see komon, the
            ' client being transferred. The caller's previous client is held in oldKomon and put
            ' back after the save, or when any step fails.
            userContext.Komonsaki = komon
            ' Must run before GetNewUserContextData and the builders, because they read
            ' m_NewNaibuID rather than the newNaibuID parameter.
            m_NewNaibuID = newNaibuID

            ' A second context that describes the next year, kept apart from userContext, which
            ' stays pointed at komon for the reads and writes.
            Dim newUserContext As Framework.Data.UserContextData
            ' Its Komonsaki carries the next-year period bounds. The two Shinkokusho builders copy
            ' these bounds into FromKazeiKikan and ToKazeiKikan, and TransferHojinKojinCommon also
            ' receives this context.
            newUserContext = GetNewUserContextData(userContext, con, trans)

            ' One data access instance serves both the initial read and the final
            ' DeleteInsertData.
            Dim dac As New Shz.DataAccess2005.ShzTransferKojinLogicDac

            ' A single read returns every current-year table in one DataSet. Each builder picks
            ' out its own table by merging into a typed DataSet, so a table missing here only
            ' gives that builder an empty source.
            Dim ds As DataSet = dac.SelectData(userContext, con, trans).TransferKojinData

            ''古いデータの顧問先情報をコピー
            m_NewDs.Tables.Add(ds.Tables("M_CmmKomonsakiInfo").Copy)

            ' The same instance handles the sales-figures step before the builders and the common
            ' transfer after them.
            Dim shzCommonLogic As New ShzCommonLogic

            ''営業成績（消費税）のデータをセット
            shzCommonLogic.SetEigyoSeisekiShohizei(userContext, m_NewNaibuID, ds, con, trans)

            ''事業所得課税
            Me.ShzJigyoKazei(userContext, ds)
            ''農業所得課税
            ShzNogyoKazei(userContext, ds)
            ''不動産所得課税
            ShzFudosanKazei(userContext, ds)
            ''課税売上
            ShzKazeiUriage(userContext, ds)
            ''課税仕入
            ShzKazeiShiire(userContext, ds)
            ''仕入控除税額計算
            ShzShiireKojo(userContext, ds)
            ''資産の譲渡等の事業者届出（課税期間中に開始した資産）
            ShzShisanJokyo(userContext, ds)
            ''仕入税額控除（法人）
            ShzShiireKojoHojin(userContext, ds)

            'ここから基本情報
            ''課税仕入基本情報
            ShzMainKazeiShiire(userContext, ds)
            ''付表2_一般
            ShzFhyo2Ippan(userContext, ds)
            ''付表5_簡易
            ShzFhyo5Kani(userContext, ds)
            ''確定申告書該当
            ShzShinkokushoIppan(userContext, ds, newUserContext)
            ' Both the Ippan and the Kani builders always run, and each adds a table whose row
            ' count equals the current year's count, zero included.
            ShzShinkokushoKani(userContext, ds, newUserContext)

            ' From here on m_NewDs is whatever this call returns. ShzKentoInfo runs after it, so
            ' its table goes into the returned set, and that returned set is what DeleteInsertData
            ' writes.
            m_NewDs = shzCommonLogic.TransferHojinKojinCommon(userContext, newUserContext, ds, m_NewDs, True)

            ' Placed after the common transfer on purpose, so its table is added to the DataSet
            ' that is written, not to the one that was replaced.
            ShzKentoInfo(userContext, ds)

            ''データ作成
            dac.DeleteInsertData(userContext, m_NewNaibuID, m_NewDs, con, trans)

            ' Restored only after the write has returned, so DeleteInsertData still runs under
            ' komon.
            userContext.Komonsaki = oldKomon

            ' Code 0 is the success marker handed back to the caller.
            result.Code = 0
        Catch ex As Exception
            ' Restored before rethrowing, so a failure in any builder, the read or the write never
            ' leaves the caller's context pointing at komon.
            userContext.Komonsaki = oldKomon
            result.Code = 1
            result.Message = "処理年度更新処理は失敗しました" & vbCrLf & ex.Message
            ' The failure reaches the caller as an exception, and the caller's handling of the
            ' transaction decides what happens next.
            Throw ex
        End Try

        ' Reached only when no step threw.
        Return result

    End Function

    ''' <summary>
    ''' 事業所得課税のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzJigyoKazei(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Single-row builder: the next year always gets exactly one row, whether the current year
        ' had none, one or several rows. Only the first current row is read.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzJigyoKazeiData
            ' Merge matches tables by name, so the T_ShzJigyoKazei rows in ds fill the typed
            ' table. Other tables in ds are merged in too but are not used here.
            nowDs.Merge(ds)
            Dim nowDr As Data2005.ShzJigyoKazeiData.T_ShzJigyoKazeiRow
            If nowDs.T_ShzJigyoKazei.Count = 0 Then
                ' With no current row, a detached new row stands in and is never added to any
                ' table, so the copied name columns take that row's column defaults.
                nowDr = nowDs.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow
            Else
                ' If several current rows exist, only index 0 is carried forward and the rest are
                ' dropped.
                nowDr = nowDs.T_ShzJigyoKazei(0)
            End If

            ''次期データ
            Dim newDs As New Data2005.ShzJigyoKazeiData
            ' The new row comes from a fresh typed DataSet, so the next-year table holds only the
            ' row built here and none of the merged current rows.
            Dim newDr As Data2005.ShzJigyoKazeiData.T_ShzJigyoKazeiRow = newDs.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow
            With newDr
                ' JimushoID and NaibuID key the new row to the office and the next year. Any
                ' column not assigned in this block keeps the new row's default.
                .Item("JimushoID") = userContext.JimushoID
                .Item("NaibuID") = m_NewNaibuID
                ' Only the six name columns 25 to 30 carry over from the current year.
                .Item("JigyoKazeiName25") = nowDr.Item("JigyoKazeiName25")
                .Item("JigyoKazeiName26") = nowDr.Item("JigyoKazeiName26")
                .Item("JigyoKazeiName27") = nowDr.Item("JigyoKazeiName27")
                .Item("JigyoKazeiName28") = nowDr.Item("JigyoKazeiName28")
                .Item("JigyoKazeiName29") = nowDr.Item("JigyoKazeiName29")
                .Item("JigyoKazeiName30") = nowDr.Item("JigyoKazeiName30")
                ' Stamps the user running the transfer, not the user who last edited the current
                ' row.
                .Item("LastUpdateUserID") = userContext.User.UserID
            End With
            newDs.T_ShzJigyoKazei.AddT_ShzJigyoKazeiRow(newDr)
            ' Copy is needed because a DataTable can belong to only one DataSet. The copy keeps
            ' the schema and the single row built above.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            ' Rethrows to ExecTransfer, whose Catch restores the client context.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 農業所得課税のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzNogyoKazei(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Same single-row pattern as ShzJigyoKazei: exactly one next-year row, read from the first
        ' current row or from a detached blank row when there is none.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzNogyoKazeiData
            nowDs.Merge(ds)
            Dim nowDr As Data2005.ShzNogyoKazeiData.T_ShzNogyoKazeiRow
            ' An empty current table falls back to a new row that is never attached, so the three
            ' copied names become column defaults.
            If nowDs.T_ShzNogyoKazei.Count = 0 Then
                nowDr = nowDs.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow
            Else
                nowDr = nowDs.T_ShzNogyoKazei(0)
            End If

            ''次期データ
            Dim newDs As New Data2005.ShzNogyoKazeiData
            Dim newDr As Data2005.ShzNogyoKazeiData.T_ShzNogyoKazeiRow = newDs.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow
            With newDr
                .Item("JimushoID") = userContext.JimushoID
                .Item("NaibuID") = m_NewNaibuID
                ' Only the name columns 27, 28 and 29 carry over, and all other columns keep their
                ' defaults.
                .Item("NogyoKazeiName27") = nowDr.Item("NogyoKazeiName27")
                .Item("NogyoKazeiName28") = nowDr.Item("NogyoKazeiName28")
                .Item("NogyoKazeiName29") = nowDr.Item("NogyoKazeiName29")
                .Item("LastUpdateUserID") = userContext.User.UserID
            End With
            newDs.T_ShzNogyoKazei.AddT_ShzNogyoKazeiRow(newDr)
            ' Copied for the same reason as in ShzJigyoKazei: the table already belongs to newDs.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 不動産所得課税のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzFudosanKazei(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Single-row builder like the two above, copying just two name columns forward.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzFudosanKazeiData
            nowDs.Merge(ds)
            Dim nowDr As Data2005.ShzFudosanKazeiData.T_ShzFudosanKazeiRow
            ' No current row means the copied columns take the detached row's defaults.
            If nowDs.T_ShzFudosanKazei.Count = 0 Then
                nowDr = nowDs.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow
            Else
                nowDr = nowDs.T_ShzFudosanKazei(0)
            End If

            ''次期データ
            Dim newDs As New Data2005.ShzFudosanKazeiData
            Dim newDr As Data2005.ShzFudosanKazeiData.T_ShzFudosanKazeiRow = newDs.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow
            With newDr
                .Item("JimushoID") = userContext.JimushoID
                .Item("NaibuID") = m_NewNaibuID
                ' Only name columns 3 and 12 are carried over.
                .Item("FudosanKazeiName3") = nowDr.Item("FudosanKazeiName3")
                .Item("FudosanKazeiName12") = nowDr.Item("FudosanKazeiName12")
                .Item("LastUpdateUserID") = userContext.User.UserID
            End With
            newDs.T_ShzFudosanKazei.AddT_ShzFudosanKazeiRow(newDr)
            ' Adds the one-row next-year table to m_NewDs.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 課税売上のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzKazeiUriage(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Single-row builder: one next-year row keyed to the new ID, carrying one name column and
        ' with six flag columns cleared.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzKazeiUriageData
            nowDs.Merge(ds)
            Dim nowDr As Data2005.ShzKazeiUriageData.T_ShzKazeiUriageRow
            ' An empty current table gives a detached blank source row, so the copied name takes
            ' its default.
            If nowDs.T_ShzKazeiUriage.Count = 0 Then
                nowDr = nowDs.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
            Else
                nowDr = nowDs.T_ShzKazeiUriage(0)
            End If

            ''次期データ
            Dim newDs As New Data2005.ShzKazeiUriageData
            Dim newDr As Data2005.ShzKazeiUriageData.T_ShzKazeiUriageRow = newDs.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
            With newDr
                .Item("JimushoID") = userContext.JimushoID
                .Item("NaibuID") = m_NewNaibuID
                ' The flags for items 1, 2, 4, 5, 7 and 8 start False in the new year whatever
                ' their current values. Item numbers 3 and 6 are not set and keep their defaults.
                .Item("KazeiUriageKingaku1Kbn") = False
                .Item("KazeiUriageKingaku2Kbn") = False
                .Item("KazeiUriageKingaku4Kbn") = False
                .Item("KazeiUriageKingaku5Kbn") = False
                .Item("KazeiUriageKingaku7Kbn") = False
                .Item("KazeiUriageKingaku8Kbn") = False
                ' The only value taken from the current row.
                .Item("KazeiUriageShotokuName") = nowDr.Item("KazeiUriageShotokuName")
                .Item("LastUpdateUserID") = userContext.User.UserID
            End With
            newDs.T_ShzKazeiUriage.AddT_ShzKazeiUriageRow(newDr)
            ' Adds the one-row table to m_NewDs.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 資産の譲渡等の事業者届出（課税期間中に開始した資産）のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzShisanJokyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Per-row builder: every current row yields one next-year row that keeps only its Renban.
        ' For example, three current rows with Renban 1, 2 and 5 become three new rows with Renban
        ' 1, 2 and 5 under the new NaibuID.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzShisanJokyoData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzShisanJokyoData
            ' With zero current rows the loop body never runs, yet the empty table is still added
            ' at the end, so DeleteInsertData receives a table for this data either way.
            For i As Integer = 0 To nowDs.T_ShzShisanJokyo.Count - 1
                Dim nowDr As Data2005.ShzShisanJokyoData.T_ShzShisanJokyoRow = nowDs.T_ShzShisanJokyo(i)
                Dim newDr As Data2005.ShzShisanJokyoData.T_ShzShisanJokyoRow = newDs.T_ShzShisanJokyo.NewT_ShzShisanJokyoRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' Renban is the only column carried per row, which keeps the numbering of the
                    ' current year.
                    .Item("Renban") = nowDr.Item("Renban")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzShisanJokyo.AddT_ShzShisanJokyoRow(newDr)
            Next
            ' Adds the table once, after all rows are built.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 課税仕入のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzKazeiShiire(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Per-row builder: one next-year row per current row, carrying the name column and
        ' clearing six flag columns.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzKazeiShiireData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzKazeiShiireData
            ' Runs zero times for an empty source, leaving an empty table to add.
            For i As Integer = 0 To nowDs.T_ShzKazeiShiire.Count - 1
                Dim nowDr As Data2005.ShzKazeiShiireData.T_ShzKazeiShiireRow = nowDs.T_ShzKazeiShiire(i)
                Dim newDr As Data2005.ShzKazeiShiireData.T_ShzKazeiShiireRow = newDs.T_ShzKazeiShiire.NewT_ShzKazeiShiireRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' Flags 1, 2, 4, 5, 7 and 8 are cleared on every row, the same set that
                    ' ShzKazeiUriage clears.
                    .Item("KazeiShiireKingaku1Kbn") = False
                    .Item("KazeiShiireKingaku2Kbn") = False
                    .Item("KazeiShiireKingaku4Kbn") = False
                    .Item("KazeiShiireKingaku5Kbn") = False
                    .Item("KazeiShiireKingaku7Kbn") = False
                    .Item("KazeiShiireKingaku8Kbn") = False
                    ' The per-row name is the only current value kept.
                    .Item("KazeiShiireShotokuName") = nowDr.Item("KazeiShiireShotokuName")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzKazeiShiire.AddT_ShzKazeiShiireRow(newDr)
            Next
            ' Adds the table once, after the loop.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 仕入控除税額計算のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzShiireKojo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Per-row builder that keeps each row's name and clears nine flag columns.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzShiireKojoData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzShiireKojoData
            ' One new row per current row, so the row count of the new year equals the current
            ' count.
            For i As Integer = 0 To nowDs.T_ShzShiireKojo.Count - 1
                Dim nowDr As Data2005.ShzShiireKojoData.T_ShzShiireKojoRow = nowDs.T_ShzShiireKojo(i)
                Dim newDr As Data2005.ShzShiireKojoData.T_ShzShiireKojoRow = newDs.T_ShzShiireKojo.NewT_ShzShiireKojoRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' The Iran and Roran flags for items 1, 2 and 5 all start False.
                    .Item("ShiireKojo1IranKbn") = False
                    .Item("ShiireKojo1RoranKbn") = False
                    .Item("ShiireKojo2IranKbn") = False
                    .Item("ShiireKojo2RoranKbn") = False
                    .Item("ShiireKojo5IranKbn") = False
                    .Item("ShiireKojo5RoranKbn") = False
                    ' The only value copied from the current row.
                    .Item("ShiireKojoShotokuName") = nowDr.Item("ShiireKojoShotokuName")
                    ' These three category flags are also reset for the new year.
                    .Item("KoteiShisanKbn") = False
                    .Item("ShiireKinKbn") = False
                    .Item("OtherKbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzShiireKojo.AddT_ShzShiireKojoRow(newDr)
            Next
            ' Adds the table once, after the loop.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 課税売上割合・控除対象仕入税額の計算に関する明細書（一般）のデータを作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzFhyo2Ippan(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Per-row builder that copies nothing from the current row apart from the row count. Each
        ' new row holds only its key, cleared flags and the update user.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzFhyo2IppanData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzFhyo2IppanData
            ' nowDr is fetched on each pass but none of its columns are read, so only the number
            ' of current rows matters here.
            For i As Integer = 0 To nowDs.T_ShzFhyo2Ippan.Count - 1
                Dim nowDr As Data2005.ShzFhyo2IppanData.T_ShzFhyo2IppanRow = nowDs.T_ShzFhyo2Ippan(i)
                Dim newDr As Data2005.ShzFhyo2IppanData.T_ShzFhyo2IppanRow = newDs.T_ShzFhyo2Ippan.NewT_ShzFhyo2IppanRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' Six flags start False, and every other column keeps its default.
                    .Item("Fhyo2Kingaku1Kbn") = False
                    .Item("KazeiUriageRateKbn") = False
                    .Item("Fhyo2Kingaku8Kbn") = False
                    .Item("Fhyo2Kingaku9Kbn") = False
                    .Item("Fhyo2Kingaku20Kbn") = False
                    .Item("Fhyo2Kingaku21Kbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzFhyo2Ippan.AddT_ShzFhyo2IppanRow(newDr)
            Next
            ' Adds the table once, after the loop.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 課税売上割合に準ずる割合が適用される期間とその割合・控除対象仕入税額の計算の特例に関する明細書（簡易・区分用）のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzFhyo5Kani(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Per-row builder that, like ShzFhyo2Ippan, takes only the row count from the current year
        ' and clears twenty-one flag columns.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzFhyo5KaniData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzFhyo5KaniData
            For i As Integer = 0 To nowDs.T_ShzFhyo5Kani.Count - 1
                Dim nowDr As Data2005.ShzFhyo5KaniData.T_ShzFhyo5KaniRow = nowDs.T_ShzFhyo5Kani(i)
                Dim newDr As Data2005.ShzFhyo5KaniData.T_ShzFhyo5KaniRow = newDs.T_ShzFhyo5Kani.NewT_ShzFhyo5KaniRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' Covers flags 1, 6, 7 to 11 and 18 to 30, including the separate 30 select
                    ' flag. None of them is read from nowDr.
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
                newDs.T_ShzFhyo5Kani.AddT_ShzFhyo5KaniRow(newDr)
            Next
            ' Adds the table once, after the loop.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 確定申告書該当（一般用）のデータを作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzShinkokushoIppan(ByVal userContext As UserContextData, ByVal ds As DataSet, ByVal newUserContext As Framework.Data.UserContextData) As DataSet
        ' Per-row builder for the Ippan form. It carries forward the filing details, names,
        ' address, bank details and margin texts, sets the period from the next-year context, and
        ' clears the amount flags.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzShinkokushoIppanData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzShinkokushoIppanData
            ' One new row per current row. An empty source still yields an empty table.
            For i As Integer = 0 To nowDs.T_ShzShinkokushoIppan.Count - 1
                Dim nowDr As Data2005.ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow = nowDs.T_ShzShinkokushoIppan(i)
                Dim newDr As Data2005.ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow = newDs.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' Each carried value is paired with its Kbn flag where one exists, so the flag
                    ' states of those fields survive the transfer.
                    .Item("ShinkokushoSofuKbn") = nowDr.Item("ShinkokushoSofuKbn")
                    .Item("Shokan") = nowDr.Item("Shokan")
                    .Item("Yohi") = nowDr.Item("Yohi")
                    .Item("ZeimuShochoName") = nowDr.Item("ZeimuShochoName")
                    .Item("ZeimuShochoNameKbn") = nowDr.Item("ZeimuShochoNameKbn")
                    .Item("NozeichiAddressInyoMotoKbn") = nowDr.Item("NozeichiAddressInyoMotoKbn")
                    .Item("NozeichiAddress1") = nowDr.Item("NozeichiAddress1")
                    .Item("NozeichiAddress2") = nowDr.Item("NozeichiAddress2")
                    .Item("NozeichiAddressKbn") = nowDr.Item("NozeichiAddressKbn")
                    .Item("NozeichiTel") = nowDr.Item("NozeichiTel")
                    .Item("NozeichiTelKbn") = nowDr.Item("NozeichiTelKbn")
                    .Item("YagoFurigana") = nowDr.Item("YagoFurigana")
                    .Item("YagoFuriganaKbn") = nowDr.Item("YagoFuriganaKbn")
                    .Item("Yago") = nowDr.Item("Yago")
                    .Item("YagoKbn") = nowDr.Item("YagoKbn")
                    .Item("DaihyoshaFurigana") = nowDr.Item("DaihyoshaFurigana")
                    .Item("DaihyoshaFuriganaKbn") = nowDr.Item("DaihyoshaFuriganaKbn")
                    .Item("DaihyoshaName") = nowDr.Item("DaihyoshaName")
                    .Item("DaihyoshaNameKbn") = nowDr.Item("DaihyoshaNameKbn")
                    .Item("KeiriTantoshaName") = nowDr.Item("KeiriTantoshaName")
                    .Item("KeiriTantoshaNameKbn") = nowDr.Item("KeiriTantoshaNameKbn")
                    ' The period comes from newUserContext, not from the current row, so the form
                    ' covers the year found by GetNewUserContextData.
                    .Item("FromKazeiKikan") = newUserContext.Komonsaki.FromJigyoNendo
                    .Item("ToKazeiKikan") = newUserContext.Komonsaki.ToJigyoNendo
                    ' Set to the literal "1" on every new row, whatever the current row holds.
                    .Item("ShinkokushoKbn") = "1"
                    ' Amount flags 1 to 4, 15 and 16 start False.
                    .Item("IppanKingaku1Kbn") = False
                    .Item("IppanKingaku2Kbn") = False
                    .Item("IppanKingaku3Kbn") = False
                    .Item("IppanKingaku4Kbn") = False
                    .Item("IppanKingaku15Kbn") = False
                    .Item("IppanKingaku16Kbn") = False
                    .Item("KappuKijunYuko") = nowDr.Item("KappuKijunYuko")
                    .Item("KappuKijunMuko") = nowDr.Item("KappuKijunMuko")
                    .Item("NobebaraiKijunYuko") = nowDr.Item("NobebaraiKijunYuko")
                    .Item("NobebaraiKijunMuko") = nowDr.Item("NobebaraiKijunMuko")
                    .Item("KojiShinkoKijunYuko") = nowDr.Item("KojiShinkoKijunYuko")
                    .Item("KojiShinkoKijunMuko") = nowDr.Item("KojiShinkoKijunMuko")
                    .Item("GenkinShugiYuko") = nowDr.Item("GenkinShugiYuko")
                    .Item("GenkinShugiMuko") = nowDr.Item("GenkinShugiMuko")
                    .Item("TokureiYuko") = nowDr.Item("TokureiYuko")
                    .Item("TokureiMuko") = nowDr.Item("TokureiMuko")
                    ' This Ippan form carries KoujoZeigakuCalc, while the Kani builder carries the
                    ' Tokureitekiyo pair in its place.
                    .Item("KoujoZeigakuCalc") = nowDr.Item("KoujoZeigakuCalc")
                    .Item("KazeiHyojunBlankName") = nowDr.Item("KazeiHyojunBlankName")
                    .Item("ShohizeiBlankName") = nowDr.Item("ShohizeiBlankName")
                    .Item("BankName") = nowDr.Item("BankName")
                    .Item("BankKbn") = nowDr.Item("BankKbn")
                    .Item("ShitenName") = nowDr.Item("ShitenName")
                    ' The branch name itself is copied, but its Kbn flag is cleared rather than
                    ' copied.
                    .Item("ShitenNameKbn") = False
                    .Item("ShitenKbn") = nowDr.Item("ShitenKbn")
                    .Item("YokinName") = nowDr.Item("YokinName")
                    .Item("KozaBango") = nowDr.Item("KozaBango")
                    ' The account number is copied while its Kbn flag is cleared, the same
                    ' treatment as ShitenNameKbn.
                    .Item("KozaBangoKbn") = False
                    .Item("YubinkyokuName") = nowDr.Item("YubinkyokuName")
                    .Item("YokinNo1") = nowDr.Item("YokinNo1")
                    .Item("YokinNo2") = nowDr.Item("YokinNo2")
                    .Item("RangaiUpper1") = nowDr.Item("RangaiUpper1")
                    .Item("RangaiUpper2") = nowDr.Item("RangaiUpper2")
                    .Item("RangaiLower1") = nowDr.Item("RangaiLower1")
                    .Item("RangaiLower2") = nowDr.Item("RangaiLower2")
                    ' Stamps the user running the transfer.
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzShinkokushoIppan.AddT_ShzShinkokushoIppanRow(newDr)
            Next
            ' Adds the table once, after the loop.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 確定申告書該当（簡易用）のデータを作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzShinkokushoKani(ByVal userContext As UserContextData, ByVal ds As DataSet, ByVal newUserContext As Framework.Data.UserContextData) As DataSet
        ' Kani counterpart of ShzShinkokushoIppan, with the same carried fields and period
        ' handling and its own set of cleared flags.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzShinkokushoKaniData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzShinkokushoKaniData
            ' One new row per current row. Zero rows give an empty table.
            For i As Integer = 0 To nowDs.T_ShzShinkokushoKani.Count - 1
                Dim nowDr As Data2005.ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow = nowDs.T_ShzShinkokushoKani(i)
                Dim newDr As Data2005.ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow = newDs.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    .Item("ShinkokushoSofuKbn") = nowDr.Item("ShinkokushoSofuKbn")
                    .Item("Shokan") = nowDr.Item("Shokan")
                    .Item("Yohi") = nowDr.Item("Yohi")
                    .Item("ZeimuShochoName") = nowDr.Item("ZeimuShochoName")
                    .Item("ZeimuShochoNameKbn") = nowDr.Item("ZeimuShochoNameKbn")
                    .Item("NozeichiAddressInyoMotoKbn") = nowDr.Item("NozeichiAddressInyoMotoKbn")
                    .Item("NozeichiAddress1") = nowDr.Item("NozeichiAddress1")
                    .Item("NozeichiAddress2") = nowDr.Item("NozeichiAddress2")
                    .Item("NozeichiAddressKbn") = nowDr.Item("NozeichiAddressKbn")
                    .Item("NozeichiTel") = nowDr.Item("NozeichiTel")
                    .Item("NozeichiTelKbn") = nowDr.Item("NozeichiTelKbn")
                    .Item("YagoFurigana") = nowDr.Item("YagoFurigana")
                    .Item("YagoFuriganaKbn") = nowDr.Item("YagoFuriganaKbn")
                    .Item("Yago") = nowDr.Item("Yago")
                    .Item("YagoKbn") = nowDr.Item("YagoKbn")
                    .Item("DaihyoshaFurigana") = nowDr.Item("DaihyoshaFurigana")
                    .Item("DaihyoshaFuriganaKbn") = nowDr.Item("DaihyoshaFuriganaKbn")
                    .Item("DaihyoshaName") = nowDr.Item("DaihyoshaName")
                    .Item("DaihyoshaNameKbn") = nowDr.Item("DaihyoshaNameKbn")
                    .Item("KeiriTantoshaName") = nowDr.Item("KeiriTantoshaName")
                    .Item("KeiriTantoshaNameKbn") = nowDr.Item("KeiriTantoshaNameKbn")
                    ' The period bounds come from the next-year context, the same as in the Ippan
                    ' builder.
                    .Item("FromKazeiKikan") = newUserContext.Komonsaki.FromJigyoNendo
                    .Item("ToKazeiKikan") = newUserContext.Komonsaki.ToJigyoNendo
                    ' The same fixed "1" as in the Ippan builder.
                    .Item("ShinkokushoKbn") = "1"
                    ' Amount flags 1 to 5 and 15 start False.
                    .Item("KaniKingaku1Kbn") = False
                    .Item("KaniKingaku2Kbn") = False
                    .Item("KaniKingaku3Kbn") = False
                    .Item("KaniKingaku4Kbn") = False
                    .Item("KaniKingaku5Kbn") = False
                    .Item("KaniKingaku15Kbn") = False
                    .Item("KappuKijunYuko") = nowDr.Item("KappuKijunYuko")
                    .Item("KappuKijunMuko") = nowDr.Item("KappuKijunMuko")
                    .Item("NobebaraiKijunYuko") = nowDr.Item("NobebaraiKijunYuko")
                    .Item("NobebaraiKijunMuko") = nowDr.Item("NobebaraiKijunMuko")
                    .Item("KojiShinkoKijunYuko") = nowDr.Item("KojiShinkoKijunYuko")
                    .Item("KojiShinkoKijunMuko") = nowDr.Item("KojiShinkoKijunMuko")
                    .Item("GenkinShugiYuko") = nowDr.Item("GenkinShugiYuko")
                    .Item("GenkinShugiMuko") = nowDr.Item("GenkinShugiMuko")
                    .Item("TokureiYuko") = nowDr.Item("TokureiYuko")
                    .Item("TokureiMuko") = nowDr.Item("TokureiMuko")
                    ' The sales-rate flags 1 to 5 and the total flag are cleared, unlike the Ippan
                    ' form, which has no such columns.
                    .Item("KazeiUriage1RateKbn") = False
                    .Item("KazeiUriage2RateKbn") = False
                    .Item("KazeiUriage3RateKbn") = False
                    .Item("KazeiUriage4RateKbn") = False
                    .Item("KazeiUriage5RateKbn") = False
                    .Item("KazeiUriagekeiKbn") = False
                    ' The Tokureitekiyo pair is carried only by the Kani form.
                    .Item("TokureitekiyoYuko") = nowDr.Item("TokureitekiyoYuko")
                    .Item("TokureitekiyoMuko") = nowDr.Item("TokureitekiyoMuko")
                    .Item("KazeiHyojunBlankName") = nowDr.Item("KazeiHyojunBlankName")
                    .Item("ShohizeiBlankName") = nowDr.Item("ShohizeiBlankName")
                    .Item("BankName") = nowDr.Item("BankName")
                    .Item("BankKbn") = nowDr.Item("BankKbn")
                    .Item("ShitenName") = nowDr.Item("ShitenName")
                    ' The branch and account flags are cleared while their values are copied,
                    ' matching the Ippan builder.
                    .Item("ShitenNameKbn") = False
                    .Item("ShitenKbn") = nowDr.Item("ShitenKbn")
                    .Item("YokinName") = nowDr.Item("YokinName")
                    .Item("KozaBango") = nowDr.Item("KozaBango")
                    .Item("KozaBangoKbn") = False
                    .Item("YubinkyokuName") = nowDr.Item("YubinkyokuName")
                    .Item("YokinNo1") = nowDr.Item("YokinNo1")
                    .Item("YokinNo2") = nowDr.Item("YokinNo2")
                    .Item("RangaiUpper1") = nowDr.Item("RangaiUpper1")
                    .Item("RangaiUpper2") = nowDr.Item("RangaiUpper2")
                    .Item("RangaiLower1") = nowDr.Item("RangaiLower1")
                    .Item("RangaiLower2") = nowDr.Item("RangaiLower2")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzShinkokushoKani.AddT_ShzShinkokushoKaniRow(newDr)
            Next
            ' Adds the table once, after the loop.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 仕入税額控除(法人)のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzShiireKojoHojin(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Per-row builder that takes only the row count from the current year and clears three
        ' category flags on each new row.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzShiireKojoHojinData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzShiireKojoHojinData
            For i As Integer = 0 To nowDs.T_ShzShiireKojoHojin.Count - 1
                Dim nowDr As Data2005.ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow = nowDs.T_ShzShiireKojoHojin(i)
                Dim newDr As Data2005.ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow = newDs.T_ShzShiireKojoHojin.NewT_ShzShiireKojoHojinRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' The Setsubi, Yushutsu and Other flags all start False.
                    .Item("SetsubiKbn") = False
                    .Item("YushutsuKbn") = False
                    .Item("OtherKbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzShiireKojoHojin.AddT_ShzShiireKojoHojinRow(newDr)
            Next
            ' Adds the table once, after the loop.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 課税仕入基本情報のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzMainKazeiShiire(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Per-row builder like ShzShisanJokyo: every current row becomes a next-year row that
        ' keeps only its Renban.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzMainKazeiShiireData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzMainKazeiShiireData
            ' An empty source still leaves an empty table to add.
            For i As Integer = 0 To nowDs.T_ShzMainKazeiShiire.Count - 1
                Dim nowDr As Data2005.ShzMainKazeiShiireData.T_ShzMainKazeiShiireRow = nowDs.T_ShzMainKazeiShiire(i)
                Dim newDr As Data2005.ShzMainKazeiShiireData.T_ShzMainKazeiShiireRow = newDs.T_ShzMainKazeiShiire.NewT_ShzMainKazeiShiireRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' The only current value carried, which keeps each row's sequence number.
                    .Item("Renban") = nowDr.Item("Renban")
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzMainKazeiShiire.AddT_ShzMainKazeiShiireRow(newDr)
            Next
            ' Adds the table once, after the loop.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 検討情報のデータ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShzKentoInfo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Per-row builder that keeps only the row count and clears YohiKbn. ExecTransfer calls it
        ' after TransferHojinKojinCommon, so its table joins the returned DataSet.
        Try
            ''今期データ
            Dim nowDs As New Data2005.ShzKentoInfoData
            nowDs.Merge(ds)

            ''次期データ
            Dim newDs As New Data2005.ShzKentoInfoData
            ' One new row per current row, none for an empty source.
            For i As Integer = 0 To nowDs.T_ShzKentoInfo.Count - 1
                Dim nowDr As Data2005.ShzKentoInfoData.T_ShzKentoInfoRow = nowDs.T_ShzKentoInfo(i)
                Dim newDr As Data2005.ShzKentoInfoData.T_ShzKentoInfoRow = newDs.T_ShzKentoInfo.NewT_ShzKentoInfoRow
                With newDr
                    .Item("JimushoID") = userContext.JimushoID
                    .Item("NaibuID") = m_NewNaibuID
                    ' The review flag starts False on every next-year row.
                    .Item("YohiKbn") = False
                    .Item("LastUpdateUserID") = userContext.User.UserID
                End With
                newDs.T_ShzKentoInfo.AddT_ShzKentoInfoRow(newDr)
            Next
            ' Adds to the m_NewDs that TransferHojinKojinCommon returned.
            m_NewDs.Tables.Add(newDs.Tables(0).Copy)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 新しい顧問情報をもったUserContextDataを取得する
    ''' </summary>
    ''' <param name="NowUserContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNewUserContextData(ByVal NowUserContext As Framework.Data.UserContextData, ByVal con As Data.SqlClient.SqlConnection, ByVal trans As Data.SqlClient.SqlTransaction) As Framework.Data.UserContextData
        ' Lookup logic that resolves the client record for the new internal ID within the open
        ' transaction.
        Dim logic As New Framework.BusinessLogic.FwkKomonsakiUtilLogic
        Dim newInfo As New Framework.Data.SubSystemKomonSearchData
        ' Built from scratch rather than copied, so only the fields set below are taken from the
        ' current context.
        Dim newUserContext As New Framework.Data.UserContextData

        Try
            With newUserContext
                ' The lookup key. ExecTransfer sets m_NewNaibuID before calling this method, which
                ' is why the order there matters.
                .Komonsaki.NaibuID = m_NewNaibuID
                .JimushoID = NowUserContext.JimushoID
                ' Carries the same identity and subsystem values as the current context, so the
                ' lookup runs as the same user in the same subsystem.
                .User.UserID = NowUserContext.User.UserID
                .User.Password = NowUserContext.User.Password
                .SubSystemID = NowUserContext.SubSystemID
                .SubSystemVersion = NowUserContext.SubSystemVersion
            End With
            ' The lookup uses the half-built context and the caller's connection and transaction.
            newInfo = logic.GetSubSystemKomonDataInfoUsingTransfer(newUserContext, con, trans)

            ''次年度の顧問先情報をセットし、ユーザーコンテキストへ設定
            With newUserContext
                ' Overwrites the NaibuID key with the value the lookup returned, then fills the
                ' basic and actual period bounds that the Shinkokusho builders read.
                .Komonsaki.NaibuID = newInfo.NaibuID
                .Komonsaki.FromBasicJigyoNendo = newInfo.FromBasicJigyoNendo
                .Komonsaki.FromJigyoNendo = newInfo.FromJigyoNendo
                .Komonsaki.ToBasicJigyoNendo = newInfo.ToBasicJigyoNendo
                .Komonsaki.ToJigyoNendo = newInfo.ToJigyoNendo
            End With
            ' The caller's context is left untouched. Only this new object carries the next-year
            ' client data.
            Return newUserContext

        Catch ex As Exception

            ' Rethrows to ExecTransfer, whose Catch restores the caller's client.
            Throw ex

        End Try

    End Function

End Class
