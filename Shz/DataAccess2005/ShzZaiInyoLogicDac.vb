''' <summary>
''' Imports clients' income-statement account amounts into consumption-tax working tables,
''' recalculates the tax and saves the results in one SQL transaction opened by ShzZaiInyo. For each
''' client row in the list, SelectData loads account rows into FromData, then CopyData picks one of
''' three Set...Data methods that map those rows onto one new row merged into ToData. Once every
''' client has copied, SelectCalcData loads the stored tax data, CalcData merges ToData into it and
''' runs KaniAll or IppanAll, and InsertData deletes and reinserts each table. The fields carry this
''' state between steps, so an instance suits one call at a time.
''' </summary>
Public Class ShzZaiInyoLogicDac
    Inherits Framework.DataAccess.DacBase

    ''' <summary>
    ''' Data version taken from the client's processing-category row whose SubSystemID is "Koj";
    ''' SelectData sets it per client and passes it to the account read.
    ''' </summary>
    Private DataVer As Integer = 0
    ''' <summary>
    ''' Copied from the user context at the start of ShzZaiInyo and stamped into LastUpdateUserID of
    ''' each imported row.
    ''' </summary>
    Private UserId As String = String.Empty
    ''' <summary>
    ''' Account rows of the client currently being imported; read by the three Set...Data methods,
    ''' so SelectData must succeed before CopyData runs.
    ''' </summary>
    Private FromData As Shz.Data2005.KojSonekiKamokuData = Nothing
    ''' <summary>
    ''' Accumulates one mapped row per successfully copied client across the whole loop; merged into
    ''' the loaded tax data by CalcData.
    ''' </summary>
    Private ToData As DataSet = Nothing
    ''' <summary>
    ''' Returned to the caller; SelectData, CopyData and the Set...Data methods write a failure text
    ''' into Message when they return False.
    ''' </summary>
    Private Result As Shz.Data2005.ShzZaiInyoLogicResultData = Nothing

    ''' <summary>
    ''' 消費税財務インポートロジック
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="komonsakiList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ShzZaiInyo(ByVal userContext As Framework.Data.UserContextData, ByVal komonsakiList As ArrayList) As Shz.Data2005.ShzZaiInyoLogicResultData
        Dim cn As SqlClient.SqlConnection
        Dim ds As DataSet
        UserId = userContext.User.UserID

        ' A new result per call, so a Message from an earlier run does not carry over.
        Result = New Shz.Data2005.ShzZaiInyoLogicResultData
        Dim mainResult As Boolean = False

        Try
            ' All reads and writes that take cn and trans share this one connection; it is closed
            ' in the inner Finally and disposed in the outer one.
            cn = Framework.DataAccess.Connection.Create("Pap05DB")
            cn.Open()

            Dim shinkokushoYoshikiKbn As String
            Dim fuhyoYoshikiKbn As String

            'トランザクション開始
            Dim trans As SqlClient.SqlTransaction = cn.BeginTransaction()

            Dim sdac As New ShzBaseDac
            ' Reads the base settings of the user context's client inside the transaction;
            ' ShinkokushoYoshikiKbn and FuhyoYoshikiKbn from its first row then apply to every
            ' client in komonsakiList. An empty T_ShzBase makes the index below throw.
            Dim sdo As Shz.Data2005.ShzBaseData = sdac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, cn, trans, userContext.SubSystemVersion)

            shinkokushoYoshikiKbn = sdo.T_ShzBase(0).ShinkokushoYoshikiKbn
            fuhyoYoshikiKbn = sdo.T_ShzBase(0).FuhyoYoshikiKbn

            Try
                ' A fresh ToData for each call, so rows from a previous call are not merged again.
                ToData = New DataSet
                ' For Each casts each item to M_CmmKomonsakiInfoRow; any other type throws
                ' InvalidCastException, which the Catch below turns into a rollback. An empty
                ' list, or one holding only Nothing, leaves mainResult False, so the transaction
                ' commits without any InsertData call.
                For Each komonsakiRow As Shz.Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow In komonsakiList

                    If komonsakiRow Is Nothing = False Then
                        ' Cleared before each client so FromData never holds a previous client's
                        ' rows during this iteration.
                        Me.FromData = Nothing

                        'FromData取得
                        mainResult = Me.SelectData(komonsakiRow.JimushoID, komonsakiRow.NaibuID, cn, trans)

                        ' The loop stops at the first client whose read or copy fails, so
                        ' nothing is calculated or saved. Result.Message keeps that failure
                        ' text.
                        If mainResult = True Then
                            'ToData作成
                            mainResult = Me.CopyData(userContext, komonsakiRow.ShinkokushoShuruiKbn, shinkokushoYoshikiKbn, fuhyoYoshikiKbn)
                        End If
                        If mainResult = False Then
                            Exit For
                        End If
                    End If
                Next

                ' mainResult reflects the last processed client; because the loop exits on the
                ' first failure, True means every non-Nothing client was read and copied.
                If mainResult = True Then
                    'データ取得
                    ds = Me.SelectCalcData(userContext, cn, trans)
                    '税額計算
                    ds = Me.CalcData(userContext, ds)
                    'データ更新
                    Me.InsertData(userContext, ds, cn, trans)
                End If

                ' Commit also runs when mainResult is False; the caller then learns of the failure
                ' only from Result.Message.
                trans.Commit()
            Catch ex As Exception
                ' Any exception from reading, copying, calculating or saving, including the
                ' missing-version exception from SelectData, undoes the whole transaction before
                ' being rethrown.
                trans.Rollback()
                Throw ex
            Finally
                If cn Is Nothing = False Then
                    cn.Close()
                End If
            End Try

            ' Returned after the inner Finally has closed the connection; Result.Message is set
            ' only on the False paths.
            Return Me.Result
        Catch ex As SqlClient.SqlException
            Throw ex
        Finally
            ' ds is assigned only when the calculation ran, so it is Nothing after a failed or
            ' empty import and nothing is disposed.
            If ds Is Nothing = False Then
                ds.Dispose()
            End If

            If cn Is Nothing = False Then
                cn.Dispose()
            End If


        End Try
    End Function

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SelectData(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction) As Boolean
        Try
            Dim kojSonekiKamokuDac As New KojSonekiKamokuDac
            Dim kojSonekiKamokuData As New Shz.Data2005.KojSonekiKamokuData

            Dim shoriKbnDac As New ShzKomonsakiShoriKbnDac
            ' Processing categories for the client; this read passes Nothing for connection and
            ' transaction rather than con and trans, and 0 as the version.
            Dim datatable As DataTable = shoriKbnDac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0).Tables(0)

            Dim verCheck As Boolean = False
            ' Takes dataversion from the first row whose SubSystemID is exactly "Koj"; later
            ' matches are ignored, and CStr on a DBNull SubSystemID would throw.
            For Each dr As DataRow In datatable.Rows
                If CStr(dr.Item("SubSystemID")) = "Koj" Then
                    Me.DataVer = CInt(dr.Item("dataversion"))
                    verCheck = True
                    Exit For
                End If
            Next

            ' A client without a "Koj" row is a hard error: the exception reaches ShzZaiInyo and
            ' rolls back everything, unlike an empty account read, which only returns False.
            If verCheck = False Then
                Throw New Exception("顧問先処理区分のデータバージョンがみつかりませんでした。")
            End If

            'データの取得
            kojSonekiKamokuData.Merge(kojSonekiKamokuDac.SelectInfo(jimushoID, naibuID, con, trans, DataVer))

            'データの存在確認
            If kojSonekiKamokuData.T_KojSonekiKamoku Is Nothing OrElse kojSonekiKamokuData.T_KojSonekiKamoku.Count = 0 Then
                ' An empty account table stops the import with a message instead of an exception,
                ' so ShzZaiInyo still commits.
                Me.Result.Message = "損益計算書科目データの取得に失敗しました。"
                Return False
            End If

            ' Only a non-empty result is published to FromData for CopyData.
            Me.FromData = kojSonekiKamokuData
            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' データのコピー
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CopyData(ByVal userContext As Framework.Data.UserContextData, ByVal shinkokushoShuruiKbn As String, ByVal yoshikiKbn As String, ByVal fuhyoYoshikiKbn As String) As Boolean
        Dim copyResult As Boolean = False
        Try
            '申告書種類区分毎にデータ取得元のExcelシートを特定
            'クラス(データセット)を取得
            Select Case shinkokushoShuruiKbn
                ' The client's ShinkokushoShuruiKbn picks the target mapping; for example "5" goes
                ' to the Fudosan method, where the same value then selects its second layout. The
                ' two kinds read from the base data are passed through unchanged.
                Case "0", "4", "2", "6"    '所得税申告書（一般用、簡易用）
                    copyResult = Me.SetShzJigyoKazeiData(userContext, shinkokushoShuruiKbn, yoshikiKbn, fuhyoYoshikiKbn)

                Case "1", "5"    '不動産所得用
                    copyResult = Me.SetShzFudosanKazeiData(userContext, shinkokushoShuruiKbn, yoshikiKbn, fuhyoYoshikiKbn)

                Case "3", "7"    '農業所得用
                    copyResult = Me.SetShzNogyoKazeiData(userContext, shinkokushoShuruiKbn, yoshikiKbn, fuhyoYoshikiKbn)

                ' An unknown kind, including an empty string, stops the import with a message
                ' before any row is built.
                Case Else
                    Me.Result.Message = "申告書種類区分の値に誤りがあります。種類区分:" & shinkokushoShuruiKbn
                    Return False

            End Select

            Return copyResult
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 一般用事業所得申告書データセット
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shinkokushoShuruiKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetShzJigyoKazeiData(ByVal userContext As Framework.Data.UserContextData, ByVal shinkokushoShuruiKbn As String, ByVal yoshikiKbn As String, ByVal fuhyoYoshikiKbn As String) As Boolean
        Dim ds As DataSet
        Dim drNew As DataRow
        Dim FieldName As String
        Dim getName As String
        Dim noLoopAry As Integer()
        Dim notGetAry As Integer()
        Dim kojSonekiKamokuRow As Shz.Data2005.KojSonekiKamokuData.T_KojSonekiKamokuRow
        Dim tableName As String


        Try
            ' The dataset and its single new row depend on yoshikiKbn: "0", "4" or "5", "6", and
            ' otherwise fuhyoYoshikiKbn "0" or "1". tableName is filled only for "4", "5" and "6",
            ' the cases that add the row by tableName at the end.
            tableName = String.Empty
            Select Case yoshikiKbn
                Case "0"    'V2.26
                    ds = New Shz.Data2005.ShzJigyoKazeiData
                    drNew = DirectCast(ds, Shz.Data2005.ShzJigyoKazeiData).T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow()
                Case "4", "5"   '10%
                    ds = New Shz.Data2005.Shz10PerKazeiJigyoData
                    tableName = DirectCast(ds, Shz.Data2005.Shz10PerKazeiJigyoData).T_Shz10PerKazeiJigyo.TableName
                    drNew = DirectCast(ds, Shz.Data2005.Shz10PerKazeiJigyoData).T_Shz10PerKazeiJigyo.NewT_Shz10PerKazeiJigyoRow()
                Case "6"

                    ds = New Shz.Data2005.ShzVR060KazeiJigyoData
                    tableName = DirectCast(ds, Shz.Data2005.ShzVR060KazeiJigyoData).T_ShzVR060KazeiJigyo.TableName
                    drNew = DirectCast(ds, Shz.Data2005.ShzVR060KazeiJigyoData).T_ShzVR060KazeiJigyo.NewT_ShzVR060KazeiJigyoRow()

                Case Else
                    ' When yoshikiKbn falls here and fuhyoYoshikiKbn is neither "0" nor "1", ds
                    ' and drNew stay Nothing and the first drNew assignment below throws, which
                    ' rolls back the import.
                    If fuhyoYoshikiKbn.Equals("0") = True Then
                        ds = New Shz.Data2005.ShzV272JigyoKazeiData
                        drNew = DirectCast(ds, Shz.Data2005.ShzV272JigyoKazeiData).T_ShzV272JigyoKazei.NewT_ShzV272JigyoKazeiRow()

                    ElseIf fuhyoYoshikiKbn.Equals("1") = True Then
                        ds = New Shz.Data2005.Shz8perJigyoKazeiData
                        drNew = DirectCast(ds, Shz.Data2005.Shz8perJigyoKazeiData).T_Shz8perJigyoKazei.NewT_Shz8perJigyoKazeiRow()
                    End If


            End Select

            FieldName = String.Empty
            getName = String.Empty
            ' Key and audit columns come from the user context's client and UserId, not from the
            ' komonsakiRow whose amounts are copied, so every client in the list yields a row with
            ' the same JimushoID and NaibuID.
            drNew("JimushoID") = userContext.JimushoID
            drNew("NaibuID") = userContext.Komonsaki.NaibuID
            drNew("LastUpdateUserID") = UserId

            Select Case shinkokushoShuruiKbn
                Case "0", "2"   '所得税申告書（一般用、簡易用）
                    ' noLoopAry maps a source row's Renban to a target column number: the entry at
                    ' Renban - 1 names column JigyoKazei{n}A. This layout is one to one, so Renban
                    ' 7 fills JigyoKazei7A.
                    noLoopAry = New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10 _
                                                    , 11, 12, 13, 14, 15, 16, 17, 18, 19, 20 _
                                                    , 21, 22, 23, 24, 25, 26, 27, 28, 29, 30 _
                                                    , 31, 32, 33}

                    ' notGetAry lists Renban values whose account name is also copied into the
                    ' matching JigyoKazeiName{n} column; the check uses Renban, not the mapped
                    ' number.
                    notGetAry = New Integer() {25, 26, 27, 28, 29, 30}
                    For Each kojSonekiKamokuRow In FromData.T_KojSonekiKamoku
                        ' Rows outside 1 to 33 are skipped, which also keeps the array index in
                        ' range.
                        If (1 <= kojSonekiKamokuRow.Renban AndAlso kojSonekiKamokuRow.Renban <= 33) Then
                            FieldName = "JigyoKazei" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString & "A"
                            ' IndexOf equals LastIndexOf only when the mapped number appears once
                            ' in noLoopAry, and then the amount is assigned as is. A number that
                            ' appears more than once marks a column fed by several Renban values,
                            ' which are summed instead.
                            If Array.IndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) = Array.LastIndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) Then
                                drNew(FieldName) = kojSonekiKamokuRow.Item("KanjoKingaku")
                            Else
                                ' Adds this row's KanjoKingaku to what the column already holds,
                                ' both read through NullReplace.NDec, so the order of source rows
                                ' does not change the sum.
                                drNew(FieldName) = NullReplace.NDec(drNew(FieldName)) + NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku"))
                            End If

                            If Array.IndexOf(notGetAry, kojSonekiKamokuRow.Renban) >= 0 Then
                                getName = "JigyoKazeiName" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString
                                ' The name is taken only from a row with a non-zero amount and
                                ' only while the name column is still empty, so where several rows
                                ' feed one column the first such row wins; trailing spaces are
                                ' trimmed.
                                If NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku")) <> 0 AndAlso NullReplace.NStr(drNew(getName)) = "" Then
                                    drNew(getName) = RTrim(NullReplace.NStr(kojSonekiKamokuRow.Item("KanjoName")))
                                End If
                            End If
                        End If
                    Next
                Case "4", "6"   'WORD印字の際参照--申告書内容チェックとは異なる
                    ' Layout for kinds "4" and "6": Renban 1 to 3 map to -1 and are excluded by
                    ' the 4 to 35 range check, and the rest are reordered; for example Renban 11
                    ' (index 10) fills JigyoKazei20A and Renban 17 fills JigyoKazei8A. No number
                    ' in range repeats, so every column is assigned directly.
                    noLoopAry = New Integer() {-1, -1, -1, 1, 2, 3, 4, 5, 6, 7 _
                                                , 20, 21, 18, 24, 23, 22, 8, 9, 10, 11 _
                                                , 12, 13, 14, 15, 16, 17, 19, 25, 26, 27 _
                                                , 28, 29, 31, 32, 33}
                    ' Names are copied for Renban 28 to 32; Renban 28 maps to 25, so its name goes
                    ' to JigyoKazeiName25.
                    notGetAry = New Integer() {28, 29, 30, 31, 32}

                    For Each kojSonekiKamokuRow In FromData.T_KojSonekiKamoku
                        ' The 4 to 35 range matches the 35 entries and skips the three leading -1
                        ' entries.
                        If (4 <= kojSonekiKamokuRow.Renban AndAlso kojSonekiKamokuRow.Renban <= 35) Then
                            FieldName = "JigyoKazei" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString & "A"
                            If Array.IndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) = Array.LastIndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) Then
                                drNew(FieldName) = kojSonekiKamokuRow.Item("KanjoKingaku")
                            Else
                                drNew(FieldName) = NullReplace.NDec(drNew(FieldName)) + NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku"))
                            End If

                            If Array.IndexOf(notGetAry, kojSonekiKamokuRow.Renban) >= 0 Then
                                getName = "JigyoKazeiName" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString
                                If NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku")) <> 0 AndAlso NullReplace.NStr(drNew(getName)) = "" Then
                                    drNew(getName) = RTrim(NullReplace.NStr(kojSonekiKamokuRow.Item("KanjoName")))
                                End If
                            End If
                        End If
                    Next

                ' CopyData routes only "0", "2", "4" and "6" here; any other value returns False
                ' with a message and the prepared row is discarded.
                Case Else
                    Me.Result.Message = "申告書種類区分の値に誤りがあります。" & shinkokushoShuruiKbn
                    Return False
            End Select

            ' The row is added to the table chosen by the same yoshikiKbn branches as above, so
            ' the table name matches the dataset created there.
            Select Case yoshikiKbn
                Case "0"
                    ds.Tables("T_ShzJigyoKazei").Rows.Add(drNew)
                Case "4", "5", "6"
                    ds.Tables(tableName).Rows.Add(drNew)

                Case Else
                    If fuhyoYoshikiKbn.Equals("0") = True Then
                        ds.Tables("T_ShzV272JigyoKazei").Rows.Add(drNew)

                    ElseIf fuhyoYoshikiKbn.Equals("1") = True Then
                        ' The "1" attached-table variant also needs JigyoKazeiZeiTekiyoKbn set to
                        ' "0" before the row is added.
                        drNew("JigyoKazeiZeiTekiyoKbn") = "0"
                        ds.Tables("T_Shz8perJigyoKazei").Rows.Add(drNew)
                    End If

            End Select

            ' Merging into ToData is what makes this client's row visible to CalcData and
            ' InsertData; returning True lets the client loop continue.
            ToData.Merge(ds)
            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' 所得税申告書（不動産所得用）データセット
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shinkokushoShuruiKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetShzFudosanKazeiData(ByVal userContext As Framework.Data.UserContextData, ByVal shinkokushoShuruiKbn As String, ByVal yoshikiKbn As String, ByVal fuhyoYoshikiKbn As String) As Boolean
        Dim ds As DataSet
        Dim drNew As DataRow
        Dim FieldName As String
        Dim getName As String
        Dim noLoopAry As Integer()
        Dim notGetAry As Integer()
        Dim kojSonekiKamokuRow As Shz.Data2005.KojSonekiKamokuData.T_KojSonekiKamokuRow

        Dim tableName As String

        Try
            tableName = String.Empty
            ' Same dataset and row selection as the Jigyo method, using the Fudosan tables; an
            ' unrecognised fuhyoYoshikiKbn in the last branch again leaves drNew as Nothing.
            Select Case yoshikiKbn

                Case "0"   'V2.26
                    ds = New Shz.Data2005.ShzFudosanKazeiData
                    drNew = DirectCast(ds, Shz.Data2005.ShzFudosanKazeiData).T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow
                Case "4", "5"   '10%
                    ds = New Shz.Data2005.Shz10PerKazeiFudosanData
                    tableName = DirectCast(ds, Shz.Data2005.Shz10PerKazeiFudosanData).T_Shz10PerKazeiFudosan.TableName
                    drNew = DirectCast(ds, Shz.Data2005.Shz10PerKazeiFudosanData).T_Shz10PerKazeiFudosan.NewT_Shz10PerKazeiFudosanRow()

                Case "6"

                    ds = New Shz.Data2005.ShzVR060KazeiFudosanData
                    tableName = DirectCast(ds, Shz.Data2005.ShzVR060KazeiFudosanData).T_ShzVR060KazeiFudosan.TableName
                    drNew = DirectCast(ds, Shz.Data2005.ShzVR060KazeiFudosanData).T_ShzVR060KazeiFudosan.NewT_ShzVR060KazeiFudosanRow()
                Case Else
                    If fuhyoYoshikiKbn.Equals("0") = True Then
                        ds = New Shz.Data2005.ShzV272FudosanKazeiData
                        drNew = DirectCast(ds, Shz.Data2005.ShzV272FudosanKazeiData).T_ShzV272FudosanKazei.NewT_ShzV272FudosanKazeiRow()

                    ElseIf fuhyoYoshikiKbn.Equals("1") = True Then
                        ds = New Shz.Data2005.Shz8perFudosanKazeiData
                        drNew = DirectCast(ds, Shz.Data2005.Shz8perFudosanKazeiData).T_Shz8perFudosanKazei.NewT_Shz8perFudosanKazeiRow()
                    End If
            End Select


            FieldName = String.Empty
            getName = String.Empty
            ' Stamped with the user context's IDs and UserId, as in the other two mappings.
            drNew("JimushoID") = userContext.JimushoID
            drNew("NaibuID") = userContext.Komonsaki.NaibuID
            drNew("LastUpdateUserID") = UserId

            Select Case shinkokushoShuruiKbn
                Case "1"
                    ' Kind "1" layout: Renban 13 to 17 all map to 13, so FudosanKazei13A receives
                    ' the sum of those five amounts, while Renban 18 and 19 fill columns 14 and
                    ' 15.
                    noLoopAry = New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10 _
                                    , 11, 12, 13, 13, 13, 13, 13, 14, 15}
                    ' Names are copied for Renban 3 and 12, into FudosanKazeiName3 and
                    ' FudosanKazeiName12.
                    notGetAry = New Integer() {3, 12}
                    For Each kojSonekiKamokuRow In FromData.T_KojSonekiKamoku
                        If (1 <= kojSonekiKamokuRow.Renban AndAlso kojSonekiKamokuRow.Renban <= 19) Then
                            FieldName = "FudosanKazei" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString & "A"

                            If Array.IndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) = Array.LastIndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) Then
                                drNew(FieldName) = kojSonekiKamokuRow.Item("KanjoKingaku")
                            Else
                                drNew(FieldName) = NullReplace.NDec(drNew(FieldName)) + NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku"))
                            End If

                            If Array.IndexOf(notGetAry, kojSonekiKamokuRow.Renban) >= 0 Then
                                getName = "FudosanKazeiName" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString
                                If NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku")) <> 0 AndAlso NullReplace.NStr(drNew(getName)) = "" Then
                                    drNew(getName) = RTrim(NullReplace.NStr(kojSonekiKamokuRow.Item("KanjoName")))
                                End If
                            End If
                        End If
                    Next
                Case "5"
                    ' Kind "5" layout: 12 appears at Renban 8 and Renban 14, so FudosanKazei12A is
                    ' their sum; for example amounts 1000 and 250 give 1250. Renban 4 maps to -1.
                    noLoopAry = New Integer() {1, 2, 3, -1, 4, 11, 8, 12, 10, 9 _
                                                    , 5, 6, 7, 12, 13, 14, 15}
                    ' Renban 8 and 14 both name column FudosanKazeiName12, so the first of them
                    ' with a non-zero amount supplies the name.
                    notGetAry = New Integer() {3, 8, 14}
                    For Each kojSonekiKamokuRow In FromData.T_KojSonekiKamoku
                        If (1 <= kojSonekiKamokuRow.Renban AndAlso kojSonekiKamokuRow.Renban <= 17) Then
                            ' Skips Renban 4 explicitly, since its -1 entry would otherwise build
                            ' the column name FudosanKazei-1A.
                            If kojSonekiKamokuRow.Renban = 4 Then
                                Continue For
                            End If
                            FieldName = "FudosanKazei" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString & "A"

                            If Array.IndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) = Array.LastIndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) Then
                                drNew(FieldName) = kojSonekiKamokuRow.Item("KanjoKingaku")
                            Else
                                drNew(FieldName) = NullReplace.NDec(drNew(FieldName)) + NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku"))
                            End If

                            If Array.IndexOf(notGetAry, kojSonekiKamokuRow.Renban) >= 0 Then
                                getName = "FudosanKazeiName" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString
                                If NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku")) <> 0 AndAlso NullReplace.NStr(drNew(getName)) = "" Then
                                    drNew(getName) = RTrim(NullReplace.NStr(kojSonekiKamokuRow.Item("KanjoName")))
                                End If
                            End If
                        End If
                    Next

                Case Else
                    Me.Result.Message = "申告書種類区分の値に誤りがあります。" & shinkokushoShuruiKbn
                    Return False
            End Select

            Select Case yoshikiKbn
                Case "0"
                    ds.Tables("T_ShzFudosanKazei").Rows.Add(drNew)
                Case "4", "5", "6"
                    ds.Tables(tableName).Rows.Add(drNew)

                Case Else
                    If fuhyoYoshikiKbn.Equals("0") = True Then
                        ds.Tables("T_ShzV272FudosanKazei").Rows.Add(drNew)

                    ElseIf fuhyoYoshikiKbn.Equals("1") = True Then
                        ' As in the Jigyo mapping, the "1" variant sets FudosanKazeiZeiTekiyoKbn
                        ' to "0" before adding.
                        drNew("FudosanKazeiZeiTekiyoKbn") = "0"
                        ds.Tables("T_Shz8perFudosanKazei").Rows.Add(drNew)
                    End If
            End Select

            ' Adds this client's row to the shared ToData.
            ToData.Merge(ds)
            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 所得税申告書（農業所得用）データセット
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shinkokushoShuruiKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetShzNogyoKazeiData(ByVal userContext As Framework.Data.UserContextData, ByVal shinkokushoShuruiKbn As String, ByVal yoshikiKbn As String, ByVal fuhyoYoshikiKbn As String) As Boolean
        Dim ds As DataSet
        Dim drNew As DataRow
        Dim FieldName As String
        Dim getName As String
        Dim noLoopAry As Integer()
        Dim notGetAry As Integer()
        Dim kojSonekiKamokuRow As Shz.Data2005.KojSonekiKamokuData.T_KojSonekiKamokuRow

        Dim tableName As String
        Try
            tableName = String.Empty
            Select Case yoshikiKbn
                Case "0"    'V2.26
                    ds = New Shz.Data2005.ShzNogyoKazeiData
                    drNew = DirectCast(ds, Shz.Data2005.ShzNogyoKazeiData).T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow()
                Case "4", "5"   '10%
                    ds = New Shz.Data2005.Shz10PerKazeiNogyoData
                    tableName = DirectCast(ds, Shz.Data2005.Shz10PerKazeiNogyoData).T_Shz10PerKazeiNogyo.TableName
                    drNew = DirectCast(ds, Shz.Data2005.Shz10PerKazeiNogyoData).T_Shz10PerKazeiNogyo.NewT_Shz10PerKazeiNogyoRow()

                Case "6"
                    ds = New Shz.Data2005.ShzVR060KazeiNogyoData
                    tableName = DirectCast(ds, Shz.Data2005.ShzVR060KazeiNogyoData).T_ShzVR060KazeiNogyo.TableName
                    drNew = DirectCast(ds, Shz.Data2005.ShzVR060KazeiNogyoData).T_ShzVR060KazeiNogyo.NewT_ShzVR060KazeiNogyoRow()

                Case Else
                    If fuhyoYoshikiKbn.Equals("0") = True Then
                        ds = New Shz.Data2005.ShzV272NogyoKazeiData
                        drNew = DirectCast(ds, Shz.Data2005.ShzV272NogyoKazeiData).T_ShzV272NogyoKazei.NewT_ShzV272NogyoKazeiRow()

                    ElseIf fuhyoYoshikiKbn.Equals("1") = True Then
                        ds = New Shz.Data2005.Shz8perNogyoKazeiData
                        drNew = DirectCast(ds, Shz.Data2005.Shz8perNogyoKazeiData).T_Shz8perNogyoKazei.NewT_Shz8perNogyoKazeiRow()
                    End If
            End Select


            FieldName = String.Empty
            getName = String.Empty
            drNew("JimushoID") = userContext.JimushoID
            drNew("NaibuID") = userContext.Komonsaki.NaibuID
            drNew("LastUpdateUserID") = UserId

            Select Case shinkokushoShuruiKbn
                Case "3"
                    ' Kind "3" layout: there is no 26 in the array, and Renban 28 and 29 both map
                    ' to 29, so NogyoKazei29A is their sum; Renban 26 fills NogyoKazei27A.
                    noLoopAry = New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10 _
                                    , 11, 12, 13, 14, 15, 16, 17, 18, 19, 20 _
                                    , 21, 22, 23, 24, 25, 27, 28, 29, 29, 30 _
                                    , 31, 32, 33, 34, 35, 36}
                    ' Names are copied for Renban 26 to 29, landing in NogyoKazeiName27, 28 and
                    ' 29; the last two Renban share column 29.
                    notGetAry = New Integer() {26, 27, 28, 29}
                    For Each kojSonekiKamokuRow In FromData.T_KojSonekiKamoku
                        If (1 <= kojSonekiKamokuRow.Renban AndAlso kojSonekiKamokuRow.Renban <= 36) Then
                            ' Renban 2 goes to NogyoKazei2KajiA instead of NogyoKazei2A; its
                            ' mapped number 2 is unique, so it is assigned directly.
                            If kojSonekiKamokuRow.Renban = 2 Then
                                FieldName = "NogyoKazei2KajiA"
                            Else
                                FieldName = "NogyoKazei" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString & "A"
                            End If

                            If Array.IndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) = Array.LastIndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) Then
                                drNew(FieldName) = kojSonekiKamokuRow.Item("KanjoKingaku")
                            Else
                                drNew(FieldName) = NullReplace.NDec(drNew(FieldName)) + NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku"))
                            End If

                            If Array.IndexOf(notGetAry, kojSonekiKamokuRow.Renban) >= 0 Then
                                getName = "NogyoKazeiName" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString
                                If NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku")) <> 0 AndAlso NullReplace.NStr(drNew(getName)) = "" Then
                                    drNew(getName) = RTrim(NullReplace.NStr(kojSonekiKamokuRow.Item("KanjoName")))
                                End If
                            End If
                        End If
                    Next
                Case "7"
                    ' Kind "7" layout: reordered from Renban 8 on, with Renban 29 and 30 both
                    ' mapping to 29 and summed into NogyoKazei29A; for example Renban 8 fills
                    ' NogyoKazei22A and Renban 13 fills NogyoKazei8A.
                    noLoopAry = New Integer() {1, 2, 3, 4, 5, 6, 7, 22, 24, 20 _
                                    , 26, 23, 8, 9, 10, 11, 12, 13, 14, 15 _
                                    , 16, 17, 18, 19, 21, 25, 27, 28, 29, 29 _
                                    , 30, 32, 33, 34}
                    ' Names are copied for Renban 27 to 30, landing in NogyoKazeiName27, 28 and
                    ' 29.
                    notGetAry = New Integer() {27, 28, 29, 30}
                    For Each kojSonekiKamokuRow In FromData.T_KojSonekiKamoku
                        ' The 1 to 34 range matches the 34 entries of this array, as 1 to 36
                        ' matches the kind "3" array.
                        If (1 <= kojSonekiKamokuRow.Renban AndAlso kojSonekiKamokuRow.Renban <= 34) Then
                            If kojSonekiKamokuRow.Renban = 2 Then
                                FieldName = "NogyoKazei2KajiA"
                            Else
                                FieldName = "NogyoKazei" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString & "A"
                            End If

                            If Array.IndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) = Array.LastIndexOf(noLoopAry, noLoopAry(kojSonekiKamokuRow.Renban - 1)) Then
                                drNew(FieldName) = kojSonekiKamokuRow.Item("KanjoKingaku")
                            Else
                                drNew(FieldName) = NullReplace.NDec(drNew(FieldName)) + NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku"))
                            End If

                            If Array.IndexOf(notGetAry, kojSonekiKamokuRow.Renban) >= 0 Then
                                getName = "NogyoKazeiName" & noLoopAry(kojSonekiKamokuRow.Renban - 1).ToString
                                If NullReplace.NDec(kojSonekiKamokuRow.Item("KanjoKingaku")) <> 0 AndAlso NullReplace.NStr(drNew(getName)) = "" Then
                                    drNew(getName) = RTrim(NullReplace.NStr(kojSonekiKamokuRow.Item("KanjoName")))
                                End If
                            End If
                        End If
                    Next
                Case Else
                    Me.Result.Message = "申告書種類区分の値に誤りがあります。" & shinkokushoShuruiKbn
                    Return False
            End Select

            Select Case yoshikiKbn
                Case "0"
                    ds.Tables("T_ShzNogyoKazei").Rows.Add(drNew)
                Case "4", "5", "6"
                    ds.Tables(tableName).Rows.Add(drNew)

                Case Else
                    If fuhyoYoshikiKbn.Equals("0") = True Then
                        ds.Tables("T_ShzV272NogyoKazei").Rows.Add(drNew)

                    ElseIf fuhyoYoshikiKbn.Equals("1") = True Then
                        ' The "1" variant sets NogyoKazeiZeiTekiyoKbn to "0" as in the other
                        ' mappings.
                        drNew("NogyoKazeiZeiTekiyoKbn") = "0"
                        ds.Tables("T_Shz8perNogyoKazei").Rows.Add(drNew)
                    End If
            End Select


            ' Adds this client's row to ToData.
            ToData.Merge(ds)
            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 計算
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcData(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
        Try
            ' ToData is merged into the data loaded by SelectCalcData, so the imported rows sit
            ' beside the stored tables when the calculation reads them.
            ds.Merge(ToData)
            Dim clac As New ShzCalcLogic
            ' KazeiKbn from the first M_CmmKomonsakiInfo row chooses KaniAll for "1" and IppanAll
            ' for anything else; a missing row makes Rows(0) throw.
            If NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KazeiKbn")) = "1" Then
                ds = clac.KaniAll(userContext, ds)
            Else
                ds = clac.IppanAll(userContext, ds)
            End If

            Return ds
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' データの更新
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Public Sub InsertData(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction)
        Try
            ' Collects the DAC objects whose tables are rewritten; which ones depends on
            ' ShinkokushoYoshikiKbn and KazeiKbn read from the merged dataset.
            Dim list As New ArrayList
            Dim kazeiKbn As String
            Dim shinkokushoshurui As String = NullReplace.NStr(ds.Tables("T_ShzBase").Rows(0).Item("ShinkokushoYoshikiKbn"))
            kazeiKbn = NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KazeiKbn"))


            ' Read from the T_ShzBase row in ds, that is, the data loaded by SelectCalcData rather
            ' than the value ShzZaiInyo read at the start.
            Dim shinkokushoYoshikiKbn As String = NullReplace.NStr(ds.Tables("T_ShzBase").Rows(0).Item("ShinkokushoYoshikiKbn"))

            ' Kind "0" rewrites the base income and purchase tables plus either the KazeiKbn "1"
            ' set or the other set.
            If shinkokushoYoshikiKbn = "0" Then
                list.Add(New ShzJigyoKazeiDac)
                list.Add(New ShzNogyoKazeiDac)
                list.Add(New ShzFudosanKazeiDac)
                list.Add(New ShzKazeiUriageDac)
                list.Add(New ShzKazeiShiireDac)
                list.Add(New ShzShiireKojoDac)

                If NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KazeiKbn")) = "1" Then
                    list.Add(New ShzFhyo5KaniDac)       '４１号４号（５号）
                    list.Add(New ShzShinkokushoKaniDac)     '確定申告書（所得税(一般)３.簡易用)
                Else
                    list.Add(New ShzFhyo2IppanDac)      '４２号４号（２号）付表２（（一）から（四）まで。
                    list.Add(New ShzShinkokushoIppanDac)        '確定申告書（所得税(一般)２.一般用)
                    list.Add(New ShzKanpuShiireKingakuDac)      '還付税額の計算書(一般用４号)
                End If

            ElseIf shinkokushoYoshikiKbn = "6" Then
                list.Add(New ShzVR051Fhyo6xDac)
                list.Add(New ShzVR060KazeiJigyoDac)
                list.Add(New ShzVR060KazeiNogyoDac)
                list.Add(New ShzVR060KazeiFudosanDac)
                list.Add(New ShzVR060KazeiUriageDac)
                list.Add(New ShzVR060KazeiShiireDac)
                list.Add(New Shz10PerKazeihyojunDac)                '   ’課税標準の計算書（一般用）
                list.Add(New Shz10PerT05x01xDac)                    '   ’課税標準の計算書（一般用）


                ' Kinds "6", "5" and "4" use the kazeiKbn read above; "6" uses the VR060 income
                ' tables, while "5" and "4" use the 10Per ones.
                If "1".Equals(kazeiKbn) = True Then

                    list.Add(New Shz10PerFhyo4_1KaniDac)                '   ’４号　④第一表（３号）
                    list.Add(New Shz10PerFhyo4_2KaniDac)                '   ’４号　④第二表（４号）
                    list.Add(New Shz10PerFhyo5_1KaniDac)                '   ’５号　④第一表（３号）
                    list.Add(New Shz10PerFhyo5_2KaniDac)                '   ’５号　④第二表（４号）
                    list.Add(New ShzVR051ShinkokushoKaniDac)            '   ’６号　②確定申告書（所得税）（簡易用）
                    list.Add(New ShzVR030Fhyo4_3KaniDac)                '   ’４号　⑥第三表（６号）
                    list.Add(New ShzVR030Fhyo5_3KaniDac)                '   ’５号　⑥第三表（６号）
                Else
                    list.Add(New Shz10PerT05x02xDac)                    '   ’課税標準の計算書（一般用）
                    list.Add(New Shz10PerFhyo1_1IppanDac)               '   ’１号　⑥第一表（２号）
                    list.Add(New Shz10PerFhyo1_2IppanDac)               '   ’１号　⑥第二表（３号）
                    list.Add(New ShzVR051ShinkokushoIppanDac)           '   ’６号　②確定申告書（所得税（一般用）
                    list.Add(New ShzVR030Fhyo1_3IppanDac)               '   ’１号　⑤第三表（８号）
                    list.Add(New ShzVR051Fhyo2_1IppanDac)               '   '２号　④第一表（２号）
                    list.Add(New ShzVR051Fhyo2_2IppanDac)               '   '２号　④第二表（３号）
                    list.Add(New ShzVR051Fhyo2_3IppanDac)               '   '２号　⑤第三表（８号）
                End If

            ElseIf shinkokushoYoshikiKbn = "5" Then
                list.Add(New Shz10PerKazeiJigyoDac)
                list.Add(New Shz10PerKazeiNogyoDac)
                list.Add(New Shz10PerKazeiFudosanDac)
                list.Add(New Shz10PerKazeiUriageDac)
                list.Add(New Shz10PerKazeiShiireDac)
                list.Add(New Shz10PerKazeihyojunDac)                '   ’課税標準の計算書（一般用）
                list.Add(New Shz10PerT05x01xDac)                    '   ’課税標準の計算書（一般用）

                If "1".Equals(kazeiKbn) = True Then
                    list.Add(New Shz10PerFhyo4_1KaniDac)                '   ’４号　④第一表（３号）
                    list.Add(New Shz10PerFhyo4_2KaniDac)                '   ’４号　④第二表（４号）
                    list.Add(New Shz10PerFhyo5_1KaniDac)                '   ’５号　④第一表（３号）
                    list.Add(New Shz10PerFhyo5_2KaniDac)                '   ’５号　④第二表（４号）
                    list.Add(New Shz10PerShinkokushoKaniDac)            '   ’確定申告書（所得税(１０％特例)簡易用)
                    list.Add(New ShzVR030Fhyo4_3KaniDac)                '   ’４号　⑥第三表（６号）
                    list.Add(New ShzVR030Fhyo5_3KaniDac)                '   ’５号　⑥第三表（６号）

                Else
                    list.Add(New Shz10PerT05x02xDac)                    '   ’課税標準の計算書（一般用）
                    list.Add(New Shz10PerT05x03xDac)                    '   ’課税標準の計算書（一般用）
                    list.Add(New Shz10PerFhyo1_1IppanDac)               '   ’１号　⑥第一表（２号）
                    list.Add(New Shz10PerFhyo1_2IppanDac)               '   ’１号　⑥第二表（３号）
                    list.Add(New Shz10PerShinkokushoIppanDac)           '   ’確定申告書（所得税(１０％特例)一般用)
                    list.Add(New ShzVR030Fhyo1_3IppanDac)               '   '１号　⑤第三表（８号）
                    list.Add(New ShzVR030Fhyo2_1IppanDac)               '   '２号　④第一表（２号）
                    list.Add(New ShzVR030Fhyo2_2IppanDac)               '   '２号　④第二表（３号）
                    list.Add(New ShzVR030Fhyo2_3IppanDac)               '   '２号　⑤第三表（８号）
                End If

            ElseIf shinkokushoYoshikiKbn = "4" Then
                list.Add(New Shz10PerKazeiJigyoDac)
                list.Add(New Shz10PerKazeiNogyoDac)
                list.Add(New Shz10PerKazeiFudosanDac)
                list.Add(New Shz10PerKazeiUriageDac)
                list.Add(New Shz10PerKazeiShiireDac)
                list.Add(New Shz10PerKazeihyojunDac)                '   ’課税標準の計算書（一般用）
                list.Add(New Shz10PerT05x01xDac)                    '   ’課税標準の計算書（一般用）
                If "1".Equals(kazeiKbn) = True Then
                    list.Add(New Shz10PerFhyo4_1KaniDac)                '   ’４９号　④第一表（３号）
                    list.Add(New Shz10PerFhyo4_2KaniDac)                '   ’４９号　④第二表（４号）
                    list.Add(New Shz10PerFhyo5_1KaniDac)                '   ’５２号　④第一表（３号）
                    list.Add(New Shz10PerFhyo5_2KaniDac)                '   ’５２号　④第二表（４号）
                    list.Add(New Shz10PerShinkokushoKaniDac)            '   ’確定申告書（所得税(１０％特例)簡易用)
                Else
                    list.Add(New Shz10PerT05x02xDac)                    '   ’課税標準の計算書（一般用）
                    list.Add(New Shz10PerT05x03xDac)                    '   ’課税標準の計算書（一般用）
                    list.Add(New Shz10PerFhyo1_1IppanDac)               '   ’４９号　⑥第一表（２号）
                    list.Add(New Shz10PerFhyo1_2IppanDac)               '   ’４９号　⑥第二表（３号）
                    list.Add(New Shz10PerFhyo2_1IppanDac)               '   '５０号　④第一表（２号）
                    list.Add(New Shz10PerFhyo2_2IppanDac)               '   '５０号　④第二表（３号）
                    list.Add(New Shz10PerShinkokushoIppanDac)           '   '確定申告書（所得税(１０％特例)一般用)
                End If

            Else


                ' Any other kind, including empty, lands here: FuhyoYoshikiKbn "0" selects the
                ' V272 income tables and any other value the 8per ones.
                If NullReplace.NStr(ds.Tables("T_ShzBase").Rows(0).Item("FuhyoYoshikiKbn")).Equals("0") = True Then
                    list.Add(New ShzV272JigyoKazeiDac)
                    list.Add(New ShzV272NogyoKazeiDac)
                    list.Add(New ShzV272FudosanKazeiDac)
                    list.Add(New ShzV272KazeiUriageDac)
                    list.Add(New ShzV272KazeiShiireDac)
                Else
                    list.Add(New Shz8perJigyoKazeiDac)
                    list.Add(New Shz8perNogyoKazeiDac)
                    list.Add(New Shz8perFudosanKazeiDac)
                    list.Add(New Shz8perKazeiUriageDac)
                    list.Add(New Shz8perKazeiShiireDac)
                End If


                ' For KazeiKbn "1", kind "1" adds the 8per simplified forms and other kinds the
                ' 6Shu ones; otherwise kind "3" adds the V272 general forms and other kinds the
                ' 8per ones.
                If NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KazeiKbn")) = "1" Then

                    list.Add(New Shz8perFhyo4KaniDac)   '第四表（平成１７年分以降用）（兼用）（４号）
                    If NullReplace.NStr(ds.Tables("T_ShzBase").Rows(0).Item("ShinkokushoYoshikiKbn")) = "1" Then
                        list.Add(New Shz8perFhyo5KaniDac)           '４１号６号（３号）
                        list.Add(New Shz8perFhyo5_2KaniDac)         '４１号６号（５号）
                        list.Add(New Shz8perShinkokushoKaniDac)     '確定申告書（所得税(８％特例)３.簡易用)
                    Else
                        list.Add(New Shz6ShuFhyo5KaniDac)
                        list.Add(New Shz6ShuFhyo5_2KaniDac)
                        list.Add(New Shz6ShuShinkokushoKaniDac)
                    End If

                Else
                    list.Add(New ShzKanpuShiireKingakuDac)
                    If NullReplace.NStr(ds.Tables("T_ShzBase").Rows(0).Item("ShinkokushoYoshikiKbn")).Equals("3") = True Then
                        list.Add(New ShzV272Fhyo1IppanDac)      '第一表
                        list.Add(New ShzV272Fhyo2IppanDac)      '第二表
                        list.Add(New ShzV272Fhyo2_2IppanDac)      '第二表
                        list.Add(New ShzV272ShinkokushoIppanDac)        '確定申告書（所得税(一般)２.一般用)
                        list.Add(New ShzV272TokuKazeiShiireDac)     '課税仕入の控除の関する計算書
                    Else
                        list.Add(New Shz8perFhyo1IppanDac)          '第一表
                        list.Add(New Shz8perFhyo2IppanDac)          '第二表
                        list.Add(New Shz8perFhyo2_2IppanDac)        '第二表
                        list.Add(New Shz8perShinkokushoIppanDac)    '確定申告書（所得税(８％特例)２.一般用)
                    End If
                End If

            End If


            ' Each list item must implement ShzDacInterface; the For Each cast throws otherwise,
            ' which rolls back the import in ShzZaiInyo.
            Dim dac As ShzDacInterface

            For Each dac In list
                ' For each DAC, DeleteInfo runs before InsertInfo, both for the user context's
                ' client and both given con and trans, so they reach the commit in ShzZaiInyo
                ' together or meet the same rollback.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, 2005)
                dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ds, con, trans, 2005)
            Next
        Catch ex As Exception
            Throw ex
        End Try


    End Sub

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectCalcData(ByVal userContext As Framework.Data.UserContextData, ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction) As DataSet
        Try
            ' Lists DACs for all form kinds at once, not only the kind in use; their results are
            ' merged into the one dataset that CalcData and InsertData read.
            Dim list As New ArrayList

            list.Add(New ShzKomonsakiInfoDac)
            list.Add(New ShzBaseDac)
            list.Add(New ShzJigyoKazeiDac)
            list.Add(New ShzNogyoKazeiDac)
            list.Add(New ShzFudosanKazeiDac)
            list.Add(New ShzKazeiUriageDac)
            list.Add(New ShzKazeiShiireDac)
            list.Add(New ShzShiireKojoDac)
            list.Add(New ShzShiireKojoHojinDac)
            list.Add(New ShzKanpuShiireKingakuDac)
            list.Add(New ShzFhyo2IppanDac)
            list.Add(New ShzFhyo5KaniDac)
            list.Add(New ShzShinkokushoIppanDac)
            list.Add(New ShzShinkokushoKaniDac)
            list.Add(New Shz8perFhyo1IppanDac)
            list.Add(New Shz8perFhyo2IppanDac)
            list.Add(New Shz8perFhyo2_2IppanDac)
            list.Add(New Shz8perFhyo4KaniDac)
            list.Add(New Shz8perFhyo5KaniDac)
            list.Add(New Shz8perFhyo5_2KaniDac)
            list.Add(New Shz8perShinkokushoIppanDac)
            list.Add(New Shz8perShinkokushoKaniDac)
            list.Add(New Shz8perJigyoKazeiDac)  '8%事業所得
            list.Add(New Shz8perNogyoKazeiDac)  '8%農業所得
            list.Add(New Shz8perFudosanKazeiDac) '8%不動産所得
            list.Add(New Shz8perKazeiUriageDac) '8%課税売上げ
            list.Add(New Shz8perKazeiShiireDac) '8%課税仕入れ

            list.Add(New Shz6ShuShinkokushoKaniDac)
            list.Add(New Shz6ShuFhyo5KaniDac)
            list.Add(New Shz6ShuFhyo5_2KaniDac)

            '"集計ロジック"[v.2.02]
            list.Add(New ShzV272JigyoKazeiDac)      '（６％）事業所得
            list.Add(New ShzV272NogyoKazeiDac)      '（６％）農業所得
            list.Add(New ShzV272FudosanKazeiDac)    '（６％）不動産所得
            list.Add(New ShzV272KazeiUriageDac)     '（６％）課税売上げ
            list.Add(New ShzV272KazeiShiireDac)     '（６％）課税仕入れ
            list.Add(New ShzV272Fhyo1IppanDac)     '（６％）第一表 
            list.Add(New ShzV272Fhyo2IppanDac)     '（６％）第二表 
            list.Add(New ShzV272Fhyo2_2IppanDac)     '（６％）第二表 
            list.Add(New ShzV272ShinkokushoIppanDac)    '（６％）確定申告書（所得税(一般)２.一般用) 
            list.Add(New ShzV272TokuKazeiShiireDac)

            '集計ロジック　v2.25
            list.Add(New Shz10PerShinkokushoIppanDac)
            list.Add(New Shz10PerFhyo1_1IppanDac)
            list.Add(New Shz10PerFhyo1_2IppanDac)
            list.Add(New Shz10PerFhyo2_1IppanDac)
            list.Add(New Shz10PerFhyo2_2IppanDac)
            list.Add(New Shz10PerShinkokushoKaniDac)
            list.Add(New Shz10PerFhyo4_1KaniDac)
            list.Add(New Shz10PerFhyo4_2KaniDac)
            list.Add(New Shz10PerFhyo5_1KaniDac)
            list.Add(New Shz10PerFhyo5_2KaniDac)
            list.Add(New Shz10PerKazeihyojunDac)
            list.Add(New Shz10PerT05x01xDac)
            list.Add(New Shz10PerT05x02xDac)
            list.Add(New Shz10PerT05x03xDac)
            list.Add(New Shz10PerKazeiJigyoDac)
            list.Add(New Shz10PerKazeiNogyoDac)
            list.Add(New Shz10PerKazeiFudosanDac)
            list.Add(New Shz10PerKazeiUriageDac)
            list.Add(New Shz10PerKazeiShiireDac)


            list.Add(New ShzVR030Fhyo1_3IppanDac)
            list.Add(New ShzVR030Fhyo2_1IppanDac)
            list.Add(New ShzVR030Fhyo2_2IppanDac)
            list.Add(New ShzVR030Fhyo2_3IppanDac)
            list.Add(New ShzVR030Fhyo4_3KaniDac)
            list.Add(New ShzVR030Fhyo5_3KaniDac)

            list.Add(New ShzVR051ShinkokushoIppanDac)
            list.Add(New ShzVR051ShinkokushoKaniDac)
            list.Add(New ShzVR051Fhyo2_1IppanDac)    '(7.5%)1号付表2（1）
            list.Add(New ShzVR051Fhyo2_2IppanDac)    '(7.5%)1号付表2（2）
            list.Add(New ShzVR051Fhyo2_3IppanDac)    '(7.5%)1号付表2（3）

            list.Add(New ShzVR051Fhyo6xDac)

            list.Add(New ShzVR060KazeiJigyoDac)         '(7.8%)6号　課税所得　事業所得
            list.Add(New ShzVR060KazeiNogyoDac)         '(7.8%)6号　課税売上げ　農業所得
            list.Add(New ShzVR060KazeiFudosanDac)       '(7.8%)6号　課税売上げ　不動産所得
            list.Add(New ShzVR060KazeiUriageDac)        '(7.8%)6号　課税売上げ
            list.Add(New ShzVR060KazeiShiireDac)        '(7.8%)6号　課税仕入れ

            Dim ds As New DataSet
            Dim dac As ShzDacInterface
            For Each dac In list
                ' Each read passes Nothing for connection and transaction and 2005 as the version,
                ' and Merge combines tables of the same name into ds.
                ds.Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 2005))
            Next

            ' The caller relies on ds holding T_ShzBase and M_CmmKomonsakiInfo rows, because
            ' CalcData and InsertData read Rows(0) of both.
            Return ds

        Catch ex As Exception
            Throw ex
        End Try

    End Function


End Class
