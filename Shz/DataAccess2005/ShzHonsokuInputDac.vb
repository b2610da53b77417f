' Reads and rewrites the tax input tables for the office and Komonsaki held in the
' UserContextData, handing each table to its own DAC object used through ShzDacInterface.
' SelectData creates an empty ShzCommonResultData dataset for each DAC. It then merges each DAC's
' SelectInfo result into the dataset that FindDataset returns for that DAC's TypeDataSetId. Each
' DeleteInsert method takes such a result object back with a fixed DAC list for the variant named
' in its remarks. It calls DeleteInfo and then InsertInfo for each DAC on one Pap05DB connection
' and transaction, committing only after the last DAC. Every DAC these methods write also appears
' in SelectData's list, and DataVer is passed on every call.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
<Framework.Library.Attribute.ClassVersion("11.1.0")> _
Public Class ShzHonsokuInputDac
    Inherits DacBase

#Region " 定数定義 "
    ''' <summary>
    ''' Passed as the version argument (ver or DataVer) on every SelectInfo, DeleteInfo and
    ''' InsertInfo call in this class, so all reads and writes here use the value 2005.
    ''' </summary>
    Const DataVer As Int32 = 2005
#End Region

    ''' <summary>
    ''' 消費税本則入力データを取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <returns>消費税本則入力データセット</returns>
    ''' <remarks>台帳・科目別明細は、一覧のデータ全件取得に使用</remarks>
    Public Function SelectData( _
            ByVal userContext As Framework.Data.UserContextData) As ShzCommonResultData
        Try
            ' An untyped ArrayList. The For Each below casts each element to ShzDacInterface, so
            ' an added object that does not implement it fails with InvalidCastException only when
            ' the loop reaches it, after the earlier merges have already run.
            Dim infList As New ArrayList
            Dim ret As New ShzCommonResultData
            Dim jimushoId As String = userContext.JimushoID
            Dim naibuId As Integer = userContext.Komonsaki.NaibuID
            Dim ver As Integer = DataVer

            ' The list holds 72 DACs, and each is paired by type name with a dataset created in
            ' the With block below. The order differs between the two; for example, the bank DAC
            ' is third here but comes after the return datasets there. Order here only decides the
            ' order of the merges.
            infList.Add(New ShzKomonsakiInfoDac)
            infList.Add(New ShzKomonsakiKeiriTantoshaDac)
            infList.Add(New ShzKomonsakiBankDac)
            infList.Add(New ShzKomonsakiEigyoSeisekiDac)
            infList.Add(New ShzJigyoKazeiDac)
            infList.Add(New ShzNogyoKazeiDac)
            infList.Add(New ShzFudosanKazeiDac)
            infList.Add(New ShzKazeiUriageDac)
            infList.Add(New ShzKazeiShiireDac)
            infList.Add(New ShzShiireKojoDac)
            infList.Add(New ShzShisanJokyoDac)
            infList.Add(New ShzFhyo2IppanDac)
            infList.Add(New ShzShinkokushoKaniDac)
            infList.Add(New ShzShinkokushoIppanDac)
            infList.Add(New ShzBaseDac)
            infList.Add(New ShzKanpuMeisaishoDac)
            infList.Add(New ShzKanpuShisanDac)
            infList.Add(New ShzKanpuShiireKingakuDac)
            infList.Add(New ShzKanpuYushutsuDac)
            infList.Add(New Shz8perFhyo1IppanDac)
            infList.Add(New Shz8perFhyo2IppanDac)
            infList.Add(New Shz8perFhyo2_2IppanDac)
            infList.Add(New Shz8perFhyo4KaniDac)
            infList.Add(New Shz8perFhyo5KaniDac)
            infList.Add(New Shz8perFhyo5_2KaniDac)
            infList.Add(New Shz8perShinkokushoIppanDac)
            infList.Add(New Shz8perShinkokushoKaniDac)
            infList.Add(New Shz8perJigyoKazeiDac)
            infList.Add(New Shz8perNogyoKazeiDac)
            infList.Add(New Shz8perFudosanKazeiDac)
            infList.Add(New Shz8perKazeiUriageDac)
            infList.Add(New Shz8perKazeiShiireDac)
            '2000/1400対応
            infList.Add(New ShzV272Fhyo1IppanDac)
            infList.Add(New ShzV272Fhyo2IppanDac)
            infList.Add(New ShzV272Fhyo2_2IppanDac)
            infList.Add(New ShzV272ShinkokushoIppanDac)
            infList.Add(New ShzV272TokuKazeiShiireDac)
            infList.Add(New ShzV272JigyoKazeiDac)
            infList.Add(New ShzV272NogyoKazeiDac)
            infList.Add(New ShzV272FudosanKazeiDac)
            infList.Add(New ShzV272KazeiUriageDac)
            infList.Add(New ShzV272KazeiShiireDac)
            '10%対応
            infList.Add(New Shz10PerT05x01xDac)
            infList.Add(New Shz10PerT05x02xDac)
            infList.Add(New Shz10PerT05x03xDac)
            infList.Add(New Shz10PerFhyo1_1IppanDac)
            infList.Add(New Shz10PerFhyo1_2IppanDac)
            infList.Add(New Shz10PerFhyo2_1IppanDac)
            infList.Add(New Shz10PerFhyo2_2IppanDac)
            infList.Add(New Shz10PerShinkokushoIppanDac)
            infList.Add(New Shz10PerKazeihyojunDac)
            infList.Add(New Shz10PerShinkokushoKaniDac)
            infList.Add(New Shz10PerKazeiJigyoDac)
            infList.Add(New Shz10PerKazeiNogyoDac)
            infList.Add(New Shz10PerKazeiFudosanDac)
            infList.Add(New Shz10PerKazeiUriageDac)
            infList.Add(New Shz10PerKazeiShiireDac)
            'VR030対応
            infList.Add(New ShzVR030Fhyo1_3IppanDac)
            infList.Add(New ShzVR030Fhyo2_1IppanDac)
            infList.Add(New ShzVR030Fhyo2_2IppanDac)
            infList.Add(New ShzVR030Fhyo2_3IppanDac)
            'VR051対応
            infList.Add(New ShzVR051ShinkokushoIppanDac)
            infList.Add(New ShzVR051ShinkokushoKaniDac)
            infList.Add(New ShzVR051Fhyo2_1IppanDac)
            infList.Add(New ShzVR051Fhyo2_2IppanDac)
            infList.Add(New ShzVR051Fhyo2_3IppanDac)
            infList.Add(New ShzVR051Fhyo6xDac)
            'VR060対応
            infList.Add(New ShzVR060KazeiJigyoDac)
            infList.Add(New ShzVR060KazeiNogyoDac)
            infList.Add(New ShzVR060KazeiFudosanDac)
            infList.Add(New ShzVR060KazeiUriageDac)
            infList.Add(New ShzVR060KazeiShiireDac)
            'データセット作成
            With ret
                ' Every dataset is created empty before any SelectInfo runs, so each loop
                ' iteration merges its rows into an object that already exists instead of
                ' assigning a new one.
                .ShzKomonsakiInfoData = New ShzKomonsakiInfoData
                .ShzKomonsakiKeiriTantoshaData = New ShzKomonsakiKeiriTantoshaData
                .ShzJigyoKazeiData = New ShzJigyoKazeiData
                .ShzNogyoKazeiData = New ShzNogyoKazeiData
                .ShzFudosanKazeiData = New ShzFudosanKazeiData
                .ShzKazeiUriageData = New ShzKazeiUriageData
                .ShzKazeiShiireData = New ShzKazeiShiireData
                .ShzShiireKojoData = New ShzShiireKojoData
                .ShzShisanJokyoData = New ShzShisanJokyoData
                .ShzFhyo2IppanData = New ShzFhyo2IppanData
                .ShzShinkokushoKaniData = New ShzShinkokushoKaniData
                .ShzShinkokushoIppanData = New ShzShinkokushoIppanData
                .ShzKomonsakiBankData = New ShzKomonsakiBankData
                .ShzKomonsakiEigyoSeisekiData = New ShzKomonsakiEigyoSeisekiData
                .ShzBaseData = New ShzBaseData
                .ShzKanpuMeisaishoData = New ShzKanpuMeisaishoData
                .ShzKanpuShisanData = New ShzKanpuShisanData
                .ShzKanpuShiireKingakuData = New ShzKanpuShiireKingakuData
                .ShzKanpuYushutsuData = New ShzKanpuYushutsuData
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
                '2000/1400対応
                .ShzV272Fhyo1Ippan = New ShzV272Fhyo1IppanData
                .ShzV272Fhyo2Ippan = New ShzV272Fhyo2IppanData
                .ShzV272Fhyo22Ippan = New ShzV272Fhyo2_2IppanData
                .ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData
                .ShzV272TokuKazeiShiire = New ShzV272TokuKazeiShiireData
                .ShzV272JigyoKazei = New ShzV272JigyoKazeiData
                .ShzV272NogyoKazei = New ShzV272NogyoKazeiData
                .ShzV272FudosanKazei = New ShzV272FudosanKazeiData
                .ShzV272KazeiUriage = New ShzV272KazeiUriageData
                .ShzV272KazeiShiire = New ShzV272KazeiShiireData
                '10%対応
                .Shz10PerT05x01x = New Shz10PerT05x01xData
                .Shz10PerT05x02x = New Shz10PerT05x02xData
                .Shz10PerT05x03x = New Shz10PerT05x03xData
                .Shz10PerFhyo1_1Ippan = New Shz10PerFhyo1_1IppanData
                .Shz10PerFhyo1_2Ippan = New Shz10PerFhyo1_2IppanData
                .Shz10PerFhyo2_1Ippan = New Shz10PerFhyo2_1IppanData
                .Shz10PerFhyo2_2Ippan = New Shz10PerFhyo2_2IppanData
                .Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
                .Shz10PerKazeihyojun = New Shz10PerKazeihyojunData
                .Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
                .Shz10PerKazeiJigyo = New Shz10PerKazeiJigyoData
                .Shz10PerKazeiNogyo = New Shz10PerKazeiNogyoData
                .Shz10PerKazeiFudosan = New Shz10PerKazeiFudosanData
                .Shz10PerKazeiUriage = New Shz10PerKazeiUriageData
                .Shz10PerKazeiShiire = New Shz10PerKazeiShiireData
                'VR030対応
                .ShzVR030Fhyo1_3Ippan = New ShzVR030Fhyo1_3IppanData
                .ShzVR030Fhyo2_1Ippan = New ShzVR030Fhyo2_1IppanData
                .ShzVR030Fhyo2_2Ippan = New ShzVR030Fhyo2_2IppanData
                .ShzVR030Fhyo2_3Ippan = New ShzVR030Fhyo2_3IppanData
                'VR051対応
                .ShzVR051ShinkokushoIppan = New ShzVR051ShinkokushoIppanData
                .ShzVR051ShinkokushoKani = New ShzVR051ShinkokushoKaniData
                .ShzVR051Fhyo2_1Ippan = New ShzVR051Fhyo2_1IppanData
                .ShzVR051Fhyo2_2Ippan = New ShzVR051Fhyo2_2IppanData
                .ShzVR051Fhyo2_3Ippan = New ShzVR051Fhyo2_3IppanData
                .ShzVR051Fhyo6 = New ShzVR051Fhyo6xData
                'VR060対応
                .ShzVR060KazeiJigyo = New ShzVR060KazeiJigyoData
                .ShzVR060KazeiNogyo = New ShzVR060KazeiNogyoData
                .ShzVR060KazeiFudosan = New ShzVR060KazeiFudosanData
                .ShzVR060KazeiUriage = New ShzVR060KazeiUriageData
                .ShzVR060KazeiShiire = New ShzVR060KazeiShiireData
            End With

            ' For each DAC, SelectInfo fetches its rows for the office ID and internal ID from the
            ' user context. Merge then adds them into the dataset that FindDataset returns for the
            ' DAC's TypeDataSetId, so ret carries all 72 tables in a single object.
            For Each inf As ShzDacInterface In infList
                ' Nothing is passed in the positions where DeleteInfo and InsertInfo take the
                ' connection and transaction, so no connection or transaction from this class is
                ' given to SelectInfo.
                ret.FindDataset(inf.TypeDataSetId).Merge(inf.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, ver))
            Next

            ' Every dataset is present in ret even when a DAC returns no rows, because all of them
            ' were created before the loop and merging zero rows leaves them empty.
            Return ret

        Catch ex As Exception

            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 消費税入力データを更新する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="data">消費税本則入力データセット</param>
    ''' <remarks>台帳・科目別明細から呼び出し</remarks>
    Public Sub DeleteInsertData( _
            ByVal userContext As Framework.Data.UserContextData, _
            ByVal data As ShzCommonResultData)

        ' Declared outside the Try and set to Nothing so that both Finally blocks can test it. If
        ' Connection.Create throws, sqlCon stays Nothing and neither Close nor Dispose is
        ' attempted.
        Dim sqlCon As SqlClient.SqlConnection = Nothing
        Try
            ' Opening the connection and starting the transaction happen outside the inner Try. A
            ' failure here gets no Rollback and is not wrapped in Pap05DBException; a SqlException
            ' is rethrown by the outer Catch, and the outer Finally still disposes the connection.
            sqlCon = Connection.Create("Pap05DB")
            sqlCon.Open()
            Dim sqlTran As SqlClient.SqlTransaction = sqlCon.BeginTransaction
            Try
                ' These 14 DACs are the tables this method replaces. The ShzKomonsaki DACs and
                ' ShzShinkokushoKaniDac read by SelectData are not written here, so edits to those
                ' datasets in data are not saved by this method.
                Dim infList As New ArrayList
                Dim jimushoId As String = userContext.JimushoID
                Dim naibuId As Integer = userContext.Komonsaki.NaibuID
                Dim ver As Integer = DataVer

                infList.Add(New ShzJigyoKazeiDac)
                infList.Add(New ShzNogyoKazeiDac)
                infList.Add(New ShzFudosanKazeiDac)
                infList.Add(New ShzKazeiUriageDac)
                infList.Add(New ShzKazeiShiireDac)
                infList.Add(New ShzShiireKojoDac)
                infList.Add(New ShzShisanJokyoDac)
                infList.Add(New ShzFhyo2IppanDac)
                infList.Add(New ShzShinkokushoIppanDac)

                infList.Add(New ShzBaseDac)
                infList.Add(New ShzKanpuMeisaishoDac)
                infList.Add(New ShzKanpuShisanDac)
                infList.Add(New ShzKanpuShiireKingakuDac)
                infList.Add(New ShzKanpuYushutsuDac)

                ' Each DAC first deletes its stored rows and then inserts the rows of its dataset
                ' from data, both on sqlCon under sqlTran. DeleteInfo receives only the office ID,
                ' internal ID and version, not the dataset, so its removal is keyed by those
                ' values. Running it before InsertInfo lets the new rows take the place of the old
                ' ones.
                For Each inf As ShzDacInterface In infList
                    'データ削除
                    inf.DeleteInfo(jimushoId, naibuId, sqlCon, sqlTran, ver)

                    'データ追加
                    inf.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(inf.TypeDataSetId), sqlCon, sqlTran, ver)

                Next

                ' Commit runs only after all 14 DACs have deleted and inserted, so the stored data
                ' for this Komonsaki changes as a whole or not at all.
                sqlTran.Commit()

            Catch ex As Exception

                ' Any exception from a DeleteInfo or InsertInfo call lands here. For example, if
                ' the tenth DAC (ShzBaseDac) fails, the deletes and inserts already done by the
                ' first nine DACs are undone along with it.
                sqlTran.Rollback()

                ' The original exception is kept as the inner exception. A SqlException thrown by
                ' DeleteInfo or InsertInfo is therefore wrapped here and does not reach the outer
                ' Catch unchanged.
                Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            Finally
                ' This Close runs after either Commit or Rollback. The outer Finally then disposes
                ' the same connection, and it is also reached when the connection never opened.
                If sqlCon IsNot Nothing Then
                    sqlCon.Close()
                End If
            End Try
        Catch ex As SqlClient.SqlException
            Throw ex
        Finally
            If sqlCon IsNot Nothing Then
                sqlCon.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 消費税本則入力データを更新する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="data">消費税本則入力データセット</param>
    ''' <remarks>台帳・科目別明細から呼び出し 8％用</remarks>
    Public Sub DeleteInsert8PerData( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal data As ShzCommonResultData)

        ' Same connection and transaction handling as DeleteInsertData, except that there is no
        ' outer Catch. Failures before the inner Try propagate directly, and the Finally still
        ' disposes the connection.
        Dim sqlCon As SqlClient.SqlConnection = Nothing
        Try
            sqlCon = Connection.Create("Pap05DB")
            sqlCon.Open()
            Dim sqlTran As SqlClient.SqlTransaction = sqlCon.BeginTransaction
            Try
                ' The 30 DACs replaced here are the common tables of DeleteInsertData minus
                ' ShzFhyo2IppanDac and ShzShinkokushoIppanDac, plus the Shz8per tables and the
                ' five ShzV272 subject tables. No other dataset in data is written by this method.
                Dim infList As New ArrayList

                infList.Add(New ShzJigyoKazeiDac)
                infList.Add(New ShzNogyoKazeiDac)
                infList.Add(New ShzFudosanKazeiDac)
                infList.Add(New ShzKazeiUriageDac)
                infList.Add(New ShzKazeiShiireDac)
                infList.Add(New ShzShiireKojoDac)
                infList.Add(New ShzShisanJokyoDac)
                infList.Add(New ShzBaseDac)
                infList.Add(New ShzKanpuMeisaishoDac)
                infList.Add(New ShzKanpuShisanDac)
                infList.Add(New ShzKanpuShiireKingakuDac)
                infList.Add(New ShzKanpuYushutsuDac)
                infList.Add(New Shz8perFhyo1IppanDac)
                infList.Add(New Shz8perFhyo2IppanDac)
                infList.Add(New Shz8perFhyo2_2IppanDac)
                infList.Add(New Shz8perFhyo4KaniDac)
                infList.Add(New Shz8perFhyo5KaniDac)
                infList.Add(New Shz8perFhyo5_2KaniDac)
                infList.Add(New Shz8perShinkokushoIppanDac)
                infList.Add(New Shz8perShinkokushoKaniDac)
                infList.Add(New Shz8perJigyoKazeiDac)
                infList.Add(New Shz8perNogyoKazeiDac)
                infList.Add(New Shz8perFudosanKazeiDac)
                infList.Add(New Shz8perKazeiUriageDac)
                infList.Add(New Shz8perKazeiShiireDac)
                'V272
                infList.Add(New ShzV272JigyoKazeiDac)
                infList.Add(New ShzV272NogyoKazeiDac)
                infList.Add(New ShzV272FudosanKazeiDac)
                infList.Add(New ShzV272KazeiUriageDac)
                infList.Add(New ShzV272KazeiShiireDac)

                Dim jimushoId As String = userContext.JimushoID
                Dim naibuId As Integer = userContext.Komonsaki.NaibuID
                Dim ver As Integer = DataVer

                ' Runs delete and then insert for each DAC in list order inside one transaction,
                ' so all 30 tables are replaced together or none are.
                For Each inf As ShzDacInterface In infList
                    'データ削除
                    inf.DeleteInfo(jimushoId, naibuId, sqlCon, sqlTran, ver)

                    'データ追加
                    inf.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(inf.TypeDataSetId), sqlCon, sqlTran, ver)

                Next

                sqlTran.Commit()

            Catch ex As Exception

                ' Rollback undoes every DAC processed so far. The caller receives the original
                ' error as the inner exception of Pap05DBException.
                sqlTran.Rollback()

                Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            Finally
                If sqlCon IsNot Nothing Then
                    sqlCon.Close()
                End If
            End Try
        Finally
            If sqlCon IsNot Nothing Then
                sqlCon.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' 消費税入力データを更新する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="data">消費税入力データセット</param>
    ''' <remarks>一覧から呼び出し 2000/1400用</remarks>
    Public Sub DeleteInsertV272Data( _
            ByVal userContext As Framework.Data.UserContextData, _
            ByVal data As ShzCommonResultData)

        '更新DACインターフェイス群
        Dim infList As New List(Of ShzDacInterface)(20)

        '基礎データ
        infList.Add(New ShzBaseDac)
        '還付メイン
        infList.Add(New ShzKanpuMeisaishoDac)
        '還付資産
        infList.Add(New ShzKanpuShisanDac)
        '還付仕入
        infList.Add(New ShzKanpuShiireKingakuDac)
        '還付輸出
        infList.Add(New ShzKanpuYushutsuDac)

        '8％科目データ
        infList.Add(New Shz8perJigyoKazeiDac)
        infList.Add(New Shz8perNogyoKazeiDac)
        infList.Add(New Shz8perFudosanKazeiDac)
        infList.Add(New Shz8perKazeiUriageDac)
        infList.Add(New Shz8perKazeiShiireDac)

        '国税
        '課税計算
        infList.Add(New ShzV272Fhyo1IppanDac)
        '付表2
        infList.Add(New ShzV272Fhyo2IppanDac)
        infList.Add(New ShzV272Fhyo2_2IppanDac)
        '申告書
        infList.Add(New ShzV272ShinkokushoIppanDac)
        '特例課税仕入
        infList.Add(New ShzV272TokuKazeiShiireDac)
        '事業
        infList.Add(New ShzV272JigyoKazeiDac)
        '農業
        infList.Add(New ShzV272NogyoKazeiDac)
        '不動産
        infList.Add(New ShzV272FudosanKazeiDac)
        '売上
        infList.Add(New ShzV272KazeiUriageDac)
        '仕入
        infList.Add(New ShzV272KazeiShiireDac)
        ' The 20 DACs listed above match the list's initial capacity. The Using blocks take the
        ' place of the explicit Try and Rollback of the older methods. If any DAC throws, the
        ' transaction is disposed uncommitted, which rolls it back, and the exception reaches the
        ' caller unwrapped rather than as Pap05DBException.
        Using sqlCon As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            sqlCon.Open()
            Using sqlTran As SqlClient.SqlTransaction = sqlCon.BeginTransaction
                ' Both calls take the user context values and DataVer directly, the same arguments
                ' the earlier methods pass. The dataset for each DAC is found in data by its
                ' TypeDataSetId.
                For Each inf As ShzDacInterface In infList
                    'データ削除
                    inf.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlCon, sqlTran, DataVer)
                    'データ追加
                    inf.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(inf.TypeDataSetId), sqlCon, sqlTran, DataVer)
                Next
                infList = Nothing
                ' Commit is the last step inside both Using blocks. Leaving them through an
                ' exception before this line discards every delete and insert made for the 20
                ' DACs.
                sqlTran.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 消費税本則入力データを更新する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="data">消費税入力データセット</param>
    ''' <remarks>一覧から呼び出し 10%用</remarks>
    Public Sub DeleteInsert10PerData(
            ByVal userContext As Framework.Data.UserContextData,
            ByVal data As ShzCommonResultData)

        '更新DACインターフェイス群
        Dim infList As New List(Of ShzDacInterface)(19)

        '共通データ
        '基礎データ
        infList.Add(New ShzBaseDac)
        '還付メイン
        infList.Add(New ShzKanpuMeisaishoDac)
        '還付資産
        infList.Add(New ShzKanpuShisanDac)
        '還付仕入
        infList.Add(New ShzKanpuShiireKingakuDac)
        '還付輸出
        infList.Add(New ShzKanpuYushutsuDac)
        '国税
        '付表4（1）
        infList.Add(New Shz10PerT05x01xDac)
        '付表4(2)
        infList.Add(New Shz10PerT05x02xDac)
        '付表4(3)
        infList.Add(New Shz10PerT05x03xDac)
        '付表1-1一般
        infList.Add(New Shz10PerFhyo1_1IppanDac)
        '付表1-2一般
        infList.Add(New Shz10PerFhyo1_2IppanDac)
        '付表2-1一般
        infList.Add(New Shz10PerFhyo2_1IppanDac)
        '付表2-2一般
        infList.Add(New Shz10PerFhyo2_2IppanDac)
        '申告書
        infList.Add(New Shz10PerShinkokushoIppanDac)
        '課税売上等イチブカカル奴
        infList.Add(New Shz10PerKazeihyojunDac)
        'U05 課税計算事業
        infList.Add(New Shz10PerKazeiJigyoDac)
        'U06 課税計算農業
        infList.Add(New Shz10PerKazeiNogyoDac)
        'U07 課税計算不動産
        infList.Add(New Shz10PerKazeiFudosanDac)
        'U08 課税売上
        infList.Add(New Shz10PerKazeiUriageDac)
        'U09 課税仕入
        infList.Add(New Shz10PerKazeiShiireDac)
        ' Same flow as DeleteInsertV272Data, for 19 DACs: the five common tables, the three
        ' Shz10PerT05x tables, the Shz10Per Fhyo and return tables, and the five Shz10Per subject
        ' tables. None of the Shz8per or ShzV272 tables are written here.
        Using sqlCon As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            sqlCon.Open()
            Using sqlTran As SqlClient.SqlTransaction = sqlCon.BeginTransaction
                For Each inf As ShzDacInterface In infList
                    'データ削除
                    inf.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlCon, sqlTran, DataVer)
                    'データ追加
                    inf.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(inf.TypeDataSetId), sqlCon, sqlTran, DataVer)
                Next
                infList = Nothing
                ' Reached only if every DAC succeeded. Otherwise, disposing sqlTran at End Using
                ' rolls back all 19 replacements.
                sqlTran.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 消費税本則入力VR030データを更新する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="data">消費税入力データセット</param>
    ''' <remarks>一覧から呼び出し VR030用</remarks>
    Public Sub DeleteInsertVR030Data(
            ByVal userContext As Framework.Data.UserContextData,
            ByVal data As ShzCommonResultData)

        '更新DACインターフェイス群
        Dim infList As New List(Of ShzDacInterface)(19)

        '共通データ
        '基礎データ
        infList.Add(New ShzBaseDac)
        '還付メイン
        infList.Add(New ShzKanpuMeisaishoDac)
        '還付資産
        infList.Add(New ShzKanpuShisanDac)
        '還付仕入
        infList.Add(New ShzKanpuShiireKingakuDac)
        '還付輸出
        infList.Add(New ShzKanpuYushutsuDac)
        '国税
        '付表4（1）
        infList.Add(New Shz10PerT05x01xDac)
        '付表4(2)
        infList.Add(New Shz10PerT05x02xDac)
        '付表4(3)
        infList.Add(New Shz10PerT05x03xDac)
        '付表1-1一般
        infList.Add(New Shz10PerFhyo1_1IppanDac)
        '付表1-2一般
        infList.Add(New Shz10PerFhyo1_2IppanDac)
        '付表1-3一般
        infList.Add(New ShzVR030Fhyo1_3IppanDac)
        '付表2-1一般
        infList.Add(New ShzVR030Fhyo2_1IppanDac)
        '付表2-2一般
        infList.Add(New ShzVR030Fhyo2_2IppanDac)
        '付表2-3一般
        infList.Add(New ShzVR030Fhyo2_3IppanDac)
        '申告書
        infList.Add(New Shz10PerShinkokushoIppanDac)
        '課税売上等イチブカカル奴
        infList.Add(New Shz10PerKazeihyojunDac)
        'U05 課税計算事業
        infList.Add(New Shz10PerKazeiJigyoDac)
        'U06 課税計算農業
        infList.Add(New Shz10PerKazeiNogyoDac)
        'U07 課税計算不動産
        infList.Add(New Shz10PerKazeiFudosanDac)
        'U08 課税売上
        infList.Add(New Shz10PerKazeiUriageDac)
        'U09 課税仕入
        infList.Add(New Shz10PerKazeiShiireDac)
        ' The 21 DACs here exceed the initial capacity of 19, and the list grows past it. Compared
        ' with DeleteInsert10PerData, Shz10PerFhyo2_1IppanDac and Shz10PerFhyo2_2IppanDac are
        ' replaced by their ShzVR030 counterparts, and ShzVR030Fhyo1_3IppanDac and
        ' ShzVR030Fhyo2_3IppanDac are added. The transaction handling is the same.
        Using sqlCon As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            sqlCon.Open()
            Using sqlTran As SqlClient.SqlTransaction = sqlCon.BeginTransaction
                For Each inf As ShzDacInterface In infList
                    'データ削除
                    inf.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlCon, sqlTran, DataVer)
                    'データ追加
                    inf.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(inf.TypeDataSetId), sqlCon, sqlTran, DataVer)
                Next
                infList = Nothing
                ' As in the other Using-based methods, a failure in any of the 21 DACs skips this
                ' Commit and the disposed transaction rolls back.
                sqlTran.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 消費税本則VR051入力データを更新する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="data">消費税入力データセット</param>
    ''' <remarks>一覧から呼び出し VR051用</remarks>
    Public Sub DeleteInsertVR051Data(
            ByVal userContext As Framework.Data.UserContextData,
            ByVal data As ShzCommonResultData)

        '更新DACインターフェイス群
        Dim infList As New List(Of ShzDacInterface)(19)

        '基礎データ
        infList.Add(New ShzBaseDac)

        '還付メイン
        infList.Add(New ShzKanpuMeisaishoDac)

        '還付資産
        infList.Add(New ShzKanpuShisanDac)

        '還付仕入
        infList.Add(New ShzKanpuShiireKingakuDac)

        '還付輸出
        infList.Add(New ShzKanpuYushutsuDac)

        '付表4（1）
        infList.Add(New Shz10PerT05x01xDac)

        '付表4(2)
        infList.Add(New Shz10PerT05x02xDac)

        '付表4(3)
        infList.Add(New Shz10PerT05x03xDac)

        '付表1-1一般
        infList.Add(New Shz10PerFhyo1_1IppanDac)

        '付表1-2一般
        infList.Add(New Shz10PerFhyo1_2IppanDac)

        '付表1-3一般
        infList.Add(New ShzVR030Fhyo1_3IppanDac)

        '付表2-1一般
        infList.Add(New ShzVR051Fhyo2_1IppanDac)

        '付表2-2一般
        infList.Add(New ShzVR051Fhyo2_2IppanDac)

        '付表2-3一般
        infList.Add(New ShzVR051Fhyo2_3IppanDac)

        '付表6
        infList.Add(New ShzVR051Fhyo6xDac)

        '申告書
        infList.Add(New ShzVR051ShinkokushoIppanDac)

        '課税売上等イチブカカル奴
        infList.Add(New Shz10PerKazeihyojunDac)

        'U05 課税計算事業
        infList.Add(New ShzVR060KazeiJigyoDac)

        'U06 課税計算農業
        infList.Add(New ShzVR060KazeiNogyoDac)

        'U07 課税計算不動産
        infList.Add(New ShzVR060KazeiFudosanDac)

        'U08 課税売上
        infList.Add(New ShzVR060KazeiUriageDac)

        'U09 課税仕入
        infList.Add(New ShzVR060KazeiShiireDac)

        ' Here 22 DACs are written. The ShzVR051 DACs for Fhyo2_1 to Fhyo2_3, Fhyo6x and the
        ' return replace their earlier counterparts, and the ShzVR060 subject DACs replace the
        ' Shz10Per ones. The T05x, Fhyo1_1, Fhyo1_2, Kazeihyojun and ShzVR030Fhyo1_3 DACs are
        ' reused. The DeleteInsert methods share no list, so each variant's DAC set is changed
        ' only in its own method.
        Using sqlCon As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            sqlCon.Open()
            Using sqlTran As SqlClient.SqlTransaction = sqlCon.BeginTransaction
                For Each inf As ShzDacInterface In infList
                    'データ削除
                    inf.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlCon, sqlTran, DataVer)
                    'データ追加
                    inf.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(inf.TypeDataSetId), sqlCon, sqlTran, DataVer)
                Next
                infList = Nothing
                ' Commit follows all 22 delete and insert pairs. ShzVR051ShinkokushoKaniDac is in
                ' no list here, so although SelectData reads it, no method of this class writes
                ' it.
                sqlTran.Commit()
            End Using
        End Using
    End Sub

End Class
