' Reads and deletes rows of M_CmmShokuinInfo by JimushoID alone, through the DacBase Exec methods.
' The ShzDacInterface members that take NaibuID or a DataSet return a fixed Nothing or 0 and touch
' no data. The JimushoID-only SelectInfo and DeleteInfo overloads do the work, and they are not
' part of the interface. Both follow the same connection rule: with no connection the
' connectionless Exec overload runs, otherwise con and trans are passed through. GetShzShokuinInfo
' supplies the DataSet shape passed to ExecSelect.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

'------------------------------------------------------------------------------
'
' 機能: 職員情報を扱うデータアクセスクラス
'
' 引数: なし
'
'------------------------------------------------------------------------------
<ClassVersion("1.0.0")> _
Public Class ShzShokuinInfoDac
    Inherits DacBase
    Implements ShzDacInterface

#Region "Property"
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Assigning to the property name sets the Get result, the same as Return; the value is
            ' the data set ID reported through ShzDacInterface.
            TypeDataSetId = "ShzShokuinInfoData"
        End Get
    End Property
#End Region

    '------------------------------------------------------------------------------
    '
    ' 機能: 税理士に紐づいた職員情報を取得する
    '       旧メソッドに対する Obsolute
    ' 引数  文書IDを取得する
    '-
    '
    ' 戻値: なし
    '
    '------------------------------------------------------------------------------
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet Implements ShzDacInterface.SelectInfo
        ' Interface member that ignores all arguments and returns Nothing; callers must handle
        ' Nothing or use the JimushoID overload below, whose select list has no NaibuID column.
        Return Nothing
    End Function

    '------------------------------------------------------------------------------
    '
    ' 機能: 税理士に紐づいた職員情報を取得する
    '
    ' 引数  文書IDを取得する
    '-
    '
    ' 戻値: なし
    '
    '------------------------------------------------------------------------------
    Public Function SelectInfo(ByVal JimushoID As String, _
                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                            Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        Try
            Dim sql As String = String.Empty
            '------------------------------------------------
            ' SELECT文組み立て
            '------------------------------------------------
            Dim cmd As New ParameterCollection()
            Dim workSql As New StringBuilder()

            ' Selects every listed column from M_CmmShokuinInfo for one JimushoID, ordered by
            ' ShokuinNumber; unlike the T_ table above, the name carries no %NENDO% token.
            workSql.Append("SELECT ")
            workSql.Append("	JimushoID, ")
            workSql.Append("	ShokuinNumber, ")
            workSql.Append("	UserID, ")
            workSql.Append("	ZeirishiKbn, ")
            workSql.Append("	ShokuinName, ")
            workSql.Append("	BirthDay, ")
            workSql.Append("	Seibetsu, ")
            workSql.Append("	ZipCode, ")
            workSql.Append("	Address, ")
            workSql.Append("	Tel, ")
            workSql.Append("	KeitaiTel, ")
            workSql.Append("	MailAddress, ")
            workSql.Append("	SaiyoDate, ")
            workSql.Append("	TaishokuDate, ")
            workSql.Append("	Tekiyo, ")
            workSql.Append("	RowVersion, ")
            workSql.Append("	LastUpdateUserID, ")
            workSql.Append("	LastUpdateTime ")
            workSql.Append(" FROM ")
            workSql.Append("	M_CmmShokuinInfo ")
            workSql.Append(" WHERE JimushoID = @JimushoID ")
            workSql.Append(" ORDER BY   ShokuinNumber ")

            sql = workSql.ToString()

            ' Only @JimushoID is bound, matching the single placeholder in the WHERE clause.
            cmd.Add("@JimushoID", JimushoID)

            ' Without a connection the connectionless ExecSelect overload runs; with one, con and
            ' trans are passed through, and trans may be Nothing.
            If con Is Nothing Then
                Return ExecSelect(sql, cmd, AddressOf GetShzShokuinInfo, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, cmd, AddressOf GetShzShokuinInfo, DataVersion)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function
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
    Private Function GetShzShokuinInfo() As DataSet

        Dim ds As New DataSet()

        Try
            With ds
                ' The table name matches the physical table queried; no columns are defined here.
                .Tables.Add("M_CmmShokuinInfo")
            End With

            Return ds

        Catch ex As System.Exception
            Throw ex
        End Try

    End Function
    '------------------------------------------------------------------------------
    '
    ' 機能: データの削除を行う
    '       
    ' 引数: JimushoID As String
    '       NaibuID As Integer
    '       con As SqlClient.SqlConnection
    '       trans As SqlClient.SqlTransaction
    '       DataVersion 
    '-
    '
    ' 戻値: int
    '
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        ' Interface member that returns 0 without deleting anything; deleting by JimushoID goes
        ' through the overload below.
        Return 0
    End Function
    ''' <summary>
    ''' Not an interface member, so callers need a ShzShokuinInfoDac reference rather than
    ''' ShzDacInterface to reach it.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer
        Dim sql As String = String.Empty
        Dim cmd As New ParameterCollection()
        Try
            '------------------------------------------------
            ' Delete文組み立て
            '------------------------------------------------
            sql += "DELETE FROM M_CmmShokuinInfo "
            ' The WHERE clause has no further filter, so every row for that JimushoID is deleted
            ' at once; sql starts as String.Empty so that += builds the full statement.
            sql += "WHERE JimushoID = @JimushoID "

            cmd.Add("@JimushoID", JimushoID)

            ' Returns the ExecDelete result directly; the connection choice follows the same con
            ' test as SelectInfo.
            If con Is Nothing Then
                Return ExecDelete(sql, cmd, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, cmd, DataVersion)
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function
    '------------------------------------------------------------------------------
    '
    ' 機能: 後処理DELETE
    '
    ' 引数  コネクション
    '
    ' 戻値: なし
    '
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        ' Returns 0 for any DataSet, without reading it or deleting rows.
        Return 0
    End Function


    '------------------------------------------------------------------------------
    '
    ' 機能: ダミーメソッドをオーバーライドする
    '
    ' 引数: コネクション、トランザクション、データセット
    '
    ' 戻値: なし
    '
    '------------------------------------------------------------------------------
    Public Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo

    End Function
End Class
