' Works out how a Komonsaki's tax amounts are classified, writes one return amount into the
' EigyoSeiseki record, and builds a new DataSet of Shz tables for a new Komonsaki context from an
' old one. TransferHojinKojinCommon drives the transfer. It passes newDs through a fixed chain of
' Transfer functions that add tables to it. It then runs Convert steps, chosen by comparing the
' old and new ShinkokushoYoshikiKbn values in T_ShzBase. The Transfer functions shown here add one
' table to the DataSet they receive and return that same DataSet, so callers must reassign it.
' SetEigyoSeisekiShohizei reads M_CmmKomonsakiInfo, T_ShzBase and one return table from a DataSet,
' and writes inside the caller's connection and transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

Partial Public Class ShzCommonLogic

    ''' <summary>
    ''' Sets KeiriHoshikiKbn and its label. If no matching Zai context is found, the result depends
    ''' only on ShohizeiShoriHoho. Otherwise it depends on whether the Zai basic-info data has rows
    ''' and, if it has, on ShohizeiShoriHoho together with DirectDebitKbn. komonsakiInfoData must
    ''' hold at least one M_CmmKomonsakiInfo row, because row 0 is read without a count check.
    ''' </summary>
    Public Function GetKeiriHoshiki(ByVal userContext As UserContextData, _
                    ByVal komonsakiInfoData As ShzKomonsakiInfoData) As ShzKeiriHoshikiResultData
        Try
            Dim shzKeiriHoshikiResultData As New ShzKeiriHoshikiResultData
            Dim fwkKomonsakiUtilLogic As New FwkKomonsakiUtilLogic
            Dim newUserContext As UserContextData

            ' The fiscal-year match for the "Zai" subsystem runs on the copy returned by
            ' Copy2NewUserContext, not on userContext. It may return Nothing, which the next test
            ' handles.
            newUserContext = fwkKomonsakiUtilLogic.Copy2NewUserContext(userContext)
            newUserContext = fwkKomonsakiUtilLogic.GetSubSystemUserContextbyJigyoNendoisMatch(newUserContext, "Zai")

            ' Nothing means no matching Zai context. ShohizeiShoriHoho "0" then gives Kbn "1" with
            ' (税抜), and any other value gives Kbn "2" with (税込).
            If IsNothing(newUserContext) Then
                '③に顧問先の申告方式が存在しない場合、申告用基本情報](CmmKomonsakiInfo).消費税処理方法が"0"
                If komonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho = "0" Then
                    shzKeiriHoshikiResultData.KeiriHoshikiKbn = "1"
                    shzKeiriHoshikiResultData.KeiriHoshikiName = "(税抜)"
                Else
                    shzKeiriHoshikiResultData.KeiriHoshikiKbn = "2"
                    shzKeiriHoshikiResultData.KeiriHoshikiName = "(税込)"
                End If
            Else
                ' The logic class is created from an assembly name and a class name and held as
                ' Object. A wrong name in either string fails only at run time. The returned value
                ' must be a DataSet, or the DirectCast throws.
                Dim zaiFwBasicInfoLogic As Object = InstanceUtil.CreateInstance( _
                   "Zai.Fw.BusinessLogic.dll", "ZaiFwBasicInfoLogic")

                Dim dataSet As DataSet = DirectCast( _
                                InstanceUtil.ExcuteInstanceMethod(zaiFwBasicInfoLogic _
                                                                 , "GetBasicInfoData" _
                                                                 , newUserContext), DataSet)

                ' An empty M_ZaiBasicInfo table gives Kbn "0" with an empty label, which differs
                ' from both taxed labels. The table must exist in the returned DataSet, because
                ' looking up a missing name returns Nothing.
                If dataSet.Tables("M_ZaiBasicInfo").Rows.Count = 0 Then
                    shzKeiriHoshikiResultData.KeiriHoshikiKbn = "0"
                    shzKeiriHoshikiResultData.KeiriHoshikiName = ""
                Else
                    ''③に顧問先の申告方式が存在する場合
                    ''Iif([申告方式）](.消費税処理方法 = 1 Or [申告基本情報](.消費税処理方法 = 2), [財務処理]．[申告方式）]．口座振替固定額金額, 0)＝0
                    If komonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho = "1" _
                        OrElse komonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho = "2" Then
                        If NStr(dataSet.Tables(0).Rows(0)("DirectDebitKbn")) = "0" Then
                            shzKeiriHoshikiResultData.KeiriHoshikiKbn = "2"
                            shzKeiriHoshikiResultData.KeiriHoshikiName = "(税込)"
                            Exit Try
                        End If
                    End If

                    ' Reached when ShohizeiShoriHoho is neither "1" nor "2", or when
                    ' DirectDebitKbn is not "0". For example, ShohizeiShoriHoho "1" with
                    ' DirectDebitKbn "1" ends here with Kbn "1" and (税抜).
                    shzKeiriHoshikiResultData.KeiriHoshikiKbn = "1"
                    shzKeiriHoshikiResultData.KeiriHoshikiName = "(税抜)"
                End If
            End If

            Return shzKeiriHoshikiResultData
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Passes one amount from a return table in ds to UpdateInfoShohizei for newNaibuID and the
    ''' term number Kisu. The caller's connection and transaction are handed through unchanged.
    ''' </summary>
    Public Sub SetEigyoSeisekiShohizei(ByVal userContext As UserContextData _
                                     , ByVal newNaibuID As Integer _
                                     , ByVal ds As DataSet _
                                     , ByVal con As SqlConnection _
                                     , ByVal trans As SqlTransaction)

        ' Row 0 of M_CmmKomonsakiInfo and row 0 of T_ShzBase must exist, since both are read
        ' without a count check.
        Dim kisu As Integer = NInt(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Kisu"))
        Dim kazeiKbn As String = NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn"))
        Dim shinkokushoYoshikiKbn As String = NStr(ds.Tables("T_ShzBase").Rows(0)("ShinkokushoYoshikiKbn"))
        Dim tableName As String
        Dim columnName As String

        ' A Kisu of zero ends the method before any table is chosen, so no update is issued.
        If kisu = 0 Then
            Exit Sub
        End If

        '旧ソースでは以下すべてが簡易の場合、（VR030以外）４項目だった。
        If kazeiKbn = "0" Then
            ' KazeiKbn "0" also skips the update. "1" selects the Kani tables and column, and
            ' every other value selects the Ippan ones.
            Exit Sub
        ElseIf kazeiKbn = "1" Then
            ' The grouping differs from the Ippan branch: "1" alone maps to the 8per table, while
            ' "2" and "3" share the 6Shu table. Any value not listed, such as "6", falls to the
            ' VR051 table. Example: "4" reads KaniKingaku26 from T_Shz10PerShinkokushoKani.
            Select Case shinkokushoYoshikiKbn
                Case "0"
                    tableName = "T_ShzShinkokushoKani"
                Case "1"
                    tableName = "T_Shz8perShinkokushoKani"
                Case "2", "3"
                    tableName = "T_Shz6ShuShinkokushoKani"
                Case "4", "5"
                    tableName = "T_Shz10PerShinkokushoKani"
                Case Else
                    tableName = "T_ShzVR051ShinkokushoKani"
            End Select

            ' Every Kani table is read through the same column name, so only the table choice
            ' varies.
            columnName = "KaniKingaku26"
        Else
            ' Here "1" and "2" share the 8per table and "3" alone maps to V272. Example: KazeiKbn
            ' "2" with format "3" reads IppanKingaku26 from T_ShzV272ShinkokushoIppan.
            Select Case shinkokushoYoshikiKbn
                Case "0"
                    tableName = "T_ShzShinkokushoIppan"
                Case "1", "2"
                    tableName = "T_Shz8perShinkokushoIppan"
                Case "3"
                    tableName = "T_ShzV272ShinkokushoIppan"
                Case "4", "5"
                    tableName = "T_Shz10PerShinkokushoIppan"
                Case Else
                    tableName = "T_ShzVR051ShinkokushoIppan"
            End Select

            columnName = "IppanKingaku26"
        End If

        Dim comm As New ShzKomonsakiEigyoSeisekiDac
        ' ds must contain the chosen table with a row 0. The cell is passed as the raw object, so
        ' a DBNull amount reaches UpdateInfoShohizei as DBNull.
        comm.UpdateInfoShohizei(userContext.JimushoID _
                               , newNaibuID _
                               , kisu _
                               , ds.Tables(tableName).Rows(0)(columnName) _
                               , userContext.User.UserID _
                               , con _
                               , trans _
                               , 0)
    End Sub

    ''' <param name="isKojin">Trueなら個人、Falseなら法人</param>
    Public Function TransferHojinKojinCommon(ByVal userContext As UserContextData, _
                                   ByVal newUserContext As UserContextData, _
                                   ByVal oldDs As DataSet, _
                                   ByVal newDs As DataSet, _
                                   ByVal isKojin As Boolean) As DataSet
        '基本
        newDs = TransferShzBase(userContext, newUserContext, oldDs, newDs)

        ' TransferShzBase has already added T_ShzBase to newDs. The format check at the end of
        ' this function reads that table, so TransferShzBase must run before the check.
        newDs = TransferShzKanpuMeisaisho(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        ' isKojin affects only how many ShiireKingaku rows are created: 13 when True, 10 when
        ' False.
        newDs = TransferShzKanpuShiireKingaku(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs, isKojin)

        ' The calls run in the listed order, grouped by format family: 8per, 6Shu, V272, Nofusho,
        ' 10Per, VR030, VR051, VR060. Some receive only the new NaibuID and others the whole new
        ' context.
        newDs = TransferShz8perFhyo1Ippan(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8perFhyo2Ippan(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8perFhyo2_2Ippan(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8perFhyo4Kani(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8perFhyo5Kani(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8perFhyo5_2Kani(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8PerShinkokushoIppan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz8PerShinkokushoKani(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz8PerJigyoKazei(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8PerNogyoKazei(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8PerFudosanKazei(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8PerKazeiUriage(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz8PerKazeiShiire(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)

        newDs = TransferShz6ShuFhyo5Kani(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz6ShuFhyo5_2_2Kani(userContext, newUserContext.Komonsaki.NaibuID, oldDs, newDs)
        newDs = TransferShz6ShuShinkokushoKani(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShzV272Fhyo1Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272Fhyo2Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272Fhyo2_2Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272ShinkokushoIppan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272TokuKazeiShiire(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272JigyoKazei(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272NogyoKazei(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272FudosanKazei(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272KazeiUriage(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzV272KazeiShiire(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShzNofusho(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShz10PerFhyo1_1Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerFhyo1_2Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerFhyo2_1Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerFhyo2_2Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerShinkokushoIppan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerKazeihyojun(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShz10PerFhyo4_1Kani(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerFhyo4_2Kani(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerFhyo5_1Kani(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerFhyo5_2Kani(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerShinkokushoKani(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShz10PerT05x01x(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerT05x02x(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerT05x03x(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShz10PerKazeiJigyo(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerKazeiNogyo(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerKazeiFudosan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerKazeiUriage(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShz10PerKazeiShiire(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShzVR030Fhyo1_3Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR030Fhyo2_1Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR030Fhyo2_2Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR030Fhyo2_3Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR030Fhyo4_3Kani(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR030Fhyo5_3Kani(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShzVR051ShinkokushoIppan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR051ShinkokushoKani(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR051Fhyo2_1Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR051Fhyo2_2Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR051Fhyo2_3Ippan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR051Fhyo6(userContext, newUserContext, oldDs, newDs)

        newDs = TransferShzVR060KazeiJigyo(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR060KazeiNogyo(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR060KazeiFudosan(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR060KazeiUriage(userContext, newUserContext, oldDs, newDs)
        newDs = TransferShzVR060KazeiShiire(userContext, newUserContext, oldDs, newDs)


        Dim oldYoshikiKbn As String
        Dim oldYoshikiNo As String
        Dim newYoshikiNo As String

        ' oldDs needs a T_ShzBase row here, because Item(0) is read directly. TransferShzBase, by
        ' contrast, tolerates an empty old table.
        With CType(oldDs.Tables("T_ShzBase"), ShzBaseData.T_ShzBaseDataTable).Item(0)

            oldYoshikiKbn = .FuhyoYoshikiKbn
            oldYoshikiNo = .ShinkokushoYoshikiKbn

        End With

        ' This reads the format number that TransferShzBase derived from the new fiscal year.
        With CType(newDs.Tables("T_ShzBase"), ShzBaseData.T_ShzBaseDataTable).Item(0)

            newYoshikiNo = .ShinkokushoYoshikiKbn

        End With


        ' The Convert steps run only when both format values are numeric. The steps are
        ' cumulative, and each fires when the move crosses its boundary. Old 0 to new 5 runs the
        ' 0→1, 1→2, 2→3 and 3→4 steps. Old 4 to new 6 runs only the last step, and old 4 to new 5
        ' runs none.
        If IsNumeric(oldYoshikiNo) AndAlso IsNumeric(newYoshikiNo) Then

            Dim yoshikiNo As Integer = NInt(oldYoshikiNo)
            Dim newYoshikiNo2 As Integer = NInt(newYoshikiNo)

            If yoshikiNo = 0 AndAlso newYoshikiNo2 >= 1 Then
                ' Each step branches on the old KazeiKbn from oldDs, not on the new one. "1"
                ' selects the Kani converter, and TransferShz8PerKazeiConvert runs in both cases.
                If NStr(oldDs.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn")) = "1" Then
                    newDs = TransferShz8PerShinkokushoKaniConvert(userContext, newDs)
                Else
                    newDs = TransferShz8PerShinkokushoIppanConvert(userContext, newDs)
                End If

                newDs = TransferShz8PerKazeiConvert(newDs)
            End If

            If yoshikiNo <= 1 AndAlso newYoshikiNo2 >= 2 Then
                If NStr(oldDs.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn")) = "1" Then
                    newDs = TransferShz6ShuShinkokushoKaniConvert(userContext, newDs)
                End If
            End If

            ' Only an old KazeiKbn other than "1" applies the V272 converter. A value of "1"
            ' leaves newDs unchanged at this step.
            If yoshikiNo <= 2 AndAlso newYoshikiNo2 >= 3 Then
                If NStr(oldDs.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn")) = "1" Then
                Else
                    newDs = TransferShzV272ShinkokushoIppanConvert(userContext, newDs)
                End If
            End If

            If yoshikiNo <= 3 AndAlso newYoshikiNo2 >= 4 Then
                If NStr(oldDs.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn")) = "1" Then
                    newDs = TransferShz10PerShinkokushoKaniConvert(userContext, newDs)
                Else
                    newDs = TransferShz10PerShinkokushoIppanConvert(userContext, newDs)
                End If

                ' This is the one step that also receives the old FuhyoYoshikiKbn.
                newDs = ConvertShz10PerYoshikiFromOldYoshiki(oldYoshikiKbn, newDs)
            End If

            ' The last step needs the old value at most 5 and the new value at least 6. No step is
            ' tied to a move from 4 to 5.
            If yoshikiNo <= 5 AndAlso newYoshikiNo2 >= 6 Then
                If NStr(oldDs.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn")) = "1" Then
                    newDs = TransferShzVR051ShinkokushoKaniConvert(userContext, newDs)
                Else
                    newDs = TransferShzVR051ShinkokushoIppanConvert(userContext, newDs)
                End If

                newDs = ConvertShzVR060YoshikiFromOldYoshiki(newDs)
            End If

        End If

        Return newDs

    End Function

#Region "各テーブル転送"

    ''' <summary>
    ''' 基本テーブルを移行先内部IDにコピーする
    ''' </summary>
    Private Function TransferShzBase(ByVal userContext As UserContextData, _
                                ByVal newUserContext As UserContextData, _
                                ByVal oldDs As DataSet, _
                                ByVal newDs As DataSet) As DataSet

        ' Merge fills the typed T_ShzBase from oldDs's table of the same name, so the old row can
        ' be read through typed properties.
        Dim oldTable As New ShzBaseData
        oldTable.Merge(oldDs)

        Dim oldBase As ShzBaseData.T_ShzBaseRow

        ' When oldDs has no base row, a detached new row supplies the values that are copied
        ' below, so they take its defaults.
        If oldTable.T_ShzBase.Count = 0 Then
            oldBase = oldTable.T_ShzBase.NewT_ShzBaseRow
        Else
            oldBase = oldTable.T_ShzBase.Item(0)
        End If

        Dim newTable As New ShzBaseData
        Dim newBase As ShzBaseData.T_ShzBaseRow

        newBase = newTable.T_ShzBase.NewT_ShzBaseRow

        ' Both rows come from the same typed table, so the ItemArray lengths match. The
        ' assignments that follow overwrite the keys and format fields, and only fields not set
        ' below keep the old values.
        newBase.ItemArray = oldBase.ItemArray 'とりあえず項目を全コピーする

        newBase.NJimushoID = userContext.JimushoID
        newBase.NNaibuID = newUserContext.Komonsaki.NaibuID
        newBase.NKanpuYoshikiKbn = "1" '法人

        ' The format number comes from the new fiscal year's bounds, tested against fixed cutoffs
        ' in ascending order, and the first match wins. newDs must already hold
        ' M_CmmKomonsakiInfo. With KazeiKbn "1", steps "1" and "2" test only the start date. Other
        ' values also require the end date to fall before a cutoff, so a year that starts early
        ' but ends late falls through to the end-date tests. A year ending after the last cutoff
        ' gets "6".
        If NStr(newDs.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn")) = "1" Then
            If newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2014/03/31") Then
                newBase.ShinkokushoYoshikiKbn = "0"
            ElseIf newUserContext.Komonsaki.FromJigyoNendo <= Date.Parse("2015/03/31") Then '合併申告期間対応 事業年度開始が2015/02/01の時は後述の適用開始可能日が残るため
                newBase.ShinkokushoYoshikiKbn = "1"
            ElseIf newUserContext.Komonsaki.FromJigyoNendo <= Date.Parse("2015/12/31") Then
                newBase.ShinkokushoYoshikiKbn = "2"
            ElseIf newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2019/09/30") Then
                newBase.ShinkokushoYoshikiKbn = "3"
            ElseIf newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2020/03/31") Then
                newBase.ShinkokushoYoshikiKbn = "4"
            ElseIf newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2023/09/30") Then
                newBase.ShinkokushoYoshikiKbn = "5"
            Else
                newBase.ShinkokushoYoshikiKbn = "6"
            End If
        Else
            If newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2014/03/31") Then
                newBase.ShinkokushoYoshikiKbn = "0"
            ElseIf newUserContext.Komonsaki.FromJigyoNendo <= Date.Parse("2015/03/31") AndAlso newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2015/09/30") Then
                newBase.ShinkokushoYoshikiKbn = "1"
            ElseIf newUserContext.Komonsaki.FromJigyoNendo >= Date.Parse("2015/04/01") AndAlso newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2015/09/30") Then
                newBase.ShinkokushoYoshikiKbn = "2"
            ElseIf newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2019/09/30") Then
                newBase.ShinkokushoYoshikiKbn = "3"
            ElseIf newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2020/03/31") Then
                newBase.ShinkokushoYoshikiKbn = "4"
            ElseIf newUserContext.Komonsaki.ToJigyoNendo <= Date.Parse("2023/09/30") Then
                newBase.ShinkokushoYoshikiKbn = "5"
            Else
                newBase.ShinkokushoYoshikiKbn = "6"
            End If
        End If

        newBase.YoshikiMessageKbn = True

        '軽減税率の10％税率にかかる5-1登録区分を廃止
        newBase.KeigenTokurei5_1Kbn = False
        newBase.KeigenTokurei5_2Kbn = False
        newBase.KeigenTokurei5_3Kbn = False

        '仕入税額控除の計算方法(2割特例)が廃止
        If Date.Parse("2026/09/30") < newUserContext.Komonsaki.FromJigyoNendo Then
            ' This flag is cleared only when the new year starts after the cutoff. Otherwise the
            ' value copied from the old row stays.
            newBase.NiwaritokureiKbn = False
        End If

        newBase.NLastUpdateUserID = userContext.User.UserID

        newTable.T_ShzBase.AddT_ShzBaseRow(newBase)
        ' Tables.Add rejects a table that already belongs to another DataSet, so a copy is added.
        ' newDs must not already hold a table named T_ShzBase, or Add throws.
        newDs.Tables.Add(newTable.Tables(0).Copy())

        Return newDs

    End Function

    ''' <summary>
    ''' Builds the single T_ShzKanpuMeisaisho row for newNaibuID. The three Riyu flags are reset to
    ''' False, and RiyuSonotaNaiyo and Tokushujijo are set to null. The Kinyukikan, Honshiten,
    ''' Yokin, Koza, TsukanGyosha and Shotoku fields, and the four Zei amounts with their Kbn flags,
    ''' carry over from the first old row.
    ''' </summary>
    Private Function TransferShzKanpuMeisaisho(ByVal userContext As UserContextData, _
                                               ByVal newNaibuID As Integer, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet
        Dim oldTable As New ShzKanpuMeisaishoData
        oldTable.Merge(oldDs)

        Dim oldShzKanpuMeisaisho As ShzKanpuMeisaishoData.T_ShzKanpuMeisaishoRow

        ' An empty old table yields a detached new row, so the carried-over fields take that row's
        ' defaults.
        If oldTable.T_ShzKanpuMeisaisho.Count = 0 Then
            oldShzKanpuMeisaisho = oldTable.T_ShzKanpuMeisaisho.NewT_ShzKanpuMeisaishoRow
        Else
            oldShzKanpuMeisaisho = oldTable.T_ShzKanpuMeisaisho.Item(0)
        End If

        Dim newTable As New ShzKanpuMeisaishoData
        Dim newShzKanpuMeisaisho As ShzKanpuMeisaishoData.T_ShzKanpuMeisaishoRow

        newShzKanpuMeisaisho = newTable.T_ShzKanpuMeisaisho.NewT_ShzKanpuMeisaishoRow

        newShzKanpuMeisaisho.NJimushoID = userContext.JimushoID
        newShzKanpuMeisaisho.NNaibuID = newNaibuID
        newShzKanpuMeisaisho.NRiyuMenzeiTorihikiKbn = False
        newShzKanpuMeisaisho.NRiyuSetsubiToshiKbn = False
        newShzKanpuMeisaisho.NRiyuSonotaKbn = False
        newShzKanpuMeisaisho.SetRiyuSonotaNaiyoNull()
        newShzKanpuMeisaisho.NKinyukikanName = oldShzKanpuMeisaisho.NKinyukikanName
        newShzKanpuMeisaisho.NKinyukikanKbn = oldShzKanpuMeisaisho.NKinyukikanKbn
        newShzKanpuMeisaisho.NHonshitenName = oldShzKanpuMeisaisho.NHonshitenName
        newShzKanpuMeisaisho.NHonshitenKbn = oldShzKanpuMeisaisho.NHonshitenKbn
        newShzKanpuMeisaisho.NYokinShurui = oldShzKanpuMeisaisho.NYokinShurui
        newShzKanpuMeisaisho.NKozaNumber = oldShzKanpuMeisaisho.NKozaNumber

        newShzKanpuMeisaisho.NTsukanGyoshaName = oldShzKanpuMeisaisho.NTsukanGyoshaName
        newShzKanpuMeisaisho.NTsukanGyoshaAddress = oldShzKanpuMeisaisho.NTsukanGyoshaAddress
        newShzKanpuMeisaisho.NShotokuName = oldShzKanpuMeisaisho.NShotokuName
        newShzKanpuMeisaisho.SetTokushujijoNull()

        newShzKanpuMeisaisho.NKazeiShisanZei = oldShzKanpuMeisaisho.NKazeiShisanZei
        newShzKanpuMeisaisho.NKazeiShisanZeiKbn = oldShzKanpuMeisaisho.NKazeiShisanZeiKbn

        newShzKanpuMeisaisho.NShiireZei = oldShzKanpuMeisaisho.NShiireZei
        newShzKanpuMeisaisho.NShiireZeiKbn = oldShzKanpuMeisaisho.NShiireZeiKbn

        newShzKanpuMeisaisho.NTanaShisanZei = oldShzKanpuMeisaisho.NTanaShisanZei
        newShzKanpuMeisaisho.NTanaShisanZeiKbn = oldShzKanpuMeisaisho.NTanaShisanZeiKbn

        newShzKanpuMeisaisho.NKoteiShisanZei = oldShzKanpuMeisaisho.NKoteiShisanZei
        newShzKanpuMeisaisho.NKoteiShisanZeiKbn = oldShzKanpuMeisaisho.NKoteiShisanZeiKbn

        newShzKanpuMeisaisho.NLastUpdateUserID = userContext.User.UserID

        newTable.T_ShzKanpuMeisaisho.AddT_ShzKanpuMeisaishoRow(newShzKanpuMeisaisho)
        ' As in TransferShzBase, a copy is added because the typed table belongs to newTable, and
        ' the name must not already exist in newDs.
        newDs.Tables.Add(newTable.Tables(0).Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' 仕入金額の入力行を作成する
    ''' </summary>
    Private Function TransferShzKanpuShiireKingaku(ByVal userContext As UserContextData, _
                                                ByVal newNaibuID As Integer, _
                                                ByVal oldDs As DataSet, _
                                                ByVal newDs As DataSet, _
                                                ByVal isKojin As Boolean) As DataSet
        ' No old data is read. The table is rebuilt with NRenban 1 to 13 when isKojin is True and
        ' 1 to 10 otherwise. Each row has Kessangaku, KazeiShiireIgai and KazeiShiiredaka null and
        ' both Kbn flags False.
        Dim shiireNyuryokuGyoCount As Integer

        If isKojin Then
            shiireNyuryokuGyoCount = 13
        Else
            shiireNyuryokuGyoCount = 10
        End If

        Dim newTable As New ShzKanpuShiireKingakuData
        Dim newShzShiireKingaku As ShzKanpuShiireKingakuData.T_ShzKanpuShiireKingakuRow

        For i As Integer = 1 To shiireNyuryokuGyoCount
            newShzShiireKingaku = newTable.T_ShzKanpuShiireKingaku.NewT_ShzKanpuShiireKingakuRow
            newShzShiireKingaku.NJimushoID = userContext.JimushoID
            newShzShiireKingaku.NNaibuID = newNaibuID
            newShzShiireKingaku.NRenban = i

            newShzShiireKingaku.SetKessangakuNull()
            newShzShiireKingaku.NKessangakuKbn = False
            newShzShiireKingaku.SetKazeiShiireIgaiNull()
            newShzShiireKingaku.NKazeiShiireIgaiKbn = False
            newShzShiireKingaku.SetKazeiShiiredakaNull()

            newShzShiireKingaku.NLastUpdateUserID = userContext.User.UserID

            newTable.T_ShzKanpuShiireKingaku.AddT_ShzKanpuShiireKingakuRow(newShzShiireKingaku)
        Next

        newDs.Tables.Add(newTable.Tables(0).Copy())

        Return newDs
    End Function

#End Region

End Class
