' Reads and saves consumption-tax notification data for the 2005 data version. SelectData merges
' staff rows for the office and notification rows for the office and client into one result set.
' DeleteInsertData writes that set's notification table back by deleting the stored rows and
' inserting the supplied ones in one transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005

<ClassVersion("1.0.0")> _
Public Class ShzTodokedeInputDac
Inherits DacBase

   ''' <summary>
   ''' Used by every select, delete and insert call, so reads and writes target the same data
   ''' version.
   ''' </summary>
   Private Const DataVer As Integer = 2005

   ''' <summary>
   ''' 職員情報、消費税届出情報を取得します。
   ''' </summary>
   Public Function SelectData(ByVal userContext As UserContextData) As ShzTodokedeInputResultData
       Try
           Dim result As New ShzTodokedeInputResultData

           result.ShzShokuinInfoData = New ShzShokuinInfoData              '職員データ
           result.ShzKomonsakiShohizeiTodokeInfoData = New ShzKomonsakiShohizeiTodokeInfoData       '届出データ

           Dim tokedes As ShzKomonsakiShohizeiTodokeInfoDac         '届出DAC
           Dim shokuin As New ShzShokuinInfoDac()                      '職員DAC

           ' Staff rows are filtered by office only, while the notification rows below also take
           ' the client's internal ID.
           result.FindDataset(shokuin.TypeDataSetId).Merge(shokuin.SelectInfo(userContext.JimushoID, Nothing, Nothing, DataVer))
           tokedes = New ShzKomonsakiShohizeiTodokeInfoDac
           result.FindDataset(tokedes.TypeDataSetId).Merge(tokedes.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
           Return result
       Catch ex As Exception
           Throw ex '例外を再スロー
       End Try
   End Function

   ''' <summary>
   ''' 届出情報を登録します。
   ''' </summary>
   Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal data As ShzTodokedeInputResultData)
       Try
           Using con As SqlConnection = Connection.Create("Pap05DB")
               con.Open()
               Dim trans As SqlTransaction = con.BeginTransaction()

               Try
                   'データの書き込み


                   '届出削除
                   Dim todokedeDac As New ShzKomonsakiShohizeiTodokeInfoDac()
                   ' Delete comes before insert in the same transaction, so a failed insert is
                   ' rolled back together with the delete instead of leaving the client's rows
                   ' deleted.
                   todokedeDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)

                   '届出登録
                   todokedeDac.InsertInfo(data.FindDataset(todokedeDac.TypeDataSetId), con, trans, DataVer)

                   trans.Commit()
               Catch ex As Exception
                   trans.Rollback()
                   Throw ex
               Finally
                   If Not con Is Nothing Then
                       con.Close()
                   End If
               End Try
           End Using
       Catch ex As SqlException
           ' Only SqlException is wrapped; any other exception leaves the method as thrown.
           Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
       Finally
       End Try
   End Sub

End Class
