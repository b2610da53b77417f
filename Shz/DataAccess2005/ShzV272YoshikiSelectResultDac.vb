' Loads a client's per-form data sets into one ShzV272YoshikiSelectResultData and writes them
' back. The select methods call each Dac's SelectInfo with the user's JimushoID and
' Komonsaki.NaibuID at data version DataVer. They merge each result into a newly created typed
' data set on the matching property. The write methods open one connection and one transaction.
' For each Dac in a list, they delete the key's rows and insert the rows of the data set found by
' that Dac's TypeDataSetId. They commit only after every Dac has succeeded. SelectData and
' DeleteInsertData handle a small set, while SelectConvertData and DeleteInsertConvertData handle
' a much larger one.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
<ClassVersion("11.1.0")> Public Class ShzV272YoshikiSelectResultDac
    Inherits Jalnorex.Ixvorio.Framework.DataAccess.DacBase
    ''' <summary>
    ''' Passed as DataVersion to every SelectInfo, DeleteInfo and InsertInfo call in this class.
    ''' </summary>
    Const DataVer As Integer = 2005

    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) As ShzV272YoshikiSelectResultData
        Try

            Dim data As New ShzV272YoshikiSelectResultData

            ' Each property is given a new empty typed data set before Merge, so the rows returned
            ' by SelectInfo are copied into a set of the expected type. Each SelectInfo call here
            ' omits con and trans, so every read runs separately and outside any shared
            ' transaction.
            data.ShzKomonsakiInfo = New ShzKomonsakiInfoData
            data.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzBase = New ShzBaseData
            ' ShzKomonsakiInfo is loaded above, but DeleteInsertData writes back only ShzBase.
            data.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            Return data
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Loads ShzKomonsakiInfo and ShzBase as SelectData does, then loads every data set that
    ''' DeleteInsertConvertData writes, plus a few that it does not write.
    ''' </summary>
    Public Function SelectConvertData(ByVal userContext As Framework.Data.UserContextData) As ShzV272YoshikiSelectResultData
        Try

            Dim data As New ShzV272YoshikiSelectResultData

            data.ShzKomonsakiInfo = New ShzKomonsakiInfoData
            data.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzBase = New ShzBaseData
            data.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))


            ' The calls proceed one after another. If any SelectInfo throws, the exception leaves
            ' the method and no partly filled result is returned.
            data.ShzFhyo2Ippan = New ShzFhyo2IppanData
            data.ShzFhyo2Ippan.Merge(New ShzFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
            data.Shz8perFhyo2Ippan.Merge(New Shz8perFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
            data.Shz8perFhyo22Ippan.Merge(New Shz8perFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            data.ShzFhyo5Kani = New ShzFhyo5KaniData
            data.ShzFhyo5Kani.Merge(New ShzFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
            data.Shz8perFhyo5Kani.Merge(New Shz8perFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData
            data.Shz8perFhyo52Kani.Merge(New Shz8perFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            data.ShzShinkokushoIppan = New ShzShinkokushoIppanData
            data.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzShinkokushoKani = New ShzShinkokushoKaniData
            data.ShzShinkokushoKani.Merge(New ShzShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
            data.Shz8perShinkokushoIppan.Merge(New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
            data.Shz8perShinkokushoKani.Merge(New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            ' ShzKanpuShiireKingaku, ShzShiireKojo and ShzShiireKojoHojin are read into the
            ' result, but none of their Dacs appear in DeleteInsertConvertData. Saving through
            ' that method leaves their stored rows unchanged.
            data.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
            data.ShzKanpuShiireKingaku.Merge(New ShzKanpuShiireKingakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            data.ShzJigyoKazei = New ShzJigyoKazeiData
            data.ShzJigyoKazei.Merge(New ShzJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzNogyoKazei = New ShzNogyoKazeiData
            data.ShzNogyoKazei.Merge(New ShzNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzFudosanKazei = New ShzFudosanKazeiData
            data.ShzFudosanKazei.Merge(New ShzFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzKazeiUriage = New ShzKazeiUriageData
            data.ShzKazeiUriage.Merge(New ShzKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzKazeiShiire = New ShzKazeiShiireData
            data.ShzKazeiShiire.Merge(New ShzKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzShiireKojo = New ShzShiireKojoData
            data.ShzShiireKojo.Merge(New ShzShiireKojoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzShiireKojoHojin = New ShzShiireKojoHojinData
            data.ShzShiireKojoHojin.Merge(New ShzShiireKojoHojinDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
            data.Shz8perFhyo1Ippan.Merge(New Shz8perFhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
            data.Shz8perFhyo4Kani.Merge(New Shz8perFhyo4KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            data.Shz8perJigyoKazei = New Shz8perJigyoKazeiData
            data.Shz8perJigyoKazei.Merge(New Shz8perJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perNogyoKazei = New Shz8perNogyoKazeiData
            data.Shz8perNogyoKazei.Merge(New Shz8perNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perFudosanKazei = New Shz8perFudosanKazeiData
            data.Shz8perFudosanKazei.Merge(New Shz8perFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perKazeiUriage = New Shz8perKazeiUriageData
            data.Shz8perKazeiUriage.Merge(New Shz8perKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz8perKazeiShiire = New Shz8perKazeiShiireData
            data.Shz8perKazeiShiire.Merge(New Shz8perKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
            data.Shz6ShuFhyo5Kani.Merge(New Shz6ShuFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
            data.Shz6ShuFhyo52Kani.Merge(New Shz6ShuFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
            data.Shz6ShuShinkokushoKani.Merge(New Shz6ShuShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData
            data.ShzV272ShinkokushoIppan.Merge(New ShzV272ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            data.ShzV272Fhyo2Ippan = New ShzV272Fhyo2IppanData
            data.ShzV272Fhyo2Ippan.Merge(New ShzV272Fhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzV272Fhyo22Ippan = New ShzV272Fhyo2_2IppanData
            data.ShzV272Fhyo22Ippan.Merge(New ShzV272Fhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            data.ShzV272Fhyo1Ippan = New ShzV272Fhyo1IppanData
            data.ShzV272Fhyo1Ippan.Merge(New ShzV272Fhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            data.ShzV272JigyoKazei = New ShzV272JigyoKazeiData
            data.ShzV272JigyoKazei.Merge(New ShzV272JigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzV272NogyoKazei = New ShzV272NogyoKazeiData
            data.ShzV272NogyoKazei.Merge(New ShzV272NogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzV272FudosanKazei = New ShzV272FudosanKazeiData
            data.ShzV272FudosanKazei.Merge(New ShzV272FudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzV272KazeiUriage = New ShzV272KazeiUriageData
            data.ShzV272KazeiUriage.Merge(New ShzV272KazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzV272KazeiShiire = New ShzV272KazeiShiireData
            data.ShzV272KazeiShiire.Merge(New ShzV272KazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            data.ShzV272TokuKazeiShiire = New ShzV272TokuKazeiShiireData
            ' ShzV272TokuKazeiShiireDac.SelectInfo returns a case-sensitive typed data set, which
            ' is merged here like the others.
            data.ShzV272TokuKazeiShiire.Merge(New ShzV272TokuKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))

            Return data
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' データの削除／登録
    ''' </summary>
    ''' <param name="data">登録するデータ</param>
    ''' <remarks></remarks>
    Public Sub DeleteInsertData(ByVal userContext As Framework.Data.UserContextData, ByVal data As ShzV272YoshikiSelectResultData)
        ' The connection is declared outside the Try so that the outer Finally can dispose it,
        ' even when Open or BeginTransaction fails.
        Dim con As SqlClient.SqlConnection = Nothing
        Try
            'コネクションの作成
            con = Connection.Create("Pap05DB")
            con.Open()
            'トランザクションの開始
            Dim trans As SqlClient.SqlTransaction = con.BeginTransaction()
            Try
                'DACリスト
                Dim dacList As New ArrayList
                With dacList
                    ' ShzBaseDac is the only Dac in this list, so only the ShzBase data set from
                    ' data is saved.
                    .Add(New ShzBaseDac)
                End With

                ' Each element is cast to ShzDacInterface as the loop reads it. Delete runs before
                ' insert, so saving twice replaces the key's rows instead of duplicating them.
                ' InsertInfo then reads the Dac's own table name from the data set that
                ' FindDataSet returns.
                For Each dac As ShzDacInterface In dacList
                    '削除
                    dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                    '登録
                    dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(dac.TypeDataSetId), con, trans, DataVer)
                Next
                'コミット
                trans.Commit()

            Catch ex As Exception
                'ロールバック
                trans.Rollback()
                ' The rollback also undoes the deletes and inserts already finished by earlier
                ' Dacs in the list, so the stored data stays as it was before the call. The
                ' exception is then passed on to the caller.
                Throw ex
            Finally
                ' The connection is closed here after either commit or rollback. The outer Finally
                ' then disposes it, which is harmless on a closed SqlConnection.
                If con IsNot Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As SqlClient.SqlException
            ' Only SqlException is caught at this level, and it is rethrown. Other exceptions pass
            ' straight through, and the Finally below still runs.
            Throw ex
        Finally
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same connection, transaction and delete-then-insert steps as DeleteInsertData,
    ''' but over the 35 Dacs listed below.
    ''' </summary>
    Public Sub DeleteInsertConvertData(ByVal userContext As Framework.Data.UserContextData, ByVal data As ShzV272YoshikiSelectResultData)
        Dim con As SqlClient.SqlConnection = Nothing
        Try
            'コネクションの作成
            con = Connection.Create("Pap05DB")
            con.Open()
            'トランザクションの開始
            Dim trans As SqlClient.SqlTransaction = con.BeginTransaction()
            Try
                'DACリスト
                Dim dacList As New ArrayList
                With dacList
                    ' Each Dac's TypeDataSetId must resolve through data.FindDataSet, and the
                    ' resolved set must contain that Dac's table. The data loaded by
                    ' SelectConvertData supplies these sets.
                    .Add(New ShzFhyo2IppanDac)
                    .Add(New Shz8perFhyo2IppanDac)
                    .Add(New Shz8perFhyo2_2IppanDac)
                    .Add(New ShzFhyo5KaniDac)
                    .Add(New Shz8perFhyo5KaniDac)
                    .Add(New Shz8perFhyo5_2KaniDac)
                    .Add(New ShzShinkokushoIppanDac)
                    .Add(New ShzShinkokushoKaniDac)
                    .Add(New Shz8perShinkokushoIppanDac)
                    .Add(New Shz8perShinkokushoKaniDac)
                    .Add(New Shz8perFhyo1IppanDac)
                    .Add(New Shz8perFhyo4KaniDac)
                    .Add(New ShzJigyoKazeiDac)
                    .Add(New ShzNogyoKazeiDac)
                    .Add(New ShzFudosanKazeiDac)
                    .Add(New ShzKazeiUriageDac)
                    .Add(New ShzKazeiShiireDac)
                    .Add(New Shz8perJigyoKazeiDac)
                    .Add(New Shz8perNogyoKazeiDac)
                    .Add(New Shz8perFudosanKazeiDac)
                    .Add(New Shz8perKazeiUriageDac)
                    .Add(New Shz8perKazeiShiireDac)
                    .Add(New Shz6ShuFhyo5KaniDac)
                    .Add(New Shz6ShuFhyo5_2KaniDac)
                    .Add(New Shz6ShuShinkokushoKaniDac)
                    .Add(New ShzV272ShinkokushoIppanDac)
                    .Add(New ShzV272Fhyo2IppanDac)
                    .Add(New ShzV272Fhyo2_2IppanDac)
                    .Add(New ShzV272Fhyo1IppanDac)
                    .Add(New ShzV272JigyoKazeiDac)
                    .Add(New ShzV272NogyoKazeiDac)
                    .Add(New ShzV272FudosanKazeiDac)
                    .Add(New ShzV272KazeiUriageDac)
                    .Add(New ShzV272KazeiShiireDac)
                    ' This Dac's InsertInfo stores every row under the caller's JimushoID and
                    ' NaibuID, whatever key values the rows themselves hold.
                    .Add(New ShzV272TokuKazeiShiireDac)
                End With

                ' A failure at any Dac stops the loop. The catch below then rolls back the work of
                ' all Dacs before it in the list.
                For Each dac As ShzDacInterface In dacList
                    '削除
                    dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                    '登録
                    dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(dac.TypeDataSetId), con, trans, DataVer)
                Next
                'コミット
                trans.Commit()

            Catch ex As Exception
                'ロールバック
                trans.Rollback()
                ' The rollback restores every table touched in this call, and the exception is
                ' then passed on to the caller.
                Throw ex
            Finally
                If con IsNot Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As SqlClient.SqlException
            Throw ex
        Finally
            ' Dispose runs whether or not the connection was opened, as long as it was created.
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub
End Class
