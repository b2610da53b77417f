Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data.SqlClient

''' <summary>
'''  付表5（簡易課税）情報DAC
''' </summary>
<ClassVersionAttribute("1.0.1")>
Public Class ShzFhyo5KaniDac
    Inherits DacBase
    Implements ShzDacInterface
#Region "変数定義"

    ''' <summary>
    ''' The %NENDO% token is left in the SQL text as written; nothing in this class replaces it.
    ''' </summary>
    Private Const TableName As String = "T_ShzFhyo5Kani%NENDO%"

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 型付データセットのID
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' The ID is a fixed literal and does not depend on any argument or state. The table
            ' that GetShzFhyo5Kani adds to the DataSet carries its own separate name,
            ' "T_ShzFhyo5Kani".
            Return "ShzFhyo5KaniData"
        End Get
    End Property

#End Region

#Region "private Function"

    ''' <summary>
    ''' データセットの生成(テーブルのみ)
    ''' </summary>
    Private Function GetShzFhyo5Kani() As DataSet

        ' SelectInfo passes this method to ExecSelect with AddressOf. Each call returns a new
        ' DataSet holding one table with no columns defined here, so any columns come from the
        ' query result.
        Try
            ' The table name added here is the same literal the DataSet overloads of
            ' DeleteInfo and InsertInfo look up; if they differ, ds.Tables(...) returns
            ' Nothing and the loop over its Rows fails.
            Dim ds As DataSet = New DataSet

            '--------------------------------------------------
            ' ヘッダー情報用テーブルの作成
            '--------------------------------------------------
            ds.Tables.Add("T_ShzFhyo5Kani")

            '戻り値設定
            Return ds
        Catch ex As Exception
            ' The same exception object is rethrown, so the caller sees the original exception
            ' type; the Try block adds no handling of its own.
            Throw ex
        End Try

    End Function

#End Region

#Region "public Function インターフェース実装"

    ''' <summary>
    ''' 付表5（簡易課税）情報の取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ＩＤ</param>
    ''' <param name="naibuID">内部者ＩＤ</param>
    ''' <param name="con">ｺﾈｸｼｮﾝｵﾌﾞｼﾞｪｸﾄ</param>
    ''' <returns>取得データセット</returns>
    Public Function SelectInfo(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                 Optional ByVal dataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo

        ' SelectInfo builds one SELECT for the key pair and binds both keys as parameters. It then
        ' runs the query through the ExecSelect overload that matches whether the caller supplied
        ' a connection, and returns that call's DataSet unchanged.
        Try
            ' クエリ,パラメータクリア
            Dim cmnTxt As StringBuilder = New StringBuilder
            ' In this method, each parameter gets its value at the time it is added, because only
            ' one statement runs. The delete-by-DataSet and insert methods add names first and
            ' fill values later.
            Dim paramTable As ParameterCollection = New ParameterCollection

            '基本部用クエリ作成
            With cmnTxt
                ' The SELECT list holds every column that InsertInfo writes, plus RowVersion. To
                ' add a column, change the SELECT list, the INSERT column list, the VALUES list,
                ' the parameter Add calls and the row-to-parameter assignments together.
                .Append("SELECT ")
                .Append("	JimushoID, ")
                .Append("	NaibuID, ")

                ' Each fragment ends with a space or a comma-space so the tokens stay apart when
                ' StringBuilder joins them into one statement.
                .Append("	Fhyo5Kingaku1, ")
                .Append("	Fhyo5Kingaku1Kbn, ")
                .Append("	Fhyo5Kingaku2, ")
                .Append("	Fhyo5Kingaku3, ")
                .Append("	Fhyo5Kingaku4, ")
                .Append("	Fhyo5Kingaku5, ")
                .Append("	Fhyo5KazeiUriage6, ")
                .Append("	Fhyo5KazeiUriage6Kbn, ")
                .Append("	Fhyo5KazeiUriage7, ")
                .Append("	Fhyo5UriageRate7, ")
                .Append("	Fhyo5UriageRate7Kbn, ")
                ' The Kbn columns for rates 8 to 11 appear in this group, ahead of their value
                ' columns further down. The INSERT lists them in the same positions, so the two
                ' lists can be compared side by side.
                .Append("	Fhyo5UriageRate8Kbn, ")
                .Append("	Fhyo5UriageRate9Kbn, ")
                .Append("	Fhyo5UriageRate10Kbn, ")
                .Append("	Fhyo5UriageRate11Kbn, ")
                ' Fhyo5Sanshutsu30SelectKbn sits with the Kbn group here, not beside
                ' Fhyo5Sanshutsu30Select near the end. InsertInfo uses this same position in its
                ' column list, VALUES list and parameter list.
                .Append("	Fhyo5Sanshutsu30SelectKbn, ")

                ' The value columns for items 8 to 11 come in KazeiUriage/UriageRate pairs. Their
                ' Kbn columns were already listed above.
                .Append("	Fhyo5KazeiUriage8, ")
                .Append("	Fhyo5UriageRate8, ")
                .Append("	Fhyo5KazeiUriage9, ")
                .Append("	Fhyo5UriageRate9, ")
                .Append("	Fhyo5KazeiUriage10, ")
                .Append("	Fhyo5UriageRate10, ")
                .Append("	Fhyo5KazeiUriage11, ")
                .Append("	Fhyo5UriageRate11, ")
                .Append("	Fhyo5Shouhizei12, ")
                .Append("	Fhyo5Shouhizei13, ")
                .Append("	Fhyo5Shouhizei14, ")
                .Append("	Fhyo5Shouhizei15, ")
                .Append("	Fhyo5Shouhizei16, ")
                .Append("	Fhyo5Shouhizei17, ")
                .Append("	Fhyo5Sanshutsu18, ")
                .Append("	Fhyo5Sanshutsu18Kbn, ")
                .Append("	Fhyo5Sanshutsu19, ")
                .Append("	Fhyo5Sanshutsu19Kbn, ")
                ' Item 19 has three columns because of this extra MinashiKbn column. The 18 to 30
                ' Sanshutsu entries otherwise come as value/Kbn pairs.
                .Append("	Fhyo5Sanshutsu19MinashiKbn, ")
                .Append("	Fhyo5Sanshutsu20, ")
                .Append("	Fhyo5Sanshutsu20Kbn, ")
                .Append("	Fhyo5Sanshutsu21, ")
                .Append("	Fhyo5Sanshutsu21Kbn, ")
                .Append("	Fhyo5Sanshutsu22, ")
                .Append("	Fhyo5Sanshutsu22Kbn, ")
                .Append("	Fhyo5Sanshutsu23, ")
                .Append("	Fhyo5Sanshutsu23Kbn, ")
                .Append("	Fhyo5Sanshutsu24, ")
                .Append("	Fhyo5Sanshutsu24Kbn, ")
                .Append("	Fhyo5Sanshutsu25, ")
                .Append("	Fhyo5Sanshutsu25Kbn, ")
                .Append("	Fhyo5Sanshutsu26, ")
                .Append("	Fhyo5Sanshutsu26Kbn, ")
                .Append("	Fhyo5Sanshutsu27, ")
                .Append("	Fhyo5Sanshutsu27Kbn, ")
                .Append("	Fhyo5Sanshutsu28, ")
                .Append("	Fhyo5Sanshutsu28Kbn, ")
                .Append("	Fhyo5Sanshutsu29, ")
                .Append("	Fhyo5Sanshutsu29Kbn, ")
                ' For item 30, the Select column comes before the value and its Kbn column. The
                ' INSERT repeats this order.
                .Append("	Fhyo5Sanshutsu30Select, ")
                .Append("	Fhyo5Sanshutsu30, ")
                .Append("	Fhyo5Sanshutsu30Kbn, ")

                ' RowVersion and LastUpdateTime are read back but never written by InsertInfo,
                ' so their values on a new row do not come from the DataSet.
                .Append("	RowVersion, ")
                .Append("	LastUpdateUserID, ")
                ' This is the last column, so it has no trailing comma. A column added after it
                ' needs a comma added here.
                .Append("	LastUpdateTime ")
                ' The table name goes in by string formatting because an identifier cannot be
                ' passed as a SQL parameter; only the constant is ever used here.
                .AppendFormat(" FROM {0} ", TableName)
                ' Both conditions must match, so the result holds only rows for this office ID and
                ' internal ID pair. The table in the returned DataSet has no rows when nothing
                ' matches.
                .Append(" WHERE JimushoID = @JimushoID ")
                .Append(" AND   NaibuID   = @NaibuID ")
            End With

            With paramTable
                ' These names must match the @JimushoID and @NaibuID placeholders in the WHERE
                ' clause. The same two placeholders are used in both DeleteInfo overloads.
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            'SQL発行
            If con Is Nothing Then
                ' The DataSet factory is passed as a method reference, not as an object, so each
                ' ExecSelect call receives its own fresh DataSet. dataVersion is passed on
                ' unchanged.
                Return ExecSelect(cmnTxt.ToString,
                                paramTable,
                                AddressOf GetShzFhyo5Kani,
                                dataVersion
                                )
            Else
                ' The caller's connection and transaction are handed on as given; trans may be
                ' Nothing.
                Return ExecSelect(con,
                                trans,
                                cmnTxt.ToString,
                                paramTable,
                                AddressOf GetShzFhyo5Kani,
                                dataVersion
                                )
            End If
        Catch ex As Exception
            ' The rethrow keeps the original exception object for the caller; nothing is logged or
            ' translated here.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="jimushoID">事務所ＩＤ</param>
    ''' <param name="naibuID">内部者ＩＤ</param>
    ''' <returns>削除件数</returns>
    Public Function DeleteInfo(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                 Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        ' This overload uses the same WHERE clause as SelectInfo, so it removes exactly the rows
        ' that SelectInfo would return for the same pair.
        Try
            ' クエリ,パラメータクリア
            Dim cmnTxt As StringBuilder = New StringBuilder
            ' Both parameters get their values at the time they are added, because only one
            ' statement is executed.
            Dim paramTable As ParameterCollection = New ParameterCollection


            With cmnTxt
                ' Deletes every row for the key pair; the return value is the affected count,
                ' 0 when none matched.
                .AppendFormat("DELETE FROM {0} ", TableName)
                ' The trailing spaces keep the WHERE and AND keywords separate from the table name
                ' and from each other in the joined text.
                .Append("WHERE JimushoID = @JimushoID ")
                .Append("AND   NaibuID   = @NaibuID ")
            End With

            With paramTable
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            'SQL発行
            If con Is Nothing Then
                ' No DataSet factory is needed for a delete. Only the SQL text, the parameters and
                ' dataVersion are passed on.
                Return ExecDelete(cmnTxt.ToString,
                                paramTable,
                                dataVersion
                                )
            Else
                ' When con is given, the same connection and transaction are used, so this delete
                ' can join a larger unit of work run by the caller.
                Return ExecDelete(con,
                                trans,
                                cmnTxt.ToString,
                                paramTable,
                                dataVersion
                                )
            End If
        Catch ex As Exception
            ' The rethrow passes any failure of the delete straight to the caller.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns>削除件数</returns>
    Public Function DeleteInfo(ByVal ds As DataSet,
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                   Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        ' This overload deletes by the keys found in each row of T_ShzFhyo5Kani, not by arguments.
        ' The SQL text is built once outside the loop and reused for every row.
        Try
            ' クエリ,パラメータクリア
            Dim cmnTxt As StringBuilder = New StringBuilder
            Dim paramTable As ParameterCollection = New ParameterCollection


            ' The statement text is the same as in the key-argument overload. Only the way the
            ' parameter values are supplied differs.
            With cmnTxt
                .AppendFormat("DELETE FROM {0} ", TableName)
                .Append("WHERE JimushoID = @JimushoID ")
                .Append("AND   NaibuID   = @NaibuID ")
            End With

            ' The parameters are added once without values and are refilled for each row in
            ' the loop below.
            With paramTable
                ' The name is registered here with no value. It must exist before the loop,
                ' because the loop only looks items up with .Items and never adds them.
                .Add("@JimushoID")
                .Add("@NaibuID")
            End With
            ' Each row's delete is issued on its own, so if one throws, the deletes already
            ' issued for earlier rows are not undone here.
            Dim ret As Integer = 0
            '削除用パターンデータテーブル取得
            For Each dr As DataRow In ds.Tables("T_ShzFhyo5Kani").Rows
                ' Both key values are overwritten on every pass, so no key from an earlier row
                ' carries into the next delete.
                With paramTable
                    ' Unlike InsertInfo, the keys here come from each row, so one call can
                    ' delete records for several keys; a duplicate key pair just deletes
                    ' nothing the second time and adds 0.
                    .Items("@JimushoID").Value = dr("JimushoID")
                    ' The row value is assigned as an object exactly as the row holds it,
                    ' including DBNull when the column is empty.
                    .Items("@NaibuID").Value = dr("NaibuID")
                End With

                'SQL発行
                If con Is Nothing Then
                    ' Each call's affected count is added to ret. For example, for rows with keys
                    ' (A,1), (A,1) and (B,2) against a table holding one row per key, the calls
                    ' add 1, 0 and 1, giving 2.
                    ret += ExecDelete(cmnTxt.ToString,
                                    paramTable,
                                    dataVersion
                                    )
                Else
                    ret += ExecDelete(con,
                                    trans,
                                    cmnTxt.ToString,
                                    paramTable,
                                    dataVersion
                                    )
                End If
            Next

            ' An empty table skips the loop, so no SQL is sent and 0 is returned.
            Return ret
        Catch ex As Exception
            ' An exception from any row ends the loop at that row. Rows after it are never
            ' processed.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 登録・更新処理
    ''' </summary>
    ''' <param name="jimushoID">事務所ＩＤ</param>
    ''' <param name="naibuID">内部者ＩＤ</param>
    ''' <param name="ds">データセット</param>
    ''' <returns>登録件数</returns>
    Public Function InsertInfo(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                     ByVal ds As DataSet,
                     Optional ByVal con As SqlClient.SqlConnection = Nothing,
                     Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                     Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        ' InsertInfo only issues INSERT statements. A row already stored under the same keys is
        ' neither updated nor removed here, so whether the insert succeeds then depends on the
        ' table's constraints.
        Try

            ' クエリ,パラメータクリア
            Dim cmnTxt As StringBuilder = New StringBuilder
            ' The parameters are registered by name only, before the loop. Their values are
            ' assigned per row.
            Dim paramTable As ParameterCollection = New ParameterCollection

            'SQLテキスト作成 INSERT
            With cmnTxt
                ' The column list and the VALUES list must stay in the same order and count; a
                ' shifted entry either fails or stores a value in the wrong column.
                .AppendFormat("INSERT INTO {0} ", TableName)
                ' The column list opens here. Its entries must pair one-for-one with the VALUES
                ' entries that follow ")VALUES( ".
                .Append("( ")
                .Append(" JimushoID, ")
                .Append(" NaibuID, ")
                .Append("	Fhyo5Kingaku1, ")
                .Append("	Fhyo5Kingaku1Kbn, ")
                .Append("	Fhyo5Kingaku2, ")
                .Append("	Fhyo5Kingaku3, ")
                .Append("	Fhyo5Kingaku4, ")
                .Append("	Fhyo5Kingaku5, ")
                .Append("	Fhyo5KazeiUriage6, ")
                .Append("	Fhyo5KazeiUriage6Kbn, ")
                .Append("	Fhyo5KazeiUriage7, ")
                .Append("	Fhyo5UriageRate7, ")
                .Append("	Fhyo5UriageRate7Kbn, ")
                .Append("	Fhyo5UriageRate8Kbn, ")
                .Append("	Fhyo5UriageRate9Kbn, ")
                .Append("	Fhyo5UriageRate10Kbn, ")
                .Append("	Fhyo5UriageRate11Kbn, ")
                ' This column stays at the same position as in the SELECT and in the VALUES list
                ' below.
                .Append("	Fhyo5Sanshutsu30SelectKbn, ")

                .Append("	Fhyo5KazeiUriage8, ")
                .Append("	Fhyo5UriageRate8, ")
                .Append("	Fhyo5KazeiUriage9, ")
                .Append("	Fhyo5UriageRate9, ")
                .Append("	Fhyo5KazeiUriage10, ")
                .Append("	Fhyo5UriageRate10, ")
                .Append("	Fhyo5KazeiUriage11, ")
                .Append("	Fhyo5UriageRate11, ")
                .Append("	Fhyo5Shouhizei12, ")
                .Append("	Fhyo5Shouhizei13, ")
                .Append("	Fhyo5Shouhizei14, ")
                .Append("	Fhyo5Shouhizei15, ")
                .Append("	Fhyo5Shouhizei16, ")
                .Append("	Fhyo5Shouhizei17, ")
                .Append("	Fhyo5Sanshutsu18, ")
                .Append("	Fhyo5Sanshutsu18Kbn, ")
                .Append("	Fhyo5Sanshutsu19, ")
                .Append("	Fhyo5Sanshutsu19Kbn, ")
                ' The MinashiKbn column belongs to item 19 only. Its placeholder and its row
                ' assignment keep the same position further down.
                .Append("	Fhyo5Sanshutsu19MinashiKbn, ")
                .Append("	Fhyo5Sanshutsu20, ")
                .Append("	Fhyo5Sanshutsu20Kbn, ")
                .Append("	Fhyo5Sanshutsu21, ")
                .Append("	Fhyo5Sanshutsu21Kbn, ")
                .Append("	Fhyo5Sanshutsu22, ")
                .Append("	Fhyo5Sanshutsu22Kbn, ")
                .Append("	Fhyo5Sanshutsu23, ")
                .Append("	Fhyo5Sanshutsu23Kbn, ")
                .Append("	Fhyo5Sanshutsu24, ")
                .Append("	Fhyo5Sanshutsu24Kbn, ")
                .Append("	Fhyo5Sanshutsu25, ")
                .Append("	Fhyo5Sanshutsu25Kbn, ")
                .Append("	Fhyo5Sanshutsu26, ")
                .Append("	Fhyo5Sanshutsu26Kbn, ")
                .Append("	Fhyo5Sanshutsu27, ")
                .Append("	Fhyo5Sanshutsu27Kbn, ")
                .Append("	Fhyo5Sanshutsu28, ")
                .Append("	Fhyo5Sanshutsu28Kbn, ")
                .Append("	Fhyo5Sanshutsu29, ")
                .Append("	Fhyo5Sanshutsu29Kbn, ")
                .Append("	Fhyo5Sanshutsu30Select, ")
                .Append("	Fhyo5Sanshutsu30, ")
                .Append("	Fhyo5Sanshutsu30Kbn, ")
                ' RowVersion does not appear in this list, so this statement never supplies its
                ' value.
                .Append("	LastUpdateUserID, ")
                .Append("	LastUpdateTime ")
                ' Each placeholder from here on must name a parameter added in the parameter block
                ' below. LastUpdateTime is the only value with no placeholder.
                .Append(")VALUES( ")
                .Append("	@JimushoID, ")
                .Append("	@NaibuID, ")
                .Append("	@Fhyo5Kingaku1, ")
                .Append("	@Fhyo5Kingaku1Kbn, ")
                .Append("	@Fhyo5Kingaku2, ")
                .Append("	@Fhyo5Kingaku3, ")
                .Append("	@Fhyo5Kingaku4, ")
                .Append("	@Fhyo5Kingaku5, ")
                .Append("	@Fhyo5KazeiUriage6, ")
                .Append("	@Fhyo5KazeiUriage6Kbn, ")
                .Append("	@Fhyo5KazeiUriage7, ")
                .Append("	@Fhyo5UriageRate7, ")
                .Append("	@Fhyo5UriageRate7Kbn, ")
                .Append("	@Fhyo5UriageRate8Kbn, ")
                .Append("	@Fhyo5UriageRate9Kbn, ")
                .Append("	@Fhyo5UriageRate10Kbn, ")
                .Append("	@Fhyo5UriageRate11Kbn, ")
                ' The placeholder sits at the same position as Fhyo5Sanshutsu30SelectKbn in the
                ' column list.
                .Append("	@Fhyo5Sanshutsu30SelectKbn, ")

                .Append("	@Fhyo5KazeiUriage8, ")
                .Append("	@Fhyo5UriageRate8, ")
                .Append("	@Fhyo5KazeiUriage9, ")
                .Append("	@Fhyo5UriageRate9, ")
                .Append("	@Fhyo5KazeiUriage10, ")
                .Append("	@Fhyo5UriageRate10, ")
                .Append("	@Fhyo5KazeiUriage11, ")
                .Append("	@Fhyo5UriageRate11, ")
                .Append("	@Fhyo5Shouhizei12, ")
                .Append("	@Fhyo5Shouhizei13, ")
                .Append("	@Fhyo5Shouhizei14, ")
                .Append("	@Fhyo5Shouhizei15, ")
                .Append("	@Fhyo5Shouhizei16, ")
                .Append("	@Fhyo5Shouhizei17, ")
                .Append("	@Fhyo5Sanshutsu18, ")
                .Append("	@Fhyo5Sanshutsu18Kbn, ")
                .Append("	@Fhyo5Sanshutsu19, ")
                .Append("	@Fhyo5Sanshutsu19Kbn, ")
                .Append("	@Fhyo5Sanshutsu19MinashiKbn, ")
                .Append("	@Fhyo5Sanshutsu20, ")
                .Append("	@Fhyo5Sanshutsu20Kbn, ")
                .Append("	@Fhyo5Sanshutsu21, ")
                .Append("	@Fhyo5Sanshutsu21Kbn, ")
                .Append("	@Fhyo5Sanshutsu22, ")
                .Append("	@Fhyo5Sanshutsu22Kbn, ")
                .Append("	@Fhyo5Sanshutsu23, ")
                .Append("	@Fhyo5Sanshutsu23Kbn, ")
                .Append("	@Fhyo5Sanshutsu24, ")
                .Append("	@Fhyo5Sanshutsu24Kbn, ")
                .Append("	@Fhyo5Sanshutsu25, ")
                .Append("	@Fhyo5Sanshutsu25Kbn, ")
                .Append("	@Fhyo5Sanshutsu26, ")
                .Append("	@Fhyo5Sanshutsu26Kbn, ")
                .Append("	@Fhyo5Sanshutsu27, ")
                .Append("	@Fhyo5Sanshutsu27Kbn, ")
                .Append("	@Fhyo5Sanshutsu28, ")
                .Append("	@Fhyo5Sanshutsu28Kbn, ")
                .Append("	@Fhyo5Sanshutsu29, ")
                .Append("	@Fhyo5Sanshutsu29Kbn, ")
                .Append("	@Fhyo5Sanshutsu30Select, ")
                .Append("	@Fhyo5Sanshutsu30, ")
                .Append("	@Fhyo5Sanshutsu30Kbn, ")
                ' This is the last parameterized value. The statement ends with the server-side
                ' time function instead of a placeholder.
                .Append("	@LastUpdateUserID, ")
                ' The stored time is the server's clock at insert; any LastUpdateTime value in
                ' the DataSet is ignored.
                .Append("	getdate() ")
                ' Closes the VALUES list. The column count and the value count must be equal, or
                ' the statement fails when it is executed.
                .Append(") ")
            End With

            'パラメータ設定
            With paramTable
                ' These names must match the placeholders in the SQL text exactly; they are
                ' added once and their values are overwritten for each row.
                .Add("@JimushoID")
                ' The key parameters are declared like the rest. Their values, however, come from
                ' the method's arguments, not from the row.
                .Add("@NaibuID")

                ' One parameter is added for each placeholder in the VALUES list. A placeholder
                ' with no matching parameter leaves the statement without a value it needs.
                .Add("@Fhyo5Kingaku1")
                .Add("@Fhyo5Kingaku1Kbn")
                .Add("@Fhyo5Kingaku2")
                .Add("@Fhyo5Kingaku3")
                .Add("@Fhyo5Kingaku4")
                .Add("@Fhyo5Kingaku5")
                .Add("@Fhyo5KazeiUriage6")
                .Add("@Fhyo5KazeiUriage6Kbn")
                .Add("@Fhyo5KazeiUriage7")
                .Add("@Fhyo5UriageRate7")
                .Add("@Fhyo5UriageRate7Kbn")
                .Add("@Fhyo5UriageRate8Kbn")
                .Add("@Fhyo5UriageRate9Kbn")
                .Add("@Fhyo5UriageRate10Kbn")
                .Add("@Fhyo5UriageRate11Kbn")
                ' This declaration matches the placeholder for Fhyo5Sanshutsu30SelectKbn, which is
                ' kept in the Kbn group.
                .Add("@Fhyo5Sanshutsu30SelectKbn")

                .Add("@Fhyo5KazeiUriage8")
                .Add("@Fhyo5UriageRate8")
                .Add("@Fhyo5KazeiUriage9")
                .Add("@Fhyo5UriageRate9")
                .Add("@Fhyo5KazeiUriage10")
                .Add("@Fhyo5UriageRate10")
                .Add("@Fhyo5KazeiUriage11")
                .Add("@Fhyo5UriageRate11")
                .Add("@Fhyo5Shouhizei12")
                .Add("@Fhyo5Shouhizei13")
                .Add("@Fhyo5Shouhizei14")
                .Add("@Fhyo5Shouhizei15")
                .Add("@Fhyo5Shouhizei16")
                .Add("@Fhyo5Shouhizei17")
                .Add("@Fhyo5Sanshutsu18")
                .Add("@Fhyo5Sanshutsu18Kbn")
                .Add("@Fhyo5Sanshutsu19")
                .Add("@Fhyo5Sanshutsu19Kbn")
                ' Item 19's MinashiKbn parameter needs its own Add, because the loop only sets
                ' values on parameters that already exist.
                .Add("@Fhyo5Sanshutsu19MinashiKbn")
                .Add("@Fhyo5Sanshutsu20")
                .Add("@Fhyo5Sanshutsu20Kbn")
                .Add("@Fhyo5Sanshutsu21")
                .Add("@Fhyo5Sanshutsu21Kbn")
                .Add("@Fhyo5Sanshutsu22")
                .Add("@Fhyo5Sanshutsu22Kbn")
                .Add("@Fhyo5Sanshutsu23")
                .Add("@Fhyo5Sanshutsu23Kbn")
                .Add("@Fhyo5Sanshutsu24")
                .Add("@Fhyo5Sanshutsu24Kbn")
                .Add("@Fhyo5Sanshutsu25")
                .Add("@Fhyo5Sanshutsu25Kbn")
                .Add("@Fhyo5Sanshutsu26")
                .Add("@Fhyo5Sanshutsu26Kbn")
                .Add("@Fhyo5Sanshutsu27")
                .Add("@Fhyo5Sanshutsu27Kbn")
                .Add("@Fhyo5Sanshutsu28")
                .Add("@Fhyo5Sanshutsu28Kbn")
                .Add("@Fhyo5Sanshutsu29")
                .Add("@Fhyo5Sanshutsu29Kbn")
                .Add("@Fhyo5Sanshutsu30Select")
                .Add("@Fhyo5Sanshutsu30")
                .Add("@Fhyo5Sanshutsu30Kbn")

                ' No parameter is declared for LastUpdateTime, because getdate() fills that column
                ' in the SQL text.
                .Add("@LastUpdateUserID")
            End With

            '保存用パターンデータテーブル取得
            Dim ret As Integer = 0
            ' Each row is inserted by its own statement, so more than one row means more than
            ' one insert under the same keys.
            For Each dr As DataRow In ds.Tables("T_ShzFhyo5Kani").Rows

                ' Every declared parameter gets a new value on each pass, so nothing from a
                ' previous row leaks into the next insert.
                With paramTable

                    ' The keys always come from the method's arguments, never from the row, so
                    ' every row in the table is inserted under the same JimushoID and NaibuID.
                    .Items("@JimushoID").Value = jimushoID
                    ' naibuID is the Integer argument, assigned the same way on every row.
                    .Items("@NaibuID").Value = naibuID

                    ' The DataRow indexer throws ArgumentException for a column the table
                    ' lacks, so the DataSet must carry every column listed here, not just the
                    ' ones that changed.
                    .Items("@Fhyo5Kingaku1").Value = dr("Fhyo5Kingaku1")
                    ' The row values are copied as objects, including DBNull, with no conversion
                    ' or defaulting. An empty field is stored as whatever the row holds.
                    .Items("@Fhyo5Kingaku1Kbn").Value = dr("Fhyo5Kingaku1Kbn")
                    .Items("@Fhyo5Kingaku2").Value = dr("Fhyo5Kingaku2")
                    .Items("@Fhyo5Kingaku3").Value = dr("Fhyo5Kingaku3")
                    .Items("@Fhyo5Kingaku4").Value = dr("Fhyo5Kingaku4")
                    .Items("@Fhyo5Kingaku5").Value = dr("Fhyo5Kingaku5")
                    .Items("@Fhyo5KazeiUriage6").Value = dr("Fhyo5KazeiUriage6")
                    .Items("@Fhyo5KazeiUriage6Kbn").Value = dr("Fhyo5KazeiUriage6Kbn")
                    .Items("@Fhyo5KazeiUriage7").Value = dr("Fhyo5KazeiUriage7")
                    .Items("@Fhyo5UriageRate7").Value = dr("Fhyo5UriageRate7")
                    .Items("@Fhyo5UriageRate7Kbn").Value = dr("Fhyo5UriageRate7Kbn")
                    .Items("@Fhyo5UriageRate8Kbn").Value = dr("Fhyo5UriageRate8Kbn")
                    .Items("@Fhyo5UriageRate9Kbn").Value = dr("Fhyo5UriageRate9Kbn")
                    .Items("@Fhyo5UriageRate10Kbn").Value = dr("Fhyo5UriageRate10Kbn")
                    .Items("@Fhyo5UriageRate11Kbn").Value = dr("Fhyo5UriageRate11Kbn")
                    ' The assignment follows the same position as the SQL lists, which makes a
                    ' mismatch easier to spot when columns are added.
                    .Items("@Fhyo5Sanshutsu30SelectKbn").Value = dr("Fhyo5Sanshutsu30SelectKbn")

                    .Items("@Fhyo5KazeiUriage8").Value = dr("Fhyo5KazeiUriage8")
                    .Items("@Fhyo5UriageRate8").Value = dr("Fhyo5UriageRate8")
                    .Items("@Fhyo5KazeiUriage9").Value = dr("Fhyo5KazeiUriage9")
                    .Items("@Fhyo5UriageRate9").Value = dr("Fhyo5UriageRate9")
                    .Items("@Fhyo5KazeiUriage10").Value = dr("Fhyo5KazeiUriage10")
                    .Items("@Fhyo5UriageRate10").Value = dr("Fhyo5UriageRate10")
                    .Items("@Fhyo5KazeiUriage11").Value = dr("Fhyo5KazeiUriage11")
                    .Items("@Fhyo5UriageRate11").Value = dr("Fhyo5UriageRate11")
                    .Items("@Fhyo5Shouhizei12").Value = dr("Fhyo5Shouhizei12")
                    .Items("@Fhyo5Shouhizei13").Value = dr("Fhyo5Shouhizei13")
                    .Items("@Fhyo5Shouhizei14").Value = dr("Fhyo5Shouhizei14")
                    .Items("@Fhyo5Shouhizei15").Value = dr("Fhyo5Shouhizei15")
                    .Items("@Fhyo5Shouhizei16").Value = dr("Fhyo5Shouhizei16")
                    .Items("@Fhyo5Shouhizei17").Value = dr("Fhyo5Shouhizei17")
                    .Items("@Fhyo5Sanshutsu18").Value = dr("Fhyo5Sanshutsu18")
                    .Items("@Fhyo5Sanshutsu18Kbn").Value = dr("Fhyo5Sanshutsu18Kbn")
                    .Items("@Fhyo5Sanshutsu19").Value = dr("Fhyo5Sanshutsu19")
                    .Items("@Fhyo5Sanshutsu19Kbn").Value = dr("Fhyo5Sanshutsu19Kbn")
                    ' Like every other field, this value comes from the row, so the DataSet must
                    ' contain a Fhyo5Sanshutsu19MinashiKbn column even when it is unused.
                    .Items("@Fhyo5Sanshutsu19MinashiKbn").Value = dr("Fhyo5Sanshutsu19MinashiKbn")
                    .Items("@Fhyo5Sanshutsu20").Value = dr("Fhyo5Sanshutsu20")
                    .Items("@Fhyo5Sanshutsu20Kbn").Value = dr("Fhyo5Sanshutsu20Kbn")
                    .Items("@Fhyo5Sanshutsu21").Value = dr("Fhyo5Sanshutsu21")
                    .Items("@Fhyo5Sanshutsu21Kbn").Value = dr("Fhyo5Sanshutsu21Kbn")
                    .Items("@Fhyo5Sanshutsu22").Value = dr("Fhyo5Sanshutsu22")
                    .Items("@Fhyo5Sanshutsu22Kbn").Value = dr("Fhyo5Sanshutsu22Kbn")
                    .Items("@Fhyo5Sanshutsu23").Value = dr("Fhyo5Sanshutsu23")
                    .Items("@Fhyo5Sanshutsu23Kbn").Value = dr("Fhyo5Sanshutsu23Kbn")
                    .Items("@Fhyo5Sanshutsu24").Value = dr("Fhyo5Sanshutsu24")
                    .Items("@Fhyo5Sanshutsu24Kbn").Value = dr("Fhyo5Sanshutsu24Kbn")
                    .Items("@Fhyo5Sanshutsu25").Value = dr("Fhyo5Sanshutsu25")
                    .Items("@Fhyo5Sanshutsu25Kbn").Value = dr("Fhyo5Sanshutsu25Kbn")
                    .Items("@Fhyo5Sanshutsu26").Value = dr("Fhyo5Sanshutsu26")
                    .Items("@Fhyo5Sanshutsu26Kbn").Value = dr("Fhyo5Sanshutsu26Kbn")
                    .Items("@Fhyo5Sanshutsu27").Value = dr("Fhyo5Sanshutsu27")
                    .Items("@Fhyo5Sanshutsu27Kbn").Value = dr("Fhyo5Sanshutsu27Kbn")
                    .Items("@Fhyo5Sanshutsu28").Value = dr("Fhyo5Sanshutsu28")
                    .Items("@Fhyo5Sanshutsu28Kbn").Value = dr("Fhyo5Sanshutsu28Kbn")
                    .Items("@Fhyo5Sanshutsu29").Value = dr("Fhyo5Sanshutsu29")
                    .Items("@Fhyo5Sanshutsu29Kbn").Value = dr("Fhyo5Sanshutsu29Kbn")
                    ' The Select, value and Kbn fields of item 30 are assigned together, in the
                    ' order they have in the SQL text.
                    .Items("@Fhyo5Sanshutsu30Select").Value = dr("Fhyo5Sanshutsu30Select")
                    .Items("@Fhyo5Sanshutsu30").Value = dr("Fhyo5Sanshutsu30")
                    .Items("@Fhyo5Sanshutsu30Kbn").Value = dr("Fhyo5Sanshutsu30Kbn")

                    ' The user ID is read from each row rather than passed in, so it has to be
                    ' set on every row before saving.
                    .Items("@LastUpdateUserID").Value = dr("LastUpdateUserID")
                End With

                ' When con is Nothing, trans is not passed on, as in the other methods.
                If con Is Nothing Then
                    ' Each insert's count is added to ret, so the return value counts inserted
                    ' rows across the whole table.
                    ret += ExecInsert(cmnTxt.ToString,
                                    paramTable,
                                    dataVersion
                                    )
                Else
                    ' With con given, each row's insert runs on the same connection and, if
                    ' supplied, in the same transaction. Rolling back that transaction is then
                    ' left to the caller.
                    ret += ExecInsert(con,
                                    trans,
                                    cmnTxt.ToString,
                                    paramTable,
                                    dataVersion
                                    )
                End If

            Next

            ' For example, a table with two rows issues two inserts. If each reports 1, the result
            ' is 2. An empty table sends no SQL and returns 0.
            Return ret
        Catch ex As Exception
            ' A failure on any row stops the loop there, and the exception reaches the caller.
            ' Rows inserted earlier without a caller transaction remain in place.
            Throw ex
        End Try

    End Function

#End Region

End Class
