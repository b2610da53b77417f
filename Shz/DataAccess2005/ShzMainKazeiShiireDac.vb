' Reads, inserts and deletes rows of the T_ShzMainKazeiShiire%NENDO% table by the
' JimushoID/NaibuID key, as one of the DACs reached through ShzDacInterface. Each data method
' builds its SQL text and a ParameterCollection and hands them to the DacBase Exec* helpers. It
' uses the overload taking con and trans when con is given, and the one without them when con is
' Nothing. The dataset-based methods read their rows from a table named T_ShzMainKazeiShiire, the
' same name GetMainKazeiShiire gives the one table it creates for SelectInfo's ExecSelect call.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports System.Text

<ClassVersion("11.0.0")>
Public Class ShzMainKazeiShiireDac
    Inherits Framework.DataAccess.DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' The name carries the %NENDO% token as written; every SQL statement here and both ExecInsert
    ''' calls use this constant, while the DataSet side uses the plain name T_ShzMainKazeiShiire.
    ''' </summary>
    Private Const TableName As String = "T_ShzMainKazeiShiire%NENDO%"

#Region "Interface"

    ''' <summary>
    ''' Fixed id ShzMainKazeiShiireData; callers working through ShzDacInterface read TypeDataSetId
    ''' to find the matching dataset, as ShzNofushoInputDac does with FindDataset.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
      Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzMainKazeiShiireData"
        End Get
    End Property

#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' Factory passed by AddressOf to both ExecSelect overloads in SelectInfo; it returns a new
    ''' untyped DataSet holding one empty table named T_ShzMainKazeiShiire, with no columns defined
    ''' here.
    ''' </summary>
    Private Function GetMainKazeiShiire() As DataSet
        Try
            Dim ds As New DataSet
            ds.Tables.Add("T_ShzMainKazeiShiire")

            Return ds
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Dac操作"

    ''' <summary>
    ''' 指定した事務所ID、内部IDのデータを物理削除
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">バージョン</param>
    ''' <returns>削除した件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer _
      Implements ShzDacInterface.DeleteInfo
        Try
            Dim sql As New StringBuilder
            Dim param As New ParameterCollection

            With sql
                .Append("DELETE FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With

            With param
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            ' con Is Nothing selects the helper overload without a connection; when con is given,
            ' trans is passed along as is, so a caller running several DAC calls in one
            ' transaction must pass both, as ShzMenuDac.DeleteInsertData does.
            If con Is Nothing Then Return ExecDelete(sql.ToString, param, dataVersion)
            Return ExecDelete(con, trans, sql.ToString(), param, dataVersion)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' データセット内のデータセットの主キー情報をもとにデータ削除を行います
    ''' </summary>
    ''' <param name="ds">削除対象のデータセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">バージョン</param>
    ''' <returns>削除された件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal ds As DataSet,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer _
      Implements ShzDacInterface.DeleteInfo
        Try
            Dim sql As New StringBuilder
            Dim param As New ParameterCollection

            With sql
                .Append("DELETE FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With

            ' The parameters are added without values once; the loop below only overwrites their
            ' Value per row, so one SQL string and one collection serve every row.
            With param
                .Add("@JimushoID")
                .Add("@NaibuID")
            End With

            ' Running total of what ExecDelete returns per row; an empty table gives 0, and
            ' duplicate key pairs in the table each still run their own DELETE.
            Dim delCnt As Integer = 0

            ' The table is looked up by the name T_ShzMainKazeiShiire; DataTableCollection returns
            ' Nothing for a missing name, and reading Rows on it then throws, which the Catch
            ' rethrows.
            For Each dsRow As DataRow In ds.Tables("T_ShzMainKazeiShiire").Rows
                With param
                    .Item("@JimushoID").Value = dsRow("JimushoID")
                    .Item("@NaibuID").Value = dsRow("NaibuID")
                End With

                If con Is Nothing Then
                    delCnt += ExecDelete(sql.ToString, param, dataVersion)
                Else
                    delCnt += ExecDelete(con, trans, sql.ToString, param, dataVersion)
                End If
            Next
            Return delCnt

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' データセットの内容をもとにデータを登録します
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="ds">登録データを含んだデータセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">バージョン</param>
    ''' <returns>登録件数</returns>
    ''' <remarks></remarks>
    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer _
      Implements ShzDacInterface.InsertInfo
        Try
            ' Every row is stamped with the given jimushoID and naibuID and the current local time
            ' before the insert, overwriting whatever key and LastUpdateTime the rows held; these
            ' changes stay on the caller's rows after the call.
            For Each dsRow As DataRow In ds.Tables("T_ShzMainKazeiShiire").Rows
                '事務所ID
                dsRow("JimushoID") = jimushoID
                '内部ID
                dsRow("NaibuID") = naibuID
                '最終更新日時
                dsRow("LastUpdateTime") = Now
            Next

            ' ExecInsert receives the whole dataset together with the source table name and the
            ' %NENDO% target name; the Integer it returns is passed back unchanged.
            If con Is Nothing Then Return ExecInsert(ds, "T_ShzMainKazeiShiire", TableName, dataVersion)
            Return ExecInsert(ds, "T_ShzMainKazeiShiire", TableName, con, trans, dataVersion)
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' データセットの内容をもとにデータを登録します [Dataset "name" must be same as Table Column name ]
    ''' </summary>
    ''' <param name="ds">登録データを含んだデータセット</param>
    ''' <returns>登録件数</returns>
    ''' <remarks></remarks>
    Public Function InsertInfoNew(ByVal ds As DataSet,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer

        Try
            Dim sql As New StringBuilder
            Dim param As New ParameterCollection

            ' The column list leaves out RowVersion, which SelectInfo reads, and LastUpdateTime is
            ' set by the server's getdate() rather than from the row, unlike InsertInfo, which
            ' stamps Now on the client.
            With sql
                .AppendFormat("INSERT INTO {0} ( ", TableName)
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    ShisanShurui, ")
                .Append("    ShutokuDate, ")
                .Append("    ShutokuKakaku, ")
                .Append("    TorihikisakiName, ")
                .Append("    TorihikisakiAddress, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")

                .Append(")VALUES( ")
                .Append("    @JimushoID, ")
                .Append("    @NaibuID, ")
                .Append("    @Renban, ")
                .Append("    @ShisanShurui, ")
                .Append("    @ShutokuDate, ")
                .Append("    @ShutokuKakaku, ")
                .Append("    @TorihikisakiName, ")
                .Append("    @TorihikisakiAddress, ")
                .Append("    @LastUpdateUserID, ")
                .Append("    getdate() ")
                .Append(") ")

            End With

            ' Nine parameters, one per listed column except LastUpdateTime; each is added empty
            ' here and refilled for every row below.
            With param
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@Renban")
                .Add("@ShisanShurui")
                .Add("@ShutokuDate")
                .Add("@ShutokuKakaku")
                .Add("@TorihikisakiName")
                .Add("@TorihikisakiAddress")

                .Add("@LastUpdateUserID")
            End With

            ' Sum of the ExecInsert results over the rows; an empty table returns 0 without any
            ' call to ExecInsert.
            Dim delCnt As Integer = 0

            ' Unlike InsertInfo, the key columns JimushoID, NaibuID and Renban are taken from each
            ' row as they are, so the caller must fill them before calling.
            For Each dsRow As DataRow In ds.Tables("T_ShzMainKazeiShiire").Rows
                With param
                    .Item("@JimushoID").Value = dsRow("JimushoID")
                    .Item("@NaibuID").Value = dsRow("NaibuID")
                    .Item("@Renban").Value = dsRow("Renban")

                    .Item("@ShisanShurui").Value = dsRow("ShisanShurui")
                    .Item("@ShutokuDate").Value = dsRow("ShutokuDate")
                    .Item("@ShutokuKakaku").Value = dsRow("ShutokuKakaku")
                    .Item("@TorihikisakiName").Value = dsRow("TorihikisakiName")
                    .Item("@TorihikisakiAddress").Value = dsRow("TorihikisakiAddress")


                    .Item("@LastUpdateUserID").Value = dsRow("LastUpdateUserID")
                End With

                If con Is Nothing Then
                    delCnt += ExecInsert(sql.ToString, param, dataVersion)
                Else
                    delCnt += ExecInsert(con, trans, sql.ToString, param, dataVersion)
                End If
            Next
            Return delCnt


        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' 指定した内容のデータを取得します
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">バージョン</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As DataSet _
      Implements ShzDacInterface.SelectInfo
        Try
            Dim sql As New StringBuilder
            Dim param As New ParameterCollection

            ' Selects the columns InsertInfoNew writes plus RowVersion and LastUpdateTime,
            ' filtered by the same key pair the DELETE statements use.
            With sql
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    ShisanShurui, ")
                .Append("    ShutokuDate, ")
                .Append("    ShutokuKakaku, ")
                .Append("    TorihikisakiName, ")
                .Append("    TorihikisakiAddress, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With
            With param
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            ' GetMainKazeiShiire supplies the DataSet for the result in both branches; dataVersion
            ' is forwarded unchanged.
            If con Is Nothing Then
                Return ExecSelect(sql.ToString, param, AddressOf GetMainKazeiShiire, dataVersion)
            End If
            Return ExecSelect(con, trans, sql.ToString(), param, AddressOf GetMainKazeiShiire, dataVersion)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
