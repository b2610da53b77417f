' Reads processing-status rows from M_CmmKomonsakiShoriKbn through ExecSelect, passing a schema
' factory that supplies a DataSet with one empty table of that name. The ShzDacInterface delete
' and insert methods return 0 without touching the database, so this class only queries the table.
' Both queries take an optional connection and transaction: the helper overload with both is used
' only when a connection is supplied.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

'****************************************
'* 機能：消費税処理状況区分データアクセスクラス
'****************************************
<ClassVersionAttribute("1.0.1")>
Public Class ShzKomonsakiShoriKbnDac
    Inherits DacBase
    Implements ShzDacInterface

    '****************************************
    '* 機能：消費税処理状況区分取得処理
    '* 引数: jimushoID 事務所ID
    '*       naibuID　内部ID
    '* 戻り値：スキーマまたはデータを格納したデータセット
    '****************************************
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo

        ' Returns the rows for one JimushoID and NaibuID pair whose subsystem is 'Koj' or 'Shz'
        ' and whose use flag is 1.
        Try
            Dim paramCollection As New ParameterCollection
            Dim sql As New StringBuilder

            sql.Append("SELECT ")
            sql.Append("	JimushoID, ")
            sql.Append("	NaibuID, ")
            sql.Append("	SubSystemID, ")
            sql.Append("	SubSystemUseFlg, ")
            sql.Append("	FromJigyoNendo, ")
            sql.Append("	ToJigyoNendo, ")
            sql.Append("	DataVersion, ")
            sql.Append("	ShorijokyoKbn, ")
            sql.Append("	RowVersion, ")
            sql.Append("	LastUpdateUserID, ")
            sql.Append("	LastUpdateTime ")
            sql.Append("FROM   M_CmmKomonsakiShoriKbn ")
            sql.Append("where jimushoID = @JimushoID ")
            sql.Append("and NaibuID = @NaibuID ")
            ' The outer parentheses group the OR, so the JimushoID and NaibuID filters apply to
            ' both branches. For example, a 'Koj' row with flag 0, or a row for any other
            ' subsystem, is excluded.
            sql.Append("and ((SubSystemID = 'Koj' and SubSystemUseFlg = 1)")
            sql.Append("or(SubSystemID = 'Shz' and SubSystemUseFlg = 1))")

            ' The SQL text is built once and reused by whichever ExecSelect overload runs.
            Dim SqlText As String = sql.ToString
            paramCollection.Add("@JimushoID", JimushoID)
            paramCollection.Add("@NaibuID", NaibuID)

            ' Without a connection, any trans passed in is ignored.
            If con Is Nothing Then
                ' AddressOf converts directly to the helper's delegate parameter, to the same
                ' effect as wrapping it in New GetDataSet.
                Return ExecSelect(SqlText, paramCollection, AddressOf Me.GetCmmKomonsakiShoriKbn, DataVersion)
            Else
                Return ExecSelect(con, trans, SqlText, paramCollection, AddressOf Me.GetCmmKomonsakiShoriKbn, DataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '****************************************
    '* 機能：消費税処理状況区分取得処理
    '* 引数: jimushoID 事務所ID
    '*       naibuID　内部ID, 
    '　　　　subSystemID 
    '* 戻り値：スキーマまたはデータを格納したデータセット
    '****************************************
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal subSystemID As String, Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Returns the rows for one pair and one named subsystem. Unlike the interface overload, it
        ' does not check SubSystemUseFlg, so rows with the flag off are returned too.
        Try
            Dim sql As New StringBuilder
            With sql
                .Append("SELECT ")
                .Append("	JimushoID, ")
                .Append("	NaibuID, ")
                .Append("	SubSystemID, ")
                .Append("	SubSystemUseFlg, ")
                .Append("	FromJigyoNendo, ")
                .Append("	ToJigyoNendo, ")
                .Append("	DataVersion, ")
                .Append("	ShorijokyoKbn, ")
                .Append("	RowVersion, ")
                .Append("	LastUpdateUserID, ")
                .Append("	LastUpdateTime ")
                .Append("FROM   M_CmmKomonsakiShoriKbn ")
                .Append("where JimushoID = @JimushoID ")
                .Append("and NaibuID = @NaibuID ")
                ' The subsystem ID is bound as a parameter, so the caller's string is never
                ' spliced into the SQL.
                .Append("and SubSystemID = @SubSystemID ")
            End With

            Dim paramCollection As New ParameterCollection
            With paramCollection
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
                .Add("@SubSystemID", subSystemID)
            End With

            ' Same connection choice as the interface overload.
            If con Is Nothing Then
                Return ExecSelect(sql.ToString, paramCollection, AddressOf Me.GetCmmKomonsakiShoriKbn, dataVersion)
            Else
                Return ExecSelect(con, trans, sql.ToString, paramCollection, AddressOf Me.GetCmmKomonsakiShoriKbn, dataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '****************************************
    '* 機能：消費税処理状況区分削除処理
    '* 引数: jimushoID 事務所ID
    '        con: SQLコネクション
    '        trans: トランザクション
    '* 戻値：更新数
    '****************************************
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        'ダミーを返す
        Return 0
    End Function
    '****************************************
    '* 機能：消費税処理状況区分削除処理
    '* 引数: ds:消費税処理状況区分データを設定したデータセット
    '        con: SQLコネクション
    '        trans: トランザクション
    '* 戻値：更新数
    '****************************************
    Public Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        '更新不可のため削除も不可、常に0を返す
        Return 0
    End Function
    '****************************************
    '* 機能：消費税処理状況区分追加処理
    '* 引数: jimushoID 事務所ID,
    '        ds: 消費税処理状況区分データを設定したデータセット
    '        con: SQLコネクション
    '        trans: トランザクション
    '* 戻値：追加数
    '****************************************
    Public Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        '更新不可のため追加不可
        Return 0
    End Function
    '****************************************
    '* 機能：データセット群のTYPEＩＤを返す
    '****************************************
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' The identifier returned through ShzDacInterface for this class. It must match the
            ' name the rest of the system registers for this data set group.
            Return "ShzKomonsakiShoriKbnData"
        End Get
    End Property

    '****************************************
    '* 機能：スキーマ取得処理
    '* 引数：なし
    '* 戻値：スキーマを格納したデータセット
    '****************************************
    Private Function GetCmmKomonsakiShoriKbn() As DataSet

        ' Schema factory passed to both SelectInfo overloads. It gives the result a table with the
        ' right name and no predefined columns.
        Try
            ' 消費税処理状況区分テーブルのスキーマを生成
            Dim ds As New DataSet
            ' The literal must match the FROM clause table, so callers can find the result through
            ' ds.Tables("M_CmmKomonsakiShoriKbn").
            ds.Tables.Add("M_CmmKomonsakiShoriKbn")

            Return ds

        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
