' Loads and saves the data for one client's review-input screen, always passing data version 2005.
' Each read method creates a new ShzKentouInputResultData and gives it one empty typed
' sub-dataset. It then asks a table-specific DAC for rows keyed by the office ID from the user
' context and, except for the staff read, the client's internal ID. The rows are merged into the
' dataset that FindDataset returns for that DAC's TypeDataSetId. DeleteInsertData goes the other
' way and replaces the rows of two tables from such a result object inside one transaction.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 本決算データテーブル(Shz_KentouInput)アクセスクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.1.0")> _
Public Class ShzKentouInputDac
    Inherits DacBase

    ''' <summary>処理対象のデータバージョン</summary>
    Private Const DataVer As Integer = 2005

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <returns>検索結果DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) As ShzKentouInputResultData

        Try
            Dim retData As New ShzKentouInputResultData
            ' This overload fills only the client-information sub-dataset, so callers should read
            ' only that part of the result.
            retData.ShzKomonsakiInfoData = New ShzKomonsakiInfoData
            Dim komonsakiInfoDac As New ShzKomonsakiInfoDac
            retData.FindDataset(komonsakiInfoDac.TypeDataSetId).Merge(komonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <param name="kisu">期数</param>
    ''' <returns>検索結果DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData, ByVal kisu As Integer) As ShzKentouInputResultData

        Try
            Dim retData As New ShzKentouInputResultData
            retData.ShzKomonsakiEigyoSeisekiData = New ShzKomonsakiEigyoSeisekiData
            Dim eigyoSeisekiDac As New ShzKomonsakiEigyoSeisekiDac
            ' Selecting by period number: an Integer argument picks this overload, while a Date
            ' picks the next one, so the argument's type decides which query runs.
            retData.FindDataset(eigyoSeisekiDac.TypeDataSetId).Merge(eigyoSeisekiDac.SelectKisuInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, kisu, , , DataVer))
            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <param name="fromJigyoNendo">開始年度</param>
    ''' <returns>検索結果DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData, ByVal fromJigyoNendo As Date) As ShzKentouInputResultData

        Try
            Dim retData As New ShzKentouInputResultData
            retData.ShzKomonsakiEigyoSeisekiData = New ShzKomonsakiEigyoSeisekiData
            Dim eigyoSeisekiDac As New ShzKomonsakiEigyoSeisekiDac
            ' Same target as the kisu overload, the operating-results sub-dataset, but rows are
            ' chosen from the fiscal-year date fromJigyoNendo rather than a period number.
            retData.FindDataset(eigyoSeisekiDac.TypeDataSetId).Merge(eigyoSeisekiDac.SelectKikanInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, fromJigyoNendo, , , DataVer))
            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <param name="toJigyoNendo">終了年度</param>
    ''' <param name="todokedeName1">届出名1</param>
    ''' <param name="todokedeName2">届出名2</param>
    ''' <returns>検索結果DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData, ByVal toJigyoNendo As Date, ByVal todokedeName1 As String, ByVal todokedeName2 As String) As ShzKentouInputResultData

        Try
            Dim retData As New ShzKentouInputResultData
            retData.ShzKomonsakiShohizeiTodokeInfoData = New ShzKomonsakiShohizeiTodokeInfoData
            Dim shohizeiTodokeInfoDac As New ShzKomonsakiShohizeiTodokeInfoDac
            ' The two filing names narrow the search. The period runs from the from fiscal
            ' year held in userContext.Komonsaki to the passed toJigyoNendo.
            retData.FindDataset(shohizeiTodokeInfoDac.TypeDataSetId).Merge(shohizeiTodokeInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, todokedeName1, todokedeName2 _
                                                                                       , userContext.Komonsaki.FromJigyoNendo, toJigyoNendo, _
                                                                                       , , DataVer))
            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <returns>検索結果DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectShokuinData(ByVal userContext As Framework.Data.UserContextData) As ShzKentouInputResultData

        Try
            Dim retData As New ShzKentouInputResultData
            retData.ShzShokuinInfoData = New ShzShokuinInfoData
            Dim shokuinInfoDac As New ShzShokuinInfoDac
            ' Staff data is read by office only; no client internal ID is passed, so every client
            ' of the same office gets the same result.
            retData.FindDataset(shokuinInfoDac.TypeDataSetId).Merge(shokuinInfoDac.SelectInfo(userContext.JimushoID, , , DataVer))
            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    '''　検索
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <returns>Select結果</returns>
    ''' <remarks></remarks>
    Public Function SelectKentoInfoData(ByVal userContext As Framework.Data.UserContextData) As ShzKentouInputResultData
        Try
            Dim retData As New ShzKentouInputResultData
            retData.ShzKentoInfoData = New ShzKentoInfoData
            Dim kentoinfoDac As New ShzKentoInfoDac
            ' Review information is keyed by office and client internal ID, like the
            ' client-information read.
            retData.FindDataset(kentoinfoDac.TypeDataSetId).Merge(kentoinfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' 更新
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <param name="data">更新データ</param>
    ''' <remarks></remarks>
    Public Sub DeleteInsertData(ByVal userContext As Framework.Data.UserContextData, _
                                ByVal data As ShzKentouInputResultData)

        Try
            ' The connection is opened once here so that every delete and insert below shares it
            ' and the single transaction.
            Using con As SqlClient.SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlClient.SqlTransaction = con.BeginTransaction
                Try
                    ' For each DAC in the list, its rows for this office and client are deleted
                    ' first and then inserted again from the sub-dataset matching its
                    ' TypeDataSetId.
                    Dim ShzKentouInputDacList As New ArrayList

                    With ShzKentouInputDacList
                        .Add(New ShzKomonsakiEigyoSeisekiDac)
                        .Add(New ShzKentoInfoDac)
                    End With

                    Dim dac As ShzDacInterface
                    ' The For Each converts each entry to ShzDacInterface; an entry that does not
                    ' implement it throws InvalidCastException before its delete runs.
                    For Each dac In ShzKentouInputDacList
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, trans, DataVer)
                    Next
                    ' Commit happens only after both DACs have finished. An exception from either
                    ' one rolls back the deletes and inserts done so far, so the two tables are
                    ' not left with only some of the changes.
                    trans.Commit()
                Catch ex As Exception
                    trans.Rollback()
                    Throw
                Finally
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Catch exSql As SqlClient.SqlException
            ' Only SqlException is caught at this level, and it is rethrown unchanged; other
            ' exceptions leave the method the same way without passing through this handler.
            Throw
        End Try
    End Sub

End Class
