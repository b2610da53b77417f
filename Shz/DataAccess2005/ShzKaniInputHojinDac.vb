' Loads and saves a corporate client's consumption tax input data for data version 2005.
' SelectData builds one result container with a fresh dataset for each table DAC. It then merges
' into it what each DAC reads for the office and client named in the user context. Each
' DeleteInsert method takes its own set of DACs and works inside one SQL transaction on the
' Pap05DB connection: it deletes the client's rows and inserts the rows held in the passed
' container, matching each DAC to its dataset by TypeDataSetId. SelectData creates a dataset for
' each DAC that appears in any DeleteInsert list.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data.SqlClient

<ClassVersionAttribute("10.2.0")> _
Public Class ShzKaniInputHojinDac
    Inherits DacBase

    ''' <summary>
    ''' Data version handed to every DAC call in this class, so reads and writes all address the
    ''' 2005 version of the tables.
    ''' </summary>
    Const DataVer As Integer = 2005

    ''' <summary>
    ''' 全てのデータを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Function SelectData(ByVal userContext As UserContextData) As ShzCommonResultData

        ' 戻り値設定用変数
        Dim retVal As New ShzCommonResultData

        Try

            ' ここでDACを追加する
            Dim dacList As New ArrayList
            ' Each DAC added here also needs a dataset assigned in the With block below. Its read
            ' result is merged into the dataset that the container finds by the DAC's
            ' TypeDataSetId. Both lists follow the same order, so keep them in step when adding a
            ' table.
            With dacList
                .Add(New ShzKomonsakiInfoDac)
                .Add(New ShzKomonsakiKeiriTantoshaDac)
                .Add(New ShzKomonsakiBankDac)
                .Add(New ShzKomonsakiEigyoSeisekiDac)
                .Add(New ShzFhyo5KaniDac)
                .Add(New ShzShinkokushoKaniDac)
                .Add(New ShzKazeiUriageDac)
                .Add(New ShzShiireKojoHojinDac)
                .Add(New ShzBaseDac)
                .Add(New Shz8perFhyo1IppanDac)
                .Add(New Shz8perFhyo2IppanDac)
                .Add(New Shz8perFhyo2_2IppanDac)
                .Add(New Shz8perFhyo4KaniDac)
                .Add(New Shz8perFhyo5KaniDac)
                .Add(New Shz8perFhyo5_2KaniDac)
                .Add(New Shz8perShinkokushoIppanDac)
                .Add(New Shz8perShinkokushoKaniDac)
                .Add(New Shz8perJigyoKazeiDac)
                .Add(New Shz8perNogyoKazeiDac)
                .Add(New Shz8perFudosanKazeiDac)
                .Add(New Shz8perKazeiUriageDac)
                .Add(New Shz8perKazeiShiireDac)
                .Add(New Shz6ShuFhyo5KaniDac)
                .Add(New Shz6ShuFhyo5_2KaniDac)
                .Add(New Shz6ShuShinkokushoKaniDac)
                .Add(New Shz10PerT05x01xDac)
                .Add(New Shz10PerT05x02xDac)
                .Add(New Shz10PerT05x03xDac)
                .Add(New Shz10PerFhyo4_1KaniDac)
                .Add(New Shz10PerFhyo4_2KaniDac)
                .Add(New Shz10PerFhyo5_1KaniDac)
                .Add(New Shz10PerFhyo5_2KaniDac)
                .Add(New Shz10PerShinkokushoKaniDac)
                .Add(New Shz10PerShinkokushoIppanDac)
                .Add(New Shz10PerKazeihyojunDac)
                .Add(New Shz10PerKazeiJigyoDac)
                .Add(New Shz10PerKazeiNogyoDac)
                .Add(New Shz10PerKazeiFudosanDac)
                .Add(New Shz10PerKazeiUriageDac)
                .Add(New Shz10PerKazeiShiireDac)
                .Add(New ShzVR030Fhyo4_3KaniDac)
                .Add(New ShzVR030Fhyo5_3KaniDac)
                .Add(New ShzVR051Fhyo6xDac)
                .Add(New ShzVR051ShinkokushoKaniDac)
                .Add(New ShzVR051ShinkokushoIppanDac)
            End With

            ' 戻り値設定用DataSetの登録
            With retVal
                ' New, empty datasets are assigned before any read, so the merge loop has a target
                ' for every DAC and the container holds only rows read in this call.
                .ShzKomonsakiInfoData = New ShzKomonsakiInfoData
                .ShzKomonsakiKeiriTantoshaData = New ShzKomonsakiKeiriTantoshaData
                .ShzKomonsakiBankData = New ShzKomonsakiBankData
                .ShzKomonsakiEigyoSeisekiData = New ShzKomonsakiEigyoSeisekiData
                .ShzFhyo5KaniData = New ShzFhyo5KaniData
                .ShzShinkokushoKaniData = New ShzShinkokushoKaniData
                .ShzKazeiUriageData = New ShzKazeiUriageData
                .ShzShiireKojoHojinData = New ShzShiireKojoHojinData
                .ShzBaseData = New ShzBaseData
                .Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
                .Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
                .Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
                .Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
                .Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
                .Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData
                .Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
                .Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
                .Shz8perJigyoKazei = New Shz8perJigyoKazeiData
                .Shz8perNogyoKazei = New Shz8perNogyoKazeiData
                .Shz8perFudosanKazei = New Shz8perFudosanKazeiData
                .Shz8perKazeiUriage = New Shz8perKazeiUriageData
                .Shz8perKazeiShiire = New Shz8perKazeiShiireData
                .Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
                .Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
                .Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
                .Shz10PerT05x01x = New Shz10PerT05x01xData
                .Shz10PerT05x02x = New Shz10PerT05x02xData
                .Shz10PerT05x03x = New Shz10PerT05x03xData
                .Shz10PerFhyo4_1Kani = New Shz10PerFhyo4_1KaniData
                .Shz10PerFhyo4_2Kani = New Shz10PerFhyo4_2KaniData
                .Shz10PerFhyo5_1Kani = New Shz10PerFhyo5_1KaniData
                .Shz10PerFhyo5_2Kani = New Shz10PerFhyo5_2KaniData
                .Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
                .Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
                .Shz10PerKazeihyojun = New Shz10PerKazeihyojunData
                .Shz10PerKazeiJigyo = New Shz10PerKazeiJigyoData
                .Shz10PerKazeiNogyo = New Shz10PerKazeiNogyoData
                .Shz10PerKazeiFudosan = New Shz10PerKazeiFudosanData
                .Shz10PerKazeiUriage = New Shz10PerKazeiUriageData
                .Shz10PerKazeiShiire = New Shz10PerKazeiShiireData
                .ShzVR030Fhyo4_3Kani = New ShzVR030Fhyo4_3KaniData
                .ShzVR030Fhyo5_3Kani = New ShzVR030Fhyo5_3KaniData
                .ShzVR051Fhyo6 = New ShzVR051Fhyo6xData
                .ShzVR051ShinkokushoKani = New ShzVR051ShinkokushoKaniData
                .ShzVR051ShinkokushoIppan = New ShzVR051ShinkokushoIppanData
            End With

            ' DBより取得したテーブルをマージ
            For Each dac As ShzDacInterface In dacList
                ' No connection or transaction is passed, so these reads are not grouped in one
                ' transaction. The named DataVersion argument skips the optional con and trans
                ' parameters. If a DAC finds no rows, merging its empty dataset leaves the target
                ' empty but present.
                retVal.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, DataVersion:=DataVer))
            Next

            ' The returned container is the one later passed back as data to the DeleteInsert
            ' methods.
            Return retVal
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' データの削除と登録を行う
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="data">データ</param>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)

        Try
            ' Every DAC below writes through this one connection and transaction. Either all
            ' listed tables for the client are replaced or, after any error, none are.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                ' The transaction is started before the DAC list is built, so every DeleteInfo and
                ' InsertInfo call in the loop receives it.
                Dim trans As SqlTransaction = con.BeginTransaction()
                Try
                    ' ここでDacを追加する
                    Dim dacList As New ArrayList
                    With dacList
                        ' Only these two tables are rewritten by this method, although SelectData
                        ' reads many more.
                        .Add(New ShzFhyo5KaniDac)
                        .Add(New ShzShinkokushoKaniDac)
                    End With

                    For Each dac As ShzDacInterface In dacList
                        ' Delete runs before insert for each DAC, so the client's old rows are
                        ' gone before the rows from data are added. Both calls use the same office
                        ' ID and NaibuID, so swapping them would remove what was just inserted.
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                        ' The rows to insert are looked up in data by the DAC's TypeDataSetId, so
                        ' data must carry a dataset for each DAC in the list.
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, trans, DataVer)
                    Next
                    ' Commit happens only after every DAC has finished, so a failure on a later
                    ' table still undoes the earlier ones.
                    trans.Commit()
                Catch ex As Exception
                    ' Rollback discards every delete and insert done so far on this connection,
                    ' then the exception is raised again to the caller.
                    trans.Rollback()
                    Throw ex
                Finally
                    ' The connection is closed after commit or rollback, and the Using block then
                    ' disposes it.
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Catch ex As SqlException
            Throw ex
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' 8％表データの削除と登録を行う
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="data">データ</param>
    Public Sub DeleteInsert8PerData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Try
            ' Same connection, transaction and delete-then-insert pattern as DeleteInsertData,
            ' applied to the 8 percent tables.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction()
                Try
                    ' ここでDacを追加する
                    Dim dacList As New ArrayList
                    With dacList
                        ' Nine DACs are rewritten here. The 8 percent Ippan DACs and ShzBaseDac,
                        ' which SelectData reads, are not in this list, so their stored rows stay
                        ' as they are.
                        .Add(New Shz8perFhyo5KaniDac)
                        .Add(New Shz8perFhyo5_2KaniDac)
                        .Add(New Shz8perFhyo4KaniDac)
                        .Add(New Shz8perShinkokushoKaniDac)
                        .Add(New Shz8perJigyoKazeiDac)
                        .Add(New Shz8perNogyoKazeiDac)
                        .Add(New Shz8perFudosanKazeiDac)
                        .Add(New Shz8perKazeiUriageDac)
                        .Add(New Shz8perKazeiShiireDac)
                    End With

                    For Each dac As ShzDacInterface In dacList
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, trans, DataVer)
                    Next
                    ' Commit covers all nine tables together; an exception in any of them reaches
                    ' the rollback below instead.
                    trans.Commit()
                Catch ex As Exception
                    trans.Rollback()
                    Throw ex
                Finally
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Finally
        End Try
    End Sub


#Region "6種"
    ''' <summary>
    ''' 6種データの削除と登録を行う
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="data">データ</param>
    Public Sub DeleteInsert6ShuData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Try
            ' Same transaction pattern, applied to the 6Shu forms together with the shared 8
            ' percent tables.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction()
                Try
                    ' ここでDacを追加する
                    Dim dacList As New ArrayList
                    With dacList
                        ' The 8 percent schedule and kazei tables are rewritten alongside the 6Shu
                        ' forms and ShzBaseDac. The 8 percent Fhyo5 and Shinkokusho DACs are left
                        ' out, so those tables keep their stored rows.
                        .Add(New Shz8perFhyo4KaniDac)
                        .Add(New Shz8perJigyoKazeiDac)
                        .Add(New Shz8perNogyoKazeiDac)
                        .Add(New Shz8perFudosanKazeiDac)
                        .Add(New Shz8perKazeiUriageDac)
                        .Add(New Shz8perKazeiShiireDac)
                        .Add(New Shz6ShuFhyo5KaniDac)
                        .Add(New Shz6ShuFhyo5_2KaniDac)
                        .Add(New Shz6ShuShinkokushoKaniDac)
                        .Add(New ShzBaseDac)
                    End With

                    For Each dac As ShzDacInterface In dacList
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, trans, DataVer)
                    Next
                    ' One commit for all ten DACs, so the 8 percent and 6Shu tables stay
                    ' consistent with each other.
                    trans.Commit()
                Catch ex As Exception
                    trans.Rollback()
                    Throw ex
                Finally
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Finally
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' 10％帳票データの削除と登録を行う
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="data">データ</param>
    Public Sub DeleteInsert10PerData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Try
            ' Same transaction pattern, applied to the 10 percent forms.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction()
                Try
                    ' ここでDacを追加する
                    Dim dacList As New ArrayList
                    With dacList
                        ' ShzBaseDac is replaced first, then the 10 percent DACs in list order.
                        ' Shz10PerShinkokushoIppanDac, which SelectData reads, is not in this
                        ' list.
                        .Add(New ShzBaseDac)
                        .Add(New Shz10PerT05x01xDac)
                        .Add(New Shz10PerT05x02xDac)
                        .Add(New Shz10PerT05x03xDac)
                        .Add(New Shz10PerFhyo4_1KaniDac)
                        .Add(New Shz10PerFhyo4_2KaniDac)
                        .Add(New Shz10PerFhyo5_1KaniDac)
                        .Add(New Shz10PerFhyo5_2KaniDac)
                        .Add(New Shz10PerShinkokushoKaniDac)
                        .Add(New Shz10PerKazeihyojunDac)
                        .Add(New Shz10PerKazeiJigyoDac)
                        .Add(New Shz10PerKazeiNogyoDac)
                        .Add(New Shz10PerKazeiFudosanDac)
                        .Add(New Shz10PerKazeiUriageDac)
                        .Add(New Shz10PerKazeiShiireDac)
                    End With

                    For Each dac As ShzDacInterface In dacList
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, trans, DataVer)
                    Next
                    ' All sixteen tables are committed together, or none are if any DAC call
                    ' throws.
                    trans.Commit()
                Catch ex As Exception
                    trans.Rollback()
                    Throw ex
                Finally
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' VR030帳票データの削除と登録を行う
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="data">データ</param>
    Public Sub DeleteInsertVR030Data(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Try
            ' Same transaction pattern, applied to the VR030 set of forms.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction()
                Try
                    ' ここでDacを追加する
                    Dim dacList As New ArrayList
                    With dacList
                        ' Same list as DeleteInsert10PerData, with ShzVR030Fhyo4_3KaniDac and
                        ' ShzVR030Fhyo5_3KaniDac placed after their Fhyo4 and Fhyo5 neighbours.
                        .Add(New ShzBaseDac)

                        .Add(New Shz10PerT05x01xDac)
                        .Add(New Shz10PerT05x02xDac)
                        .Add(New Shz10PerT05x03xDac)

                        .Add(New Shz10PerFhyo4_1KaniDac)
                        .Add(New Shz10PerFhyo4_2KaniDac)
                        .Add(New ShzVR030Fhyo4_3KaniDac)
                        .Add(New Shz10PerFhyo5_1KaniDac)
                        .Add(New Shz10PerFhyo5_2KaniDac)
                        .Add(New ShzVR030Fhyo5_3KaniDac)

                        .Add(New Shz10PerShinkokushoKaniDac)
                        .Add(New Shz10PerKazeihyojunDac)
                        .Add(New Shz10PerKazeiJigyoDac)
                        .Add(New Shz10PerKazeiNogyoDac)
                        .Add(New Shz10PerKazeiFudosanDac)
                        .Add(New Shz10PerKazeiUriageDac)
                        .Add(New Shz10PerKazeiShiireDac)
                    End With

                    For Each dac As ShzDacInterface In dacList
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, trans, DataVer)
                    Next
                    ' Commit covers the 10 percent tables and both VR030 tables in one step.
                    trans.Commit()
                Catch ex As Exception
                    trans.Rollback()
                    Throw ex
                Finally
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' VR051帳票データの削除と登録を行う
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="data">データ</param>
    Public Sub DeleteInsertVR051Data(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
        Try
            ' Same transaction pattern, applied to the VR051 set of forms.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction()
                Try
                    ' ここでDacを追加する
                    Dim dacList As New ArrayList
                    With dacList
                        ' Extends the VR030 list with ShzVR051Fhyo6xDac and
                        ' ShzVR051ShinkokushoKaniDac and leaves out Shz10PerShinkokushoKaniDac, so
                        ' that table keeps its stored rows when this method runs.
                        .Add(New ShzBaseDac)

                        .Add(New Shz10PerT05x01xDac)
                        .Add(New Shz10PerT05x02xDac)
                        .Add(New Shz10PerT05x03xDac)

                        .Add(New Shz10PerFhyo4_1KaniDac)
                        .Add(New Shz10PerFhyo4_2KaniDac)
                        .Add(New ShzVR030Fhyo4_3KaniDac)
                        .Add(New Shz10PerFhyo5_1KaniDac)
                        .Add(New Shz10PerFhyo5_2KaniDac)
                        .Add(New ShzVR030Fhyo5_3KaniDac)
                        .Add(New ShzVR051Fhyo6xDac)
                        .Add(New ShzVR051ShinkokushoKaniDac)

                        .Add(New Shz10PerKazeihyojunDac)
                        .Add(New Shz10PerKazeiJigyoDac)
                        .Add(New Shz10PerKazeiNogyoDac)
                        .Add(New Shz10PerKazeiFudosanDac)
                        .Add(New Shz10PerKazeiUriageDac)
                        .Add(New Shz10PerKazeiShiireDac)
                    End With

                    For Each dac As ShzDacInterface In dacList
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, trans, DataVer)
                    Next
                    ' Commit happens only once every listed table has been deleted and re-inserted
                    ' for the client.
                    trans.Commit()
                Catch ex As Exception
                    trans.Rollback()
                    Throw ex
                Finally
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Finally
        End Try
    End Sub


End Class
