' Reads one client's consumption-tax data through a fixed list of table-level DACs and writes a
' DataSet back through nearly the same list under another internal ID. SelectData takes the office
' ID and internal ID from the user context, calls SelectInfo on every DAC in order, and merges
' each returned DataSet into a single one wrapped in ShzTransferHojinLogicResultData.
' DeleteInsertData takes a DataSet and a target internal ID and calls InsertInfo on the same DACs,
' leaving out ShzKomonsakiInfoDac. Both methods work on the connection and transaction the caller
' passes and never open, commit or close them, so the caller decides whether the whole transfer
' stands.
Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

Imports System.Data.SqlTypes
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Declares no fields of its own, and each method builds fresh DAC instances on every call, so two
''' calls share nothing except the connection and transaction they are given.
''' </summary>
Public Class ShzTransferHojinLogicDac
    Inherits DacBase

    ''' <summary>
    ''' 法人用データ取得処理
    ''' </summary>
    ''' <param name="userContext">UserContextクラス</param>
    ''' <param name="con">SqlConnectionクラス</param>
    ''' <param name="trans">SqlTransactionクラス</param>
    ''' <returns>アウトプットクラス</returns>
    Public Function SelectData(ByVal userContext As UserContextData, _
ByVal con As SqlConnection, ByVal trans As SqlTransaction) _
        As ShzTransferHojinLogicResultData

        ' The Catch only rethrows, so an exception from any DAC stops the loop at that DAC and
        ' reaches the caller. The DataSet built so far is dropped, and any database work done
        ' before it stays in the caller's transaction.
        Try
            'Daoを保持するコレクション
            Dim dacList As ArrayList = New ArrayList
            ' Starts empty and only grows through Merge, so the returned DataSet is never Nothing,
            ' even when every DAC finds no rows.
            Dim retDataSet As New DataSet
            ' The office ID goes unchanged to every DAC. Reading and writing both use the
            ' context's office ID, so only the internal ID can differ between the two sides.
            Dim JimushoID As String = userContext.JimushoID
            ' The source internal ID comes from the client currently set in the user context. If
            ' Komonsaki is Nothing, this line throws before any DAC runs.
            Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
            ' Passed unchanged to every SelectInfo call. No DAC is skipped here because of the
            ' version, so the full list is queried whatever its value.
            Dim SubSystemVersion As Integer = userContext.SubSystemVersion

            'Daoを生成
            With dacList
                ' List order is call order. ShzKomonsakiInfoDac appears only in this read list;
                ' DeleteInsertData has no such entry, so InsertInfo is never called on it by this
                ' class.
                .Add(New ShzKomonsakiInfoDac)
                .Add(New ShzJigyoKazeiDac)
                .Add(New ShzNogyoKazeiDac)
                .Add(New ShzFudosanKazeiDac)
                .Add(New ShzKazeiUriageDac)
                .Add(New ShzKazeiShiireDac)
                .Add(New ShzShiireKojoDac)
                .Add(New ShzShisanJokyoDac)
                .Add(New ShzShiireKojoHojinDac)
                .Add(New ShzMainKazeiShiireDac)
                .Add(New ShzFhyo2IppanDac)
                .Add(New ShzFhyo5KaniDac)
                .Add(New ShzShinkokushoIppanDac) '20006/10/26 消費税法人用申告書を追加  
                .Add(New ShzShinkokushoKaniDac) '20007/02/19 消費税法人用申告書（簡易）を追加  
                .Add(New ShzKentoInfoDac)
                .Add(New ShzNofushoDac) '20007/06/05 消費税納付書       
                .Add(New ShzBaseDac)     '20007/04/13 消費税基礎データ
                .Add(New ShzKanpuMeisaishoDac) '20007/06/05 消費税還付明細書          
                .Add(New ShzKanpuShiireKingakuDac) '20008/01/13 消費税還付仕入金額一覧表   

                ' Each later group (8per, 6Shu, V272, 10Per, VR030, VR051, VR060) is added
                ' alongside the earlier DACs rather than replacing them, so one call reads every
                ' group. A new DAC must be added here and, for writing, in DeleteInsertData too.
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
            ' ArrayList holds Object, and the For Each converts each element to ShzDacInterface.
            ' With Option Strict Off, a class that does not implement the interface still compiles
            ' but throws InvalidCastException when the loop reaches it. Merge adds tables it has
            ' not seen and folds same-named tables together, matching rows on the primary key
            ' where one is defined.
            For Each dac In dacList
                'データセットにマージする
                retDataSet.Merge(dac.SelectInfo(JimushoID, NaibuID, con, trans, SubSystemVersion))
            Next


            ' Only the merged DataSet is set on the result. The caller gets back the same DataSet
            ' instance, not a copy.
            Dim resultData As New ShzTransferHojinLogicResultData
            resultData.TransferHojinData = retDataSet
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
        ) As ShzTransferHojinLogicResultData

        ' As in SelectData, the Catch only rethrows, so the first DAC that throws ends the loop.
        ' Inserts already made by earlier DACs stay in the caller's transaction for it to commit
        ' or roll back.
        Try
            'Daoを保持するコレクション
            Dim dacList As New ArrayList

            ' The office ID still comes from the user context, while the internal ID below comes
            ' from the parameter, so rows are written under the same office.
            Dim JimushoID As String = userContext.JimushoID
            ' Example: if SelectData read the client with internal ID 100 and the caller passes
            ' NewNaibuID 200, every InsertInfo below receives 200 together with the DataSet read
            ' under 100.
            Dim NaibuID As Integer = NewNaibuID
            Dim SubSystemVersion As Integer = userContext.SubSystemVersion

            'Daoを生成
            With dacList
                ' Same DACs in the same order as SelectData, minus ShzKomonsakiInfoDac. A DataSet
                ' produced by SelectData is therefore offered to the DACs that filled it.
                .Add(New ShzJigyoKazeiDac)
                .Add(New ShzNogyoKazeiDac)
                .Add(New ShzFudosanKazeiDac)
                .Add(New ShzKazeiUriageDac)
                .Add(New ShzKazeiShiireDac)
                .Add(New ShzShiireKojoDac)
                .Add(New ShzShisanJokyoDac)
                .Add(New ShzShiireKojoHojinDac)
                .Add(New ShzMainKazeiShiireDac)
                .Add(New ShzFhyo2IppanDac)
                .Add(New ShzFhyo5KaniDac)
                .Add(New ShzShinkokushoIppanDac) '20006/10/26 消費税法人用申告書を追加  
                .Add(New ShzShinkokushoKaniDac) '20007/02/19 消費税法人用申告書（簡易）を追加  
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
            ' Every InsertInfo receives the whole ds instance, not a per-DAC slice, and the calls
            ' run one after another in list order. The loop collects nothing from them, so a DAC
            ' can only signal failure by throwing.
            For Each dac In dacList
                'データセットにマージする
                dac.InsertInfo(JimushoID, NaibuID, ds, con, trans, SubSystemVersion)
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
