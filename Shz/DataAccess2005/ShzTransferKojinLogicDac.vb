' Reads one client's consumption-tax data through a fixed list of table-level DACs and writes a
' DataSet back through nearly the same list under another internal ID. SelectData takes the office
' ID and internal ID from the user context, calls SelectInfo on each DAC in turn, and merges the
' results into one DataSet returned in ShzTransferKojinLogicResultData. DeleteInsertData calls
' InsertInfo on the same DACs, except ShzKomonsakiInfoDac, with a supplied DataSet and target
' internal ID. Everything runs on the caller's connection and transaction, which neither method
' opens, commits or closes.
Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data


Imports System.Data.SqlTypes
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Shz.Data2005


''' <summary>
''' Has no fields of its own. Each call creates new DAC objects, so calls are independent apart from
''' the connection and transaction the caller shares between them.
''' </summary>
Public Class ShzTransferKojinLogicDac
    Inherits DacBase

    '''--------------------------------------------------------------------
    ''' <summary>
    '''     移送元用個人用データ取得処理</summary>
    ''' <param name="userContext">
    '''     UserContextクラス</param>
    ''' <param name="con">
    '''     SqlConnectionクラス</param>
    ''' <param name="trans">
    '''     SqlTransactionクラス</param>
    ''' <returns>
    '''     アウトプットクラス</returns>
    '''--------------------------------------------------------------------
    Public Function SelectData( _
        ByVal userContext As UserContextData _
        , ByVal con As SqlConnection _
        , ByVal trans As SqlTransaction _
        ) _
        As ShzTransferKojinLogicResultData

        ' The Catch rethrows unchanged. An exception from any DAC ends the loop there, the partly
        ' merged DataSet is discarded, and the caller's transaction still holds whatever ran
        ' before.
        Try
            'Daoを保持するコレクション
            Dim dacList As New ArrayList
            ' Begins empty and only receives data through Merge, so the result is never Nothing,
            ' even if no DAC returns rows.
            Dim retDataSet As New DataSet
            ' The office ID is the same for reading and writing in this class; only the internal
            ' ID differs between SelectData and DeleteInsertData.
            Dim JimushoID As String = userContext.JimushoID
            ' The source internal ID is taken from the client set in the user context. A Komonsaki
            ' of Nothing makes this line throw before any query runs.
            Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
            ' Passed as-is to every DAC. This method never skips a DAC because of the version, so
            ' every DAC is called for every version.
            Dim SubSystemVersion As Integer = userContext.SubSystemVersion

            'Daoを生成
            With dacList
                ' Calls run in list order. ShzKomonsakiInfoDac is read here but has no entry in
                ' DeleteInsertData's list, so this class never calls InsertInfo on it.
                .Add(New ShzKomonsakiInfoDac)
                .Add(New ShzJigyoKazeiDac)
                .Add(New ShzNogyoKazeiDac)
                .Add(New ShzFudosanKazeiDac)
                .Add(New ShzKazeiUriageDac)
                .Add(New ShzKazeiShiireDac)
                .Add(New ShzShiireKojoDac)
                .Add(New ShzShisanJokyoDac)
                ' ShzShiireKojoHojinDac and ShzMainKazeiShiireDac come after the two Shinkokusho
                ' DACs here. DeleteInsertData keeps this same order, so a change of order should
                ' be made in both lists.
                .Add(New ShzFhyo2IppanDac)
                .Add(New ShzFhyo5KaniDac)
                .Add(New ShzShinkokushoIppanDac) '20006/10/26 消費税法人用申告書を追加  
                .Add(New ShzShinkokushoKaniDac) '20007/02/19 消費税法人用申告書（簡易）を追加  
                .Add(New ShzShiireKojoHojinDac)
                .Add(New ShzMainKazeiShiireDac)
                .Add(New ShzKentoInfoDac)
                .Add(New ShzNofushoDac) '20007/06/05 消費税納付書       
                .Add(New ShzBaseDac)     '20007/04/13 消費税基礎データ
                .Add(New ShzKanpuMeisaishoDac) '20007/06/05 消費税還付明細書          
                .Add(New ShzKanpuShiireKingakuDac) '20008/01/13 消費税還付仕入金額一覧表   

                ' The version groups that follow are added next to the earlier DACs instead of
                ' replacing them, so a single read covers every group. A new DAC also needs an
                ' entry in DeleteInsertData if its data is to be written.
                .Add(New Shz8perFhyo1IppanDac) '20009/09/09
                .Add(New Shz8perFhyo2IppanDac)
                .Add(New Shz8perFhyo2_2IppanDac)
                .Add(New Shz8perFhyo4KaniDac)
                .Add(New Shz8perFhyo5KaniDac)
                .Add(New Shz8perFhyo5_2KaniDac)
                .Add(New Shz8perShinkokushoIppanDac) '20006/10/26 消費税法人用申告書を追加 
                .Add(New Shz8perShinkokushoKaniDac) '20007/02/19 消費税法人用申告書（簡易）を追加  
                .Add(New Shz8perJigyoKazeiDac) '20009/09/09
                .Add(New Shz8perNogyoKazeiDac)
                .Add(New Shz8perFudosanKazeiDac)
                .Add(New Shz8perKazeiUriageDac)
                .Add(New Shz8perKazeiShiireDac)

                '2010/09/01 六訂対応 インボイス.start
                .Add(New Shz6ShuFhyo5KaniDac)
                .Add(New Shz6ShuFhyo5_2KaniDac)
                .Add(New Shz6ShuShinkokushoKaniDac)
                '2010/09/01 六訂対応 インボイス.end
                '2013/02/15 八訂対応 インボイス追加 START
                .Add(New ShzV272JigyoKazeiDac)
                .Add(New ShzV272NogyoKazeiDac)
                .Add(New ShzV272FudosanKazeiDac)
                .Add(New ShzV272KazeiUriageDac)
                .Add(New ShzV272KazeiShiireDac)
                .Add(New ShzV272Fhyo1IppanDac)
                .Add(New ShzV272Fhyo2IppanDac)
                .Add(New ShzV272Fhyo2_2IppanDac)
                .Add(New ShzV272ShinkokushoIppanDac)
                .Add(New ShzV272TokuKazeiShiireDac)
                '2013/02/15 八訂対応 インボイス追加 END
                '2019/02/14 十訂対応 インボイス追加 START
                .Add(New Shz10PerFhyo1_1IppanDac)
                .Add(New Shz10PerFhyo1_2IppanDac)
                .Add(New Shz10PerFhyo2_1IppanDac)
                .Add(New Shz10PerFhyo2_2IppanDac)
                .Add(New Shz10PerShinkokushoIppanDac)
                .Add(New Shz10PerKazeihyojunDac)
                .Add(New Shz10PerFhyo4_1KaniDac)
                .Add(New Shz10PerFhyo4_2KaniDac)
                .Add(New Shz10PerFhyo5_1KaniDac)
                .Add(New Shz10PerFhyo5_2KaniDac)
                .Add(New Shz10PerShinkokushoKaniDac)
                .Add(New Shz10PerT05x01xDac)
                .Add(New Shz10PerT05x02xDac)
                .Add(New Shz10PerT05x03xDac)
                .Add(New Shz10PerKazeiJigyoDac)
                .Add(New Shz10PerKazeiNogyoDac)
                .Add(New Shz10PerKazeiFudosanDac)
                .Add(New Shz10PerKazeiUriageDac)
                .Add(New Shz10PerKazeiShiireDac)
                '2019/02/14 十訂対応 インボイス追加 END

                .Add(New ShzVR030Fhyo1_3IppanDac)  'VR030 消費税法人用Fhyo1-3 2022/04/19
                .Add(New ShzVR030Fhyo2_1IppanDac)   'VR030 消費税法人用Fhyo2-1 2022/04/19
                .Add(New ShzVR030Fhyo2_2IppanDac)   'VR030 消費税法人用Fhyo2-2 2022/04/19
                .Add(New ShzVR030Fhyo2_3IppanDac)   'VR030 消費税法人用Fhyo2-3 2022/04/19
                .Add(New ShzVR030Fhyo4_3KaniDac)   'VR030 消費税法人用Fhyo4-3(簡易) 2022/04/19 
                .Add(New ShzVR030Fhyo5_3KaniDac)   'VR030 消費税法人用Fhyo5-3(簡易) 2022/04/19

                .Add(New ShzVR051ShinkokushoIppanDac) 'VR051 消費税法人用申告書(一般) 2023/07//14
                .Add(New ShzVR051ShinkokushoKaniDac) 'VR051 消費税法人用申告書(簡易) 2023/07//14
                .Add(New ShzVR051Fhyo2_1IppanDac)  'VR051 消費税法人用Fhyo2-1 　2023/07/14
                .Add(New ShzVR051Fhyo2_2IppanDac)  'VR051 消費税法人用Fhyo2-2 　2023/07/14
                .Add(New ShzVR051Fhyo2_3IppanDac)  'VR051 消費税法人用Fhyo2-3 　2023/07/14
                .Add(New ShzVR051Fhyo6xDac) 'VR051 消費税法人用Fhyo6x(一般) 　2023/07/14

                .Add(New ShzVR060KazeiJigyoDac) 'VR060 課税事業 　2023/11/06
                .Add(New ShzVR060KazeiNogyoDac) 'VR060 農業    　2023/11/06
                .Add(New ShzVR060KazeiFudosanDac)'VR060 不動産　　2023/11/06
                .Add(New ShzVR060KazeiUriageDac)'VR060 売上　　2023/11/06
                .Add(New ShzVR060KazeiShiireDac)'VR060 仕入　　2023/11/06
            End With


            'ループの為
            Dim dac As ShzDacInterface
            ' Elements of the ArrayList are Object and are converted to ShzDacInterface at run
            ' time under Option Strict Off. A class that does not implement the interface only
            ' fails, with InvalidCastException, when the loop reaches it. Merge adds unseen tables
            ' and combines same-named ones, matching rows on the primary key where one exists.
            For Each dac In dacList
                'データセットにマージする
                retDataSet.Merge(dac.SelectInfo(JimushoID, NaibuID, con, trans, SubSystemVersion))
            Next

            'アウトプットデータセットにセット
            Dim resultData As New ShzTransferKojinLogicResultData
            resultData.TransferKojinData = retDataSet
            Return resultData

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '''--------------------------------------------------------------------
    ''' <summary>
    '''     移送元用削除処理および移送先への登録処理</summary>
    ''' <param name="userContext">
    '''     UserContextクラス</param>
    ''' <returns>
    '''     アウトプットクラス</returns>
    '''--------------------------------------------------------------------
    Public Function DeleteInsertData( _
        ByVal userContext As UserContextData _
        , ByVal NewNaibuID As Integer _
        , ByVal ds As DataSet _
        , ByVal con As SqlConnection _
        , ByVal trans As SqlTransaction _
        ) As ShzTransferKojinLogicResultData

        ' Rethrows unchanged. The first failing InsertInfo ends the loop, and inserts already done
        ' by earlier DACs remain in the caller's transaction until the caller commits or rolls
        ' back.
        Try
            'Daoを保持するコレクション
            Dim dacList As New ArrayList

            ' The office ID still comes from the user context, so data stays under the same office
            ' and only the internal ID changes.
            Dim JimushoID As String = userContext.JimushoID
            ' Example: reading the client with internal ID 100 and passing NewNaibuID 300 here
            ' sends 300, with the DataSet read under 100, to every InsertInfo call below.
            Dim NaibuID As Integer = NewNaibuID
            Dim SubSystemVersion As Integer = userContext.SubSystemVersion

            'Daoを生成
            With dacList
                ' Matches SelectData's list and order, minus ShzKomonsakiInfoDac, so a DataSet
                ' from SelectData reaches the DACs that filled it.
                .Add(New ShzJigyoKazeiDac)
                .Add(New ShzNogyoKazeiDac)
                .Add(New ShzFudosanKazeiDac)
                .Add(New ShzKazeiUriageDac)
                .Add(New ShzKazeiShiireDac)
                .Add(New ShzShiireKojoDac)
                .Add(New ShzShisanJokyoDac)
                .Add(New ShzFhyo2IppanDac)
                .Add(New ShzFhyo5KaniDac)
                .Add(New ShzShinkokushoIppanDac) '20006/10/26 消費税法人用申告書を追加 
                .Add(New ShzShinkokushoKaniDac) '20007/02/19 消費税法人用申告書（簡易）を追加  
                .Add(New ShzShiireKojoHojinDac)
                .Add(New ShzMainKazeiShiireDac)
                .Add(New ShzKentoInfoDac)
                .Add(New ShzNofushoDac) '20007/06/05 消費税納付書
                .Add(New ShzBaseDac)     '20007/04/13 消費税基礎データ
                .Add(New ShzKanpuMeisaishoDac) '20007/06/05 消費税還付明細書          
                .Add(New ShzKanpuShiireKingakuDac) '20008/01/13 消費税還付仕入金額一覧表   

                .Add(New Shz8perFhyo1IppanDac) '20009/09/09
                .Add(New Shz8perFhyo2IppanDac)
                .Add(New Shz8perFhyo2_2IppanDac)
                .Add(New Shz8perFhyo4KaniDac)
                .Add(New Shz8perFhyo5KaniDac)
                .Add(New Shz8perFhyo5_2KaniDac)
                .Add(New Shz8perShinkokushoIppanDac) '20006/10/26 消費税法人用申告書を追加 
                .Add(New Shz8perShinkokushoKaniDac) '20007/02/19 消費税法人用申告書（簡易）を追加  
                .Add(New Shz8perJigyoKazeiDac) '20009/09/09
                .Add(New Shz8perNogyoKazeiDac)
                .Add(New Shz8perFudosanKazeiDac)
                .Add(New Shz8perKazeiUriageDac)
                .Add(New Shz8perKazeiShiireDac)

                '2010/09/01 六訂対応 インボイス.start
                .Add(New Shz6ShuFhyo5KaniDac)
                .Add(New Shz6ShuFhyo5_2KaniDac)
                .Add(New Shz6ShuShinkokushoKaniDac)
                '2010/09/01 六訂対応 インボイス.end
                '2013/02/15 八訂対応 インボイス追加 START
                .Add(New ShzV272JigyoKazeiDac)
                .Add(New ShzV272NogyoKazeiDac)
                .Add(New ShzV272FudosanKazeiDac)
                .Add(New ShzV272KazeiUriageDac)
                .Add(New ShzV272KazeiShiireDac)
                .Add(New ShzV272Fhyo1IppanDac)
                .Add(New ShzV272Fhyo2IppanDac)
                .Add(New ShzV272Fhyo2_2IppanDac)
                .Add(New ShzV272ShinkokushoIppanDac)
                .Add(New ShzV272TokuKazeiShiireDac)
                '2013/02/15 八訂対応 インボイス追加 END
                '2019/02/14 十訂対応 インボイス追加 START
                .Add(New Shz10PerFhyo1_1IppanDac)
                .Add(New Shz10PerFhyo1_2IppanDac)
                .Add(New Shz10PerFhyo2_1IppanDac)
                .Add(New Shz10PerFhyo2_2IppanDac)
                .Add(New Shz10PerShinkokushoIppanDac)
                .Add(New Shz10PerKazeihyojunDac)
                .Add(New Shz10PerFhyo4_1KaniDac)
                .Add(New Shz10PerFhyo4_2KaniDac)
                .Add(New Shz10PerFhyo5_1KaniDac)
                .Add(New Shz10PerFhyo5_2KaniDac)
                .Add(New Shz10PerShinkokushoKaniDac)
                .Add(New Shz10PerT05x01xDac)
                .Add(New Shz10PerT05x02xDac)
                .Add(New Shz10PerT05x03xDac)
                .Add(New Shz10PerKazeiJigyoDac)
                .Add(New Shz10PerKazeiNogyoDac)
                .Add(New Shz10PerKazeiFudosanDac)
                .Add(New Shz10PerKazeiUriageDac)
                .Add(New Shz10PerKazeiShiireDac)
                '2019/02/14 十訂対応 インボイス追加 END

                .Add(New ShzVR030Fhyo1_3IppanDac)  'VR030 消費税法人用Fhyo1-3 2022/04/19
                .Add(New ShzVR030Fhyo2_1IppanDac)   'VR030 消費税法人用Fhyo2-1 2022/04/19
                .Add(New ShzVR030Fhyo2_2IppanDac)   'VR030 消費税法人用Fhyo2-2 2022/04/19
                .Add(New ShzVR030Fhyo2_3IppanDac)   'VR030 消費税法人用Fhyo2-3 2022/04/19
                .Add(New ShzVR030Fhyo4_3KaniDac)   'VR030 消費税法人用Fhyo4-3(簡易) 2022/04/19 
                .Add(New ShzVR030Fhyo5_3KaniDac)   'VR030 消費税法人用Fhyo5-3(簡易) 2022/04/19

                .Add(New ShzVR051ShinkokushoIppanDac) 'VR051 消費税法人用申告書(一般) 2023/07//14
                .Add(New ShzVR051ShinkokushoKaniDac) 'VR051 消費税法人用申告書(簡易) 2023/07//14
                .Add(New ShzVR051Fhyo2_1IppanDac)  'VR051 消費税法人用Fhyo2-1 　2023/07/14
                .Add(New ShzVR051Fhyo2_2IppanDac)  'VR051 消費税法人用Fhyo2-2 　2023/07/14
                .Add(New ShzVR051Fhyo2_3IppanDac)  'VR051 消費税法人用Fhyo2-3 　2023/07/14
                .Add(New ShzVR051Fhyo6xDac) 'VR051 消費税法人用Fhyo6x(一般) 　2023/07/14

                .Add(New ShzVR060KazeiJigyoDac) 'VR060 課税事業 　2023/11/06
                .Add(New ShzVR060KazeiNogyoDac) 'VR060 農業    　2023/11/06
                .Add(New ShzVR060KazeiFudosanDac)'VR060 不動産　　2023/11/06
                .Add(New ShzVR060KazeiUriageDac)'VR060 売上　　2023/11/06
                .Add(New ShzVR060KazeiShiireDac)'VR060 仕入　　2023/11/06
            End With


            'ループの為
            Dim dac As ShzDacInterface
            ' Each InsertInfo receives the same whole ds, not a slice meant for that DAC, and the
            ' calls run in list order. Nothing is collected from them, so a DAC signals failure
            ' only by throwing.
            For Each dac In dacList
                'データセットにマージする
                dac.InsertInfo(JimushoID, NaibuID, ds, con, trans, SubSystemVersion)
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
