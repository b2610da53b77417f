' Maintains T_FwkKomonsakiPermission, whose rows pair a JimushoID and a KomonsakiID with a UserID
' that has access. The methods check one pairing, list rows, delete rows by several criteria, and
' insert rows either one at a time or from a DataSet with one column per user. Every public method
' takes an optional connection and transaction. When con is Nothing, the statement runs through
' the connectionless DacBase overload; otherwise it runs on the caller's connection and
' transaction, so a caller can put a delete and the inserts that follow it in one transaction.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient
Imports System.Text

<Framework.Library.Attribute.ClassVersionAttribute("2.70.1")> _
Public Class KomonsakiPermissionDac
    Inherits DacBase

    ''' <summary>
    '''  指定されたユーザーが顧問先の権限を持っているかを確認する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="UserID">ユーザーID</param>
    ''' <param name="KomonsakiID">顧問先ID</param>
    ''' <returns>存在有無</returns>
    Public Function HasPermission(ByVal JimushoID As String, ByVal UserID As String, ByVal KomonsakiID As String, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Boolean

        Dim Param As New ParameterCollection
        Dim strSql As String = ""

        ' Convert.ToBoolean turns the count into the answer, so 0 gives False and any positive
        ' count gives True, including duplicates such as 2.
        strSql &= "SELECT Count(*)"
        strSql &= "FROM   T_FwkKomonsakiPermission "
        strSql &= "where jimushoID = @JimushoID "
        strSql &= "and UserID = @UserID "
        strSql &= "and KomonsakiID = @KomonsakiID "

        Param.Add("@JimushoID", JimushoID)
        Param.Add("@UserID", UserID)
        Param.Add("@KomonsakiID", KomonsakiID)

        If con Is Nothing Then
            Return Convert.ToBoolean(ExecScalar(strSql, Param, DataVersion))
        Else
            Return Convert.ToBoolean(ExecScalar(con, trans, strSql, Param, DataVersion))
        End If

    End Function

    ''' <summary>
    ''' 顧問先リスト取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">バージョン</param>
    ''' <returns>データセット</returns>
    Public Function PermissionList(ByVal JimushoID As String, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Lists every permission row for the JimushoID; the rows go into the
        ' KomonsakiPermissionList table built by GetPermissionList.
        Dim prm As New ParameterCollection
        Dim strSql As String = ""
        strSql &= "SELECT JimushoID, "
        strSql &= "KomonsakiID, "
        strSql &= "UserID "
        strSql &= "from T_FwkKomonsakiPermission "
        strSql &= "where JimushoID = @JimushoID "
        prm.Add("@JimushoID", JimushoID)


        'SQLを実行
        If con Is Nothing Then
            Return ExecSelect(strSql, prm, AddressOf GetPermissionList, DataVersion)
        Else
            Return ExecSelect(con, trans, strSql, prm, AddressOf GetPermissionList, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 顧問先リスト取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="UserID">ユーザーID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">バージョン</param>
    ''' <returns>データセット</returns>
    Public Function PermissionList(ByVal JimushoID As String, ByVal UserID As String, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Same as the JimushoID-only overload, but narrowed to one UserID.
        Dim prm As New ParameterCollection
        Dim strSql As String = ""
        strSql &= "SELECT JimushoID, "
        strSql &= "KomonsakiID, "
        strSql &= "UserID "
        strSql &= "from T_FwkKomonsakiPermission "
        strSql &= "where "
        strSql &= "JimushoID = @JimushoID "
        strSql &= "and "
        strSql &= "UserID = @UserID "
        prm.Add("@JimushoID", JimushoID)
        prm.Add("@UserID", UserID)


        'SQLを実行
        If con Is Nothing Then
            Return ExecSelect(strSql, prm, AddressOf GetPermissionList, DataVersion)
        Else
            Return ExecSelect(con, trans, strSql, prm, AddressOf GetPermissionList, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' データセット生成
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetPermissionList() As DataSet
        ' Shared by both PermissionList overloads; callers read the rows from the table named
        ' KomonsakiPermissionList.
        Dim NewDs As New DataSet
        NewDs.Tables.Add("KomonsakiPermissionList")
        Return NewDs
    End Function
    ''' <summary>
    ''' 過去に登録されている顧問先権限設定を削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="ary">ユーザーIDの配列</param>
    ''' <param name="DataVersion">バージョン</param>
    ''' <returns>影響件数</returns>
    Public Function SetPermissionListDelete(ByVal JimushoID As String, _
        ByVal ary As ArrayList, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Integer

        Dim Param As New ParameterCollection
        Dim strSql As String = ""

        strSql &= "DELETE "
        strSql &= "FROM T_FwkKomonsakiPermission "
        strSql &= "WHERE JimushoID = @JimushoID "

        ' ary must hold only strings, because ToArray(GetType(String)) throws InvalidCastException
        ' for any other element.
        Dim userIDs As String() = DirectCast(ary.ToArray(GetType(String)), String())
        ' An empty list is replaced by one empty-string entry because SQL Server rejects an empty
        ' IN list. The statement then deletes every row for the JimushoID except those whose
        ' UserID is ''.
        If userIDs.Length = 0 Then userIDs = New String() {""}
        Dim paramNames As New List(Of String)
        ' Each user to keep gets its own numbered parameter, so ary {u1, u2} produces AND UserID
        ' NOT IN (@NotUserID0, @NotUserID1) and deletes the rows of every other user of the
        ' JimushoID. Nothing entries are bound as '' because a NULL inside NOT IN makes the
        ' condition unknown for every row, and the statement would then delete nothing.
        For i As Integer = 0 To userIDs.Length - 1
            paramNames.Add("@NotUserID" & i.ToString)
            Call Param.Add("@NotUserID" & i.ToString, If(userIDs(i), ""))
        Next
        strSql &= "AND UserID NOT IN (" & String.Join(", ", paramNames) & ")"

        Call Param.Add("@JimushoID", JimushoID)

        'SQLを実行
        If con Is Nothing Then
            Return ExecDelete(strSql, Param, DataVersion)
        Else
            Return ExecDelete(con, trans, strSql, Param, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' 過去に登録されている顧問先権限設定を削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="UserID">ユーザーID</param>
    ''' <param name="DataVersion">バージョン</param>
    ''' <returns>影響件数</returns>
    Public Function SetPermissionListDelete(ByVal JimushoID As String, _
        ByVal UserID As String, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Integer

        ' Removes every client permission of one UserID within the JimushoID; the result is the
        ' affected row count from ExecDelete.
        Dim Param As New ParameterCollection
        Dim strSql As String = ""

        strSql &= "DELETE "
        strSql &= "FROM T_FwkKomonsakiPermission "
        strSql &= "WHERE JimushoID = @JimushoID "
        strSql &= "AND UserID = @UserID"

        Call Param.Add("@JimushoID", JimushoID)
        Call Param.Add("@UserID", UserID)

        'SQLを実行
        If con Is Nothing Then
            Return ExecDelete(strSql, Param, DataVersion)
        Else
            Return ExecDelete(con, trans, strSql, Param, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データテーブルの構造の通りにユーザー権限設定を再度登録する
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">バージョン</param>
    ''' <returns>影響件数</returns>
    Public Function SetPermissionInsert(ByVal usercontext As Data.UserContextData, _
        ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Integer

        Dim Param As New ParameterCollection


        Dim SqlBld As New StringBuilder
        SqlBld.Append("insert into ")
        SqlBld.Append("T_FwkKomonsakiPermission (JimushoID, ")
        SqlBld.Append("KomonsakiID, ")
        SqlBld.Append("UserID, ")
        SqlBld.Append("LastUpdateUserID, ")
        SqlBld.Append("LastUpdateTime) ")
        SqlBld.Append("values (@JimushoID, ")
        SqlBld.Append("@KomonsakiID, ")
        SqlBld.Append("@UserID, ")
        SqlBld.Append("@LastUpdateUserID, ")
        SqlBld.Append("getdate()) ")

        Dim strSql As String = SqlBld.ToString
        ' The parameters are registered once by name, and only their values change for each
        ' insert, so the same collection serves every row.
        Param.Add("@JimushoID")
        Param.Add("@KomonsakiID")
        Param.Add("@UserID")
        Param.Add("@LastUpdateUserID")

        ' Running total of inserted rows; it stays 0 when no cell is True or the table has no
        ' rows.
        Dim rtn As Integer = 0
        Dim row As DataRow
        Dim col As DataColumn
        'データテーブルを一行ずつ回す
        For Each row In ds.Tables("KomonsakiPermission").Rows

            ' ds must contain a table named KomonsakiPermission. In that table, every column other
            ' than KomonsakiID, KomonsakiName and Kensakukey is named after a UserID and holds a
            ' Boolean, and a DBNull cell makes the CType conversion throw. Each True cell inserts
            ' one row, so a row with KomonsakiID K1, U1 True and U2 False inserts only the pair
            ' (K1, U1).
            For Each col In ds.Tables("KomonsakiPermission").Columns
                '顧問先のカラムは飛ばす
                If col.ColumnName = "KomonsakiID" Or col.ColumnName = "KomonsakiName" Or col.ColumnName = "Kensakukey" Then
                    'なにもしない。
                Else
                    '権限を持っている場合
                    If CType(row(col), Boolean) = True Then
                        '挿入実行
                        Param("@JimushoID").Value = usercontext.JimushoID
                        ' JimushoID and LastUpdateUserID come from the user context rather than
                        ' the DataSet, and getdate() on the server sets LastUpdateTime.
                        Param("@KomonsakiID").Value = row("KomonsakiID").ToString
                        Param("@UserID").Value = col.ColumnName
                        Param("@LastUpdateUserID").Value = usercontext.User.UserID

                        If con Is Nothing Then
                            rtn += ExecInsert(strSql, Param, DataVersion)
                        Else
                            rtn += ExecInsert(con, trans, strSql, Param, DataVersion)
                        End If
                    End If
                End If

            Next

        Next

        Return rtn
    End Function

    ''' <summary>
    ''' データテーブルの構造の通りにユーザー権限設定を再度登録する
    ''' </summary>
    ''' <param name="komonsakiID">顧問先ID</param>
    ''' <param name="userID">ユーザーID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">バージョン</param>
    ''' <returns>影響件数</returns>
    Public Function SetUserPermissionInsert(ByVal usercontext As Data.UserContextData, _
        ByVal komonsakiID As String, ByVal userID As String, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Integer

        Dim Param As New ParameterCollection


        Dim SqlBld As New StringBuilder
        SqlBld.Append("insert into ")
        SqlBld.Append("T_FwkKomonsakiPermission (JimushoID, ")
        SqlBld.Append("KomonsakiID, ")
        SqlBld.Append("UserID, ")
        SqlBld.Append("LastUpdateUserID, ")
        SqlBld.Append("LastUpdateTime) ")
        SqlBld.Append("values (@JimushoID, ")
        SqlBld.Append("@KomonsakiID, ")
        SqlBld.Append("@UserID, ")
        SqlBld.Append("@LastUpdateUserID, ")
        SqlBld.Append("getdate()) ")

        Dim strSql As String = SqlBld.ToString
        ' Inserts a single pairing of komonsakiID and userID for the context's JimushoID,
        ' recording the context user and the server time; the result is the affected count from
        ' ExecInsert.
        Param.Add("@JimushoID")
        Param.Add("@KomonsakiID")
        Param.Add("@UserID")
        Param.Add("@LastUpdateUserID")
        '挿入実行
        Param("@JimushoID").Value = usercontext.JimushoID
        Param("@KomonsakiID").Value = komonsakiID
        Param("@UserID").Value = userID
        Param("@LastUpdateUserID").Value = usercontext.User.UserID

        If con Is Nothing Then
            Return ExecInsert(strSql, Param, DataVersion)
        Else
            Return ExecInsert(con, trans, strSql, Param, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 顧問先権限（T_fwkKomonsakiPermission）テーブルのレコードを削除
    ''' </summary>
    ''' <param name="ArgUserContext">ログインユーザー情報
    ''' </param>
    ''' <param name="ArgKmnID">削除する顧問先ID
    ''' </param>
    ''' <param name="ArgUserID">削除するユーザーID
    ''' </param>
    ''' <param name="ArgCon">使用するコネクション
    ''' </param>
    ''' <param name="ArgTrans">使用するトランザクション
    ''' </param>
    ''' <param name="ArgDataVersion">データバージョン
    ''' </param>
    Public Function SetKomonsakiPermissionListDelete(ByVal ArgUserContext As Framework.Data.UserContextData, _
               Optional ByVal ArgKmnID As String = Nothing, _
               Optional ByVal ArgUserID As String = Nothing, _
               Optional ByVal ArgCon As SqlConnection = Nothing, Optional ByVal ArgTrans As SqlTransaction = Nothing, _
               Optional ByVal ArgDataVersion As Integer = 0) As Integer
        Dim sqlTxt As New StringBuilder
        Dim Param As New ParameterCollection
        Try
            sqlTxt.Remove(0, sqlTxt.Length)
            ' The delete is always limited to the context's JimushoID. It is narrowed by
            ' KomonsakiID and by UserID only when each is not Nothing and is non-blank after
            ' trimming. If both are omitted, every permission row of the JimushoID is deleted; if
            ' only ArgUserID is given, that user loses access to every client.
            sqlTxt.Append("DELETE FROM T_FwkKomonsakiPermission WHERE JimushoID = @JimushoID ")
            Param.Add("@JimushoID", ArgUserContext.JimushoID)
            '確認用SQL発行
            If Not ArgKmnID Is Nothing AndAlso Trim(ArgKmnID).Length > 0 Then
                sqlTxt.Append(" AND KomonsakiID = @KomonsakiID ")
                Param.Add("@KomonsakiID", ArgKmnID)
            End If
            If Not ArgUserID Is Nothing AndAlso Trim(ArgUserID).Length > 0 Then
                sqlTxt.Append(" AND UserID = @UserID ")
                Param.Add("@UserID", ArgUserID)
            End If
            If ArgCon Is Nothing Then
                Return ExecDelete(sqlTxt.ToString, Param, ArgDataVersion)
            Else
                Return ExecDelete(ArgCon, ArgTrans, sqlTxt.ToString, Param, ArgDataVersion)
            End If
        Finally
            ' Clearing these locals does not change the value that Return has already chosen.
            sqlTxt = Nothing
            Param = Nothing
        End Try
    End Function
End Class
