' Reads, deletes and inserts rows of the T_ShzKentoInfo%NENDO% table for one JimushoID and NaibuID
' pair. SQL text is built in a StringBuilder, values go into a DacBase.ParameterCollection, and
' the inherited ExecSelect, ExecDelete or ExecInsert runs the statement. The TableName constant
' supplies the table name for every statement. GetShzKentoInfo provides the DataSet container for
' SelectInfo, and the DataSet-based methods read rows from a table named T_ShzKentoInfo. A
' caller's connection and transaction are used only when a connection is passed.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Text

''' <summary>検討情報Dac</summary>
<ClassVersion("1.0.0")>
Public Class ShzKentoInfoDac
    Inherits DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' The %NENDO% token is kept as part of the name and placed into the SQL text unchanged;
    ''' nothing in this class replaces it.
    ''' </summary>
    Private Const TableName As String = "T_ShzKentoInfo%NENDO%"

    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzKentoInfoData"
        End Get
    End Property

    ''' <summary>
    ''' Passed as a delegate to ExecSelect. It builds a DataSet with one empty table that has no
    ''' columns and whose name lacks the %NENDO% token, matching the name read by the DataSet-based
    ''' DeleteInfo and InsertInfo.
    ''' </summary>
    Private Function GetShzKentoInfo() As DataSet
        Try
            Dim ds As New DataSet

            ds.Tables.Add("T_ShzKentoInfo")

            Return ds
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Function DeleteInfo(ByVal jimushoID As String, _
                        ByVal naibuID As Integer, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Try
            Dim sql As New StringBuilder
            Dim prms As New DacBase.ParameterCollection

            With sql
                .Append("DELETE FROM ")
                ' The trailing space keeps WHERE from joining onto the table name, since the next
                ' fragment starts without one.
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With

            With prms
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            If con Is Nothing Then
                Return ExecDelete(sql.ToString, prms, dataVersion)
            Else
                Return ExecDelete(con, trans, sql.ToString, prms, dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Deletes once per row of the T_ShzKentoInfo table, with keys taken from each row. The result
    ''' is the sum of the ExecDelete results and is 0 for an empty table, with no database call.
    ''' </summary>
    Function DeleteInfo(ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Try
            Dim sql As New StringBuilder
            Dim prms As New DacBase.ParameterCollection

            With sql
                .Append("DELETE FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With

            With prms
                ' The parameters are declared without values and overwritten per row, so one
                ' collection serves every iteration.
                .Add("@JimushoID")
                .Add("@NaibuID")
            End With

            Dim deleteCount As Integer = 0
            For Each dr As DataRow In ds.Tables("T_ShzKentoInfo").Rows
                With prms
                    .Item("@JimushoID").Value = dr.Item("JimushoID")
                    .Item("@NaibuID").Value = dr.Item("NaibuID")
                End With

                If con Is Nothing Then
                    ' sql.ToString runs on each iteration, but the builder is not changed inside
                    ' the loop, so it yields the same text every time.
                    deleteCount += ExecDelete(sql.ToString, prms, dataVersion)
                Else
                    deleteCount += ExecDelete(con, trans, sql.ToString, prms, dataVersion)
                End If
            Next

            Return deleteCount
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Inserts one record per row of T_ShzKentoInfo. The keys come from the arguments, so all
    ''' inserted records share the caller's JimushoID and NaibuID whatever the rows hold. RowVersion
    ''' is not supplied.
    ''' </summary>
    Function InsertInfo(ByVal jimushoID As String, _
                        ByVal naibuID As Integer, _
                        ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        Try
            Dim sql As New StringBuilder
            Dim prms As New DacBase.ParameterCollection

            With sql
                .AppendFormat("INSERT INTO {0} ( ", TableName)
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    HanteiTantosha, ")
                .Append("    YohiKbn, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append(")VALUES( ")
                .Append("    @JimushoID, ")
                .Append("    @NaibuID, ")
                .Append("    @HanteiTantosha, ")
                .Append("    @YohiKbn, ")
                .Append("    @LastUpdateUserID, ")
                ' LastUpdateTime is taken from the server's getdate(), not from the row.
                .Append("    getdate() ")
                .Append(") ")
            End With

            With prms
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@HanteiTantosha")
                .Add("@YohiKbn")
                .Add("@LastUpdateUserID")
            End With

            Dim InsertCount As Integer = 0
            For Each dr As DataRow In ds.Tables("T_ShzKentoInfo").Rows
                With prms
                    .Item("@JimushoID").Value = jimushoID
                    .Item("@NaibuID").Value = naibuID
                    ' Only HanteiTantosha, YohiKbn and LastUpdateUserID are read from the row. A
                    ' row lacking one of these columns makes DataRow.Item throw, which stops the
                    ' loop at that row.
                    .Item("@HanteiTantosha").Value = dr.Item("HanteiTantosha")
                    .Item("@YohiKbn").Value = dr.Item("YohiKbn")
                    .Item("@LastUpdateUserID").Value = dr.Item("LastUpdateUserID")
                End With

                If con Is Nothing Then
                    InsertCount += ExecInsert(sql.ToString, prms, dataVersion)
                Else
                    InsertCount += ExecInsert(con, trans, sql.ToString, prms, dataVersion)
                End If
            Next

            Return InsertCount
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Selects the rows for one key pair, including RowVersion, which InsertInfo does not write;
    ''' the DataSet container comes from GetShzKentoInfo.
    ''' </summary>
    Function SelectInfo(ByVal jimushoID As String, _
                        ByVal naibuID As Integer, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo
        Try
            Dim sql As New StringBuilder
            Dim prms As New DacBase.ParameterCollection

            With sql
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    HanteiTantosha, ")
                .Append("    YohiKbn, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With

            With prms
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            If con Is Nothing Then
                Return ExecSelect(sql.ToString, prms, AddressOf GetShzKentoInfo, dataVersion)
            Else
                Return ExecSelect(con, trans, sql.ToString, prms, AddressOf GetShzKentoInfo, dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
