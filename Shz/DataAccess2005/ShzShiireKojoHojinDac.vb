' Reads, inserts and deletes rows of one consumer-tax table keyed by JimushoID and NaibuID. Each
' method builds parameterized SQL text and hands it to the DacBase helpers ExecSelect, ExecInsert
' or ExecDelete. Every public method picks between two helper overloads: one that takes only the
' SQL and parameters when no connection is given, and one that also takes the caller's connection
' and transaction. The DataSet-based overloads read rows from a table named T_ShzShiireKojoHojin,
' which is the same name the private factory gives the DataSet that SelectInfo hands to
' ExecSelect. The TableName constant carries a %NENDO% token that this class passes through
' unchanged in every statement.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 消費税（仕入税額控除以下）DAC
''' </summary>
<ClassVersionAttribute("1.0.0")>
Public Class ShzShiireKojoHojinDac
    Inherits DacBase
    Implements ShzDacInterface

    ''' <summary>テーブル名</summary>
    Const TableName = "T_ShzShiireKojoHojin%NENDO%"

    ''' <summary>
    ''' 対応するDataSetのID
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' This identifier is reported through ShzDacInterface. It is neither a table name used
            ' in the SQL here nor used by any method in this class.
            Return "ShzShiireKojoHojinData"
        End Get
    End Property

    ''' <summary>
    ''' 空のDataSetを返す
    ''' </summary>
    Private Function GetShzShiireKojoHojin() As DataSet
        Try

            ' Builds a DataSet holding one empty, column-less table. SelectInfo passes this method
            ' by reference (AddressOf) to ExecSelect rather than calling it. The name has no
            ' %NENDO% token, unlike TableName, and must stay equal to the name the DataSet
            ' overloads of DeleteInfo and InsertInfo look up.
            Dim ds As New DataSet
            'テーブル追加
            ds.Tables.Add("T_ShzShiireKojoHojin")

            Return ds

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 1レコードを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal jimushoID As String _
                                       , ByVal naibuID As Integer _
                                       , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                       , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                       , Optional ByVal dataVersion As Integer = 0 _
                                        ) As Integer Implements ShzDacInterface.DeleteInfo

        ' Deletes by the key pair and returns ExecDelete's result unchanged. No row count is
        ' computed here.
        Try

            'SQL生成
            Dim commandText As StringBuilder = New StringBuilder()
            Dim commandParam As ParameterCollection = New ParameterCollection()

            With commandText
                .Append("DELETE FROM ")
                ' TableName goes in with its %NENDO% token as is. The spaces around {0} keep it
                ' from running into DELETE FROM and WHERE.
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With

            With commandParam
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            ' Without a connection, the overload that takes only SQL, parameters and dataVersion
            ' is used. Because trans is passed only alongside con, a transaction supplied without
            ' a connection is ignored.
            If con Is Nothing Then
                Return ExecDelete(commandText.ToString, commandParam, dataVersion)
            Else
                Return ExecDelete(con, trans, commandText.ToString, commandParam, dataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' レコードを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal ds As DataSet _
                                       , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                       , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                       , Optional ByVal dataVersion As Integer = 0 _
                                        ) As Integer Implements ShzDacInterface.DeleteInfo

        ' Issues one DELETE per row of the DataSet's T_ShzShiireKojoHojin table, reusing a single
        ' SQL string and parameter collection. It returns the sum of the per-row results.
        Try

            'SQL生成
            Dim commandText As StringBuilder = New StringBuilder()
            Dim commandParam As ParameterCollection = New ParameterCollection()

            With commandText
                .Append("DELETE FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With

            With commandParam
                ' Parameters are registered without values so that the same collection can be
                ' refilled for each row inside the loop.
                .Add("@JimushoID")
                .Add("@NaibuID")
            End With

            '削除されたレコード数
            Dim count As Integer = 0

            Dim row As DataRow

            ' The table is looked up by name, so an empty table returns 0. If no table of that
            ' name exists, the lookup yields Nothing and the loop fails with an exception that is
            ' rethrown.
            For Each row In ds.Tables("T_ShzShiireKojoHojin").Rows

                With commandParam
                    ' Key values come from each row. For example, rows ("A01",1) and ("A01",2)
                    ' give two deletes, and if each reports 1 the method returns 2.
                    .Items("@JimushoID").Value = row("JimushoID")
                    .Items("@NaibuID").Value = row("NaibuID")
                End With

                ' The connection choice is made per row. With con given, every delete runs on the
                ' same connection and transaction, so a failure partway leaves earlier deletes to
                ' whatever that transaction does.
                If con Is Nothing Then
                    count += ExecDelete(commandText.ToString, commandParam, dataVersion)
                Else
                    count += ExecDelete(con, trans, commandText.ToString, commandParam, dataVersion)
                End If

            Next

            Return count

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' データを登録する
    ''' </summary>
    Public Overloads Function InsertInfo(ByVal jimushoID As String _
                                       , ByVal naibuID As Integer _
                                       , ByVal ds As DataSet _
                                       , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                       , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                       , Optional ByVal dataVersion As Integer = 0 _
                                        ) As Integer Implements ShzDacInterface.InsertInfo


        ' Inserts one record per row of the DataSet's T_ShzShiireKojoHojin table and returns the
        ' summed ExecInsert results.
        Try

            'SQL生成
            Dim commandText As StringBuilder = New StringBuilder()
            Dim commandParam As ParameterCollection = New ParameterCollection()

            With commandText
                ' The column list, the VALUES list and the parameter additions below must stay in
                ' the same order and by the same names. There are 28 parameters plus
                ' LastUpdateTime, and RowVersion is not written.
                .AppendFormat("INSERT INTO {0} ( ", TableName)
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    ShiireKojo1Iran, ")
                .Append("    ShiireKojo1Roran, ")
                .Append("    ShiireKojo1Kojotaisho, ")
                .Append("    ShiireKojo2Iran, ")
                .Append("    ShiireKojo2Roran, ")
                .Append("    ShiireKojo2Kojotaisho, ")
                .Append("    ShiireKojo3Iran, ")
                .Append("    ShiireKojo3Roran, ")
                .Append("    ShiireKojo3Kojotaisho, ")
                .Append("    ShiireKojo4Iran, ")
                .Append("    ShiireKojo4Roran, ")
                .Append("    ShiireKojo4Kojotaisho, ")
                ' Items 5, 8 and 9 have only a Kojotaisho column, unlike the Iran/Roran/Kojotaisho
                ' triples, so the lists here are not a uniform pattern to copy.
                .Append("    ShiireKojo5Kojotaisho, ")
                .Append("    ShiireKojo6Iran, ")
                .Append("    ShiireKojo6Roran, ")
                .Append("    ShiireKojo6Kojotaisho, ")
                .Append("    ShiireKojo7Iran, ")
                .Append("    ShiireKojo7Roran, ")
                .Append("    ShiireKojo7Kojotaisho, ")
                .Append("    ShiireKojo8Kojotaisho, ")
                .Append("    ShiireKojo9Kojotaisho, ")
                .Append("    SetsubiKbn, ")
                .Append("    YushutsuKbn, ")
                .Append("    OtherKbn, ")
                .Append("    Other, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append(")VALUES( ")
                .Append("    @JimushoID, ")
                .Append("    @NaibuID, ")
                .Append("    @ShiireKojo1Iran, ")
                .Append("    @ShiireKojo1Roran, ")
                .Append("    @ShiireKojo1Kojotaisho, ")
                .Append("    @ShiireKojo2Iran, ")
                .Append("    @ShiireKojo2Roran, ")
                .Append("    @ShiireKojo2Kojotaisho, ")
                .Append("    @ShiireKojo3Iran, ")
                .Append("    @ShiireKojo3Roran, ")
                .Append("    @ShiireKojo3Kojotaisho, ")
                .Append("    @ShiireKojo4Iran, ")
                .Append("    @ShiireKojo4Roran, ")
                .Append("    @ShiireKojo4Kojotaisho, ")
                .Append("    @ShiireKojo5Kojotaisho, ")
                .Append("    @ShiireKojo6Iran, ")
                .Append("    @ShiireKojo6Roran, ")
                .Append("    @ShiireKojo6Kojotaisho, ")
                .Append("    @ShiireKojo7Iran, ")
                .Append("    @ShiireKojo7Roran, ")
                .Append("    @ShiireKojo7Kojotaisho, ")
                .Append("    @ShiireKojo8Kojotaisho, ")
                .Append("    @ShiireKojo9Kojotaisho, ")
                .Append("    @SetsubiKbn, ")
                .Append("    @YushutsuKbn, ")
                .Append("    @OtherKbn, ")
                .Append("    @Other, ")
                .Append("    @LastUpdateUserID, ")
                ' LastUpdateTime is set by the database's getdate() at execution rather than from
                ' the row, so no parameter exists for it.
                .Append("    getdate() ")
                .Append(") ")
            End With

            With commandParam
                ' All parameters are created without values and filled per row, so one collection
                ' serves every iteration.
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@ShiireKojo1Iran")
                .Add("@ShiireKojo1Roran")
                .Add("@ShiireKojo1Kojotaisho")
                .Add("@ShiireKojo2Iran")
                .Add("@ShiireKojo2Roran")
                .Add("@ShiireKojo2Kojotaisho")
                .Add("@ShiireKojo3Iran")
                .Add("@ShiireKojo3Roran")
                .Add("@ShiireKojo3Kojotaisho")
                .Add("@ShiireKojo4Iran")
                .Add("@ShiireKojo4Roran")
                .Add("@ShiireKojo4Kojotaisho")
                .Add("@ShiireKojo5Kojotaisho")
                .Add("@ShiireKojo6Iran")
                .Add("@ShiireKojo6Roran")
                .Add("@ShiireKojo6Kojotaisho")
                .Add("@ShiireKojo7Iran")
                .Add("@ShiireKojo7Roran")
                .Add("@ShiireKojo7Kojotaisho")
                .Add("@ShiireKojo8Kojotaisho")
                .Add("@ShiireKojo9Kojotaisho")
                .Add("@SetsubiKbn")
                .Add("@YushutsuKbn")
                .Add("@OtherKbn")
                .Add("@Other")
                .Add("@LastUpdateUserID")
            End With

            '登録レコード数
            Dim count As Integer = 0
            Dim row As DataRow

            ' An empty table inserts nothing and returns 0. A missing table makes the lookup yield
            ' Nothing and the loop throw.
            For Each row In ds.Tables("T_ShzShiireKojoHojin").Rows

                With commandParam
                    ' The key comes from the method arguments, not the row. Every row is inserted
                    ' under the same JimushoID and NaibuID, whatever its own key columns hold.
                    .Items("@JimushoID").Value = jimushoID
                    .Items("@NaibuID").Value = naibuID
                    .Items("@ShiireKojo1Iran").Value = row("ShiireKojo1Iran")
                    .Items("@ShiireKojo1Roran").Value = row("ShiireKojo1Roran")
                    .Items("@ShiireKojo1Kojotaisho").Value = row("ShiireKojo1Kojotaisho")
                    .Items("@ShiireKojo2Iran").Value = row("ShiireKojo2Iran")
                    .Items("@ShiireKojo2Roran").Value = row("ShiireKojo2Roran")
                    .Items("@ShiireKojo2Kojotaisho").Value = row("ShiireKojo2Kojotaisho")
                    .Items("@ShiireKojo3Iran").Value = row("ShiireKojo3Iran")
                    .Items("@ShiireKojo3Roran").Value = row("ShiireKojo3Roran")
                    .Items("@ShiireKojo3Kojotaisho").Value = row("ShiireKojo3Kojotaisho")
                    .Items("@ShiireKojo4Iran").Value = row("ShiireKojo4Iran")
                    .Items("@ShiireKojo4Roran").Value = row("ShiireKojo4Roran")
                    .Items("@ShiireKojo4Kojotaisho").Value = row("ShiireKojo4Kojotaisho")
                    .Items("@ShiireKojo5Kojotaisho").Value = row("ShiireKojo5Kojotaisho")
                    .Items("@ShiireKojo6Iran").Value = row("ShiireKojo6Iran")
                    .Items("@ShiireKojo6Roran").Value = row("ShiireKojo6Roran")
                    .Items("@ShiireKojo6Kojotaisho").Value = row("ShiireKojo6Kojotaisho")
                    .Items("@ShiireKojo7Iran").Value = row("ShiireKojo7Iran")
                    .Items("@ShiireKojo7Roran").Value = row("ShiireKojo7Roran")
                    .Items("@ShiireKojo7Kojotaisho").Value = row("ShiireKojo7Kojotaisho")
                    .Items("@ShiireKojo8Kojotaisho").Value = row("ShiireKojo8Kojotaisho")
                    .Items("@ShiireKojo9Kojotaisho").Value = row("ShiireKojo9Kojotaisho")
                    .Items("@SetsubiKbn").Value = row("SetsubiKbn")
                    .Items("@YushutsuKbn").Value = row("YushutsuKbn")
                    .Items("@OtherKbn").Value = row("OtherKbn")
                    .Items("@Other").Value = row("Other")
                    ' Unlike the key, the updating user is taken from each row, so the caller must
                    ' fill LastUpdateUserID in every row.
                    .Items("@LastUpdateUserID").Value = row("LastUpdateUserID")
                End With

                ' The same connection branch as in DeleteInfo applies to each inserted row; trans
                ' is ignored when con is Nothing.
                If con Is Nothing Then
                    count += ExecInsert(commandText.ToString, commandParam, dataVersion)
                Else
                    count += ExecInsert(con, trans, commandText.ToString, commandParam, dataVersion)
                End If

            Next

            Return count

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' レコードを取得する
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal jimushoID As String _
                                       , ByVal naibuID As Integer _
                                       , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                       , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                       , Optional ByVal dataVersion As Integer = 0 _
                                        ) As DataSet Implements ShzDacInterface.SelectInfo


        ' Selects the record(s) for the key pair and returns the DataSet produced by ExecSelect,
        ' which receives the factory method along with the SQL.
        Try

            'SQL生成
            Dim commandText As StringBuilder = New StringBuilder()
            Dim commandParam As ParameterCollection = New ParameterCollection()

            With commandText
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    ShiireKojo1Iran, ")
                .Append("    ShiireKojo1Roran, ")
                .Append("    ShiireKojo1Kojotaisho, ")
                .Append("    ShiireKojo2Iran, ")
                .Append("    ShiireKojo2Roran, ")
                .Append("    ShiireKojo2Kojotaisho, ")
                .Append("    ShiireKojo3Iran, ")
                .Append("    ShiireKojo3Roran, ")
                .Append("    ShiireKojo3Kojotaisho, ")
                .Append("    ShiireKojo4Iran, ")
                .Append("    ShiireKojo4Roran, ")
                .Append("    ShiireKojo4Kojotaisho, ")
                .Append("    ShiireKojo5Kojotaisho, ")
                .Append("    ShiireKojo6Iran, ")
                .Append("    ShiireKojo6Roran, ")
                .Append("    ShiireKojo6Kojotaisho, ")
                .Append("    ShiireKojo7Iran, ")
                .Append("    ShiireKojo7Roran, ")
                .Append("    ShiireKojo7Kojotaisho, ")
                .Append("    ShiireKojo8Kojotaisho, ")
                .Append("    ShiireKojo9Kojotaisho, ")
                .Append("    SetsubiKbn, ")
                .Append("    YushutsuKbn, ")
                .Append("    OtherKbn, ")
                .Append("    Other, ")
                ' RowVersion is read here although InsertInfo never writes it, so the caller
                ' receives whatever value the database holds.
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                ' LastUpdateTime is returned as stored, meaning the server time set by getdate()
                ' at insert.
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                ' The same %NENDO%-bearing TableName is used as in the insert and delete
                ' statements, so all three address the same table text.
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With

            With commandParam
                ' Unlike the DataSet overloads, values are supplied at Add time because only one
                ' execution is made.
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            If con Is Nothing Then
                ' The factory is passed as a delegate rather than a built DataSet. Its table name,
                ' not TableName, is the one callers should expect in the result when passing it
                ' back to InsertInfo or DeleteInfo.
                Return ExecSelect(commandText.ToString, commandParam, AddressOf GetShzShiireKojoHojin, dataVersion)
            Else
                Return ExecSelect(con, trans, commandText.ToString, commandParam, AddressOf GetShzShiireKojoHojin, dataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
