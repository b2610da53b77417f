' Reads, deletes and inserts rows of T_ShzShisanJokyo%NENDO% keyed by the JimushoID and NaibuID
' pair, and passes all SQL work to the DacBase Exec methods. Every public method takes an optional
' connection and transaction. With no connection it calls the Exec overload that takes none;
' otherwise it passes both through, so callers can run several of these calls in one transaction.
' The logical table name T_ShzShisanJokyo links the DataSet built by GetShzShisanJokyo to the
' table that the DataSet-based DeleteInfo and InsertInfo read.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 資産状況DACクラス
''' </summary>
<ClassVersion("11.0.0")> _
Public Class ShzShisanJokyoDac
    Inherits DacBase
    Implements ShzDacInterface

#Region " プロパティ "

    '------------------------------------------------------------------------------
    '
    ' 機能: データセットＩＤを取得する
    '
    ' 引数: なし
    '
    ' 戻値: データセットＩＤ
    '
    '------------------------------------------------------------------------------
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Fixed identifier exposed through ShzDacInterface; it is not the table name used
            ' inside the DataSets, which is T_ShzShisanJokyo.
            Return "ShzShisanJokyoData"
        End Get
    End Property

#End Region

#Region "SELECT"
    '------------------------------------------------------------------------------
    '
    ' 機能: データセットを取得する
    '
    ' 引数  文書IDを取得する
    '-
    '
    ' 戻値: なし
    '
    '------------------------------------------------------------------------------
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo

        Try

            Dim cmd As New ParameterCollection()
            Dim sql As New StringBuilder()

            ' Selects the listed columns for one JimushoID and NaibuID pair, and ORDER BY Renban
            ' returns the rows in Renban order.
            sql.Append("SELECT ")
            sql.Append("	JimushoID, ")
            sql.Append("	NaibuID, ")
            sql.Append("	Renban, ")
            sql.Append("	ShisanShurui, ")
            sql.Append("	ShutokuDate, ")
            sql.Append("	ShutokuKakaku, ")
            sql.Append("	TorihikisakiName, ")
            sql.Append("	TorihikisakiAddress, ")
            sql.Append("	RowVersion, ")
            sql.Append("	LastUpdateUserID, ")
            sql.Append("	LastUpdateTime ")
            ' %NENDO% stays in the table name as a literal token; this method never replaces it,
            ' so the string reaches ExecSelect unchanged along with DataVersion.
            sql.Append(" FROM T_ShzShisanJokyo%NENDO% ")
            sql.Append(" WHERE JimushoID = @JimushoID ")
            sql.Append(" AND   NaibuID   = @NaibuID ")
            sql.Append(" ORDER BY   Renban ")

            Dim sqlString As String
            sqlString = sql.ToString()

            ' The parameter names must match the @JimushoID and @NaibuID placeholders in the WHERE
            ' clause; NaibuID is bound as an Integer.
            cmd.Add("@JimushoID", JimushoID)
            cmd.Add("@NaibuID", NaibuID)

            ' With no connection, the ExecSelect overload without connection or transaction runs;
            ' when con is given, trans is passed even if it is Nothing. GetShzShisanJokyo is
            ' passed as the delegate that supplies the DataSet shape.
            If con Is Nothing Then
                Return ExecSelect(sqlString, cmd, AddressOf GetShzShisanJokyo, DataVersion)
            Else
                Return ExecSelect(con, trans, sqlString, cmd, AddressOf GetShzShisanJokyo, DataVersion)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try

    End Function
#End Region

#Region " DELETE"
    '------------------------------------------------------------------------------
    '
    ' 機能: データを削除する
    '
    ' 引数  削除条件
    '
    ' 戻値: なし
    '
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        Try
            Dim cmd As New ParameterCollection()
            Dim sDelStr As String

            'SQL文
            sDelStr = ""
            ' Removes every row for the JimushoID and NaibuID pair, whatever its Renban; the
            ' return value is whatever ExecDelete reports.
            sDelStr = sDelStr & "DELETE FROM T_ShzShisanJokyo%NENDO% "
            sDelStr = sDelStr & "WHERE JimushoID = @JimushoID "
            sDelStr = sDelStr & "AND   NaibuID   = @NaibuID "

            cmd.Add("@JimushoID", JimushoID)
            cmd.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                DeleteInfo = ExecDelete(sDelStr, cmd, DataVersion)
            Else
                DeleteInfo = ExecDelete(con, trans, sDelStr, cmd, DataVersion)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try

    End Function

    '------------------------------------------------------------------------------
    '
    ' 機能: データを削除する
    '
    ' 引数  削除条件
    '
    ' 戻値: なし
    '
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Try
            Dim cmd As New ParameterCollection()
            Dim sDelStr As String

            'SQL文
            sDelStr = ""
            sDelStr = sDelStr & "DELETE FROM T_ShzShisanJokyo%NENDO% "
            sDelStr = sDelStr & "WHERE JimushoID = @JimushoID "
            sDelStr = sDelStr & "AND   NaibuID   = @NaibuID "

            ' Parameters are declared once without values and reused; each loop pass overwrites
            ' their Value from the current row before running the DELETE.
            cmd.Add("@JimushoID")
            cmd.Add("@NaibuID")

            Dim cnt As Integer = 0
            Dim drw As DataRow
            ' The DataSet must hold a table named T_ShzShisanJokyo, or Tables returns Nothing and
            ' the loop throws. Each row runs its own DELETE on its key pair, so rows sharing a
            ' pair repeat the same statement; cnt adds up each ExecDelete result, e.g. results of
            ' 3 then 0 give 3.
            For Each drw In ds.Tables("T_ShzShisanJokyo").Rows

                cmd.Items("@JimushoID").Value = drw.Item("JimushoID")
                cmd.Items("@NaibuID").Value = drw.Item("NaibuID")

                If con Is Nothing Then
                    cnt += ExecDelete(sDelStr, cmd, DataVersion)
                Else
                    cnt += ExecDelete(con, trans, sDelStr, cmd, DataVersion)
                End If
            Next

            Return cnt
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " INSERT"
    '------------------------------------------------------------------------------
    '
    ' 機能: データを追加する
    '
    ' 引数: コネクション、トランザクション、データセット
    '
    ' 戻値: なし
    '
    '------------------------------------------------------------------------------
    Public Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo

        Dim drw As DataRow

        Try

            ' Overwrites JimushoID, NaibuID and LastUpdateTime in every row of the caller's
            ' DataSet before inserting, so keys already in the rows are discarded and the caller
            ' sees the changed values afterwards. Now is read once per row, so times can differ
            ' slightly across rows.
            For Each drw In ds.Tables("T_ShzShisanJokyo").Rows
                'キーの設定
                drw.Item("JimushoID") = JimushoID
                drw.Item("NaibuID") = NaibuID
                drw.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' ExecInsert receives the logical table name to read from the DataSet and the
                ' physical name, still holding %NENDO%, to write to.
                Return MyBase.ExecInsert(ds, "T_ShzShisanJokyo", "T_ShzShisanJokyo%NENDO%", DataVersion)
            Else
                Return MyBase.ExecInsert(ds, "T_ShzShisanJokyo", "T_ShzShisanJokyo%NENDO%", con, trans, DataVersion)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try

    End Function

#End Region

#Region " データセット作成関数 "

    Private Function GetShzShisanJokyo() As DataSet
        Try
            Dim ds As DataSet
            ds = New DataSet

            ' Builds an empty DataSet with a single table named T_ShzShisanJokyo and defines no
            ' columns; the name matches what DeleteInfo and InsertInfo look up.
            ds.Tables.Add("T_ShzShisanJokyo")

            Return ds

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
