Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' データアクセスクラスの基底クラス。
''' SQL の実行（接続を自前で開く形と、呼出し元の接続・トランザクションに参加する形）と、
''' 型付き DataSet の列からの SQL 生成を提供する。
''' </summary>
''' <remarks>
''' SQL 中の %NENDO% はデータバージョンから決まるテーブル名の接尾辞に置き換えてから実行する。
''' 0（指定なし）と現行バージョン（2005）は接尾辞なし、それ以外はその年度の数字を付ける。
''' 接続を渡す形ではコミット・ロールバックは呼出し元が行う。
''' インスタンスの状態を持たないためメンバーは Shared（派生クラスからクラス名でも呼ばれる）。
''' </remarks>
Public MustInherit Class DacBase

    ''' <summary>接続先データベース名（接続文字列名）</summary>
    Private Const DatabaseName As String = "Pap05DB"

    ''' <summary>テーブル名中のデータ年度トークン</summary>
    Private Const NendoToken As String = "%NENDO%"

    ''' <summary>現行のデータバージョン（テーブル名に接尾辞を付けない）</summary>
    Private Const CurrentDataVersion As Integer = 2005

    ''' <summary>行バージョン列（DB が採番するため INSERT に含めない）</summary>
    Private Const RowVersionColumnName As String = "RowVersion"

#Region " 型 "

    ''' <summary>
    ''' 検索結果を受け取る空の DataSet（テーブル 1 つ）を作る。
    ''' </summary>
    Public Delegate Function GetDataSet() As DataSet

    ''' <summary>
    ''' 検索結果の 1 行を 1 つのオブジェクトに変換する。
    ''' </summary>
    Public Delegate Function RowConverter(ByVal reader As SqlDataReader) As Object

    ''' <summary>
    ''' SQL パラメータの集まり。名前は "@列名" の形。
    ''' </summary>
    Public Class ParameterCollection

        ''' <summary>
        ''' Keeps insertion order. Names and CopyTo both follow that order, so BuildWhere lists its
        ''' conditions in the order they were added.
        ''' </summary>
        Private ReadOnly m_List As New List(Of SqlParameter)

        ''' <summary>値なしでパラメータを追加する（値は後から Value に設定する）。</summary>
        Public Sub Add(ByVal name As String)
            ' The parameter has no type or value yet. The caller must set Value through Item
            ' before the command runs, because SqlClient rejects a parameter whose Value is
            ' Nothing.
            Dim prm As New SqlParameter()
            prm.ParameterName = name
            m_List.Add(prm)
        End Sub

        ''' <summary>値付きでパラメータを追加する。型は値から決まる。</summary>
        Public Sub Add(ByVal name As String, ByVal value As Object)
            ' SqlDbType is inferred from the .NET type of value. Pass DBNull.Value rather than
            ' Nothing to send SQL NULL.
            Dim prm As New SqlParameter()
            prm.ParameterName = name
            prm.Value = value
            m_List.Add(prm)
        End Sub

        ''' <summary>型を指定してパラメータを追加する。</summary>
        Public Sub Add(ByVal name As String, ByVal value As Object, ByVal dbType As SqlDbType)
            ' Use this overload when the type inferred from the value would not fit the column.
            Dim prm As New SqlParameter(name, dbType)
            prm.Value = value
            m_List.Add(prm)
        End Sub

        ''' <summary>名前でパラメータを取り出す。</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As SqlParameter
            Get
                ' Linear, case-insensitive search, so "@Name" and "@NAME" find the same parameter.
                ' If a name was added twice, the first one wins.
                For Each prm As SqlParameter In m_List
                    If String.Compare(prm.ParameterName, name, StringComparison.OrdinalIgnoreCase) = 0 Then
                        Return prm
                    End If
                Next
                ' Returns Nothing when the name is absent instead of throwing.
                Return Nothing
            End Get
        End Property

        ''' <summary>名前でパラメータを取り出す（Item と同じ）。</summary>
        Public ReadOnly Property Items(ByVal name As String) As SqlParameter
            Get
                Return Item(name)
            End Get
        End Property

        ''' <summary>パラメータ名の一覧（追加順）</summary>
        Friend ReadOnly Property Names() As List(Of String)
            Get
                ' Builds a new list on each call, so changing the result does not affect the
                ' collection.
                Dim result As New List(Of String)
                For Each prm As SqlParameter In m_List
                    result.Add(prm.ParameterName)
                Next
                Return result
            End Get
        End Property

        ''' <summary>コマンドへ現在の値でパラメータを写す。</summary>
        Friend Sub CopyTo(ByVal cmd As SqlCommand)
            ' Each parameter is cloned because a SqlParameter can belong to only one command's
            ' collection. This lets one ParameterCollection be copied to several commands. Values
            ' are taken at copy time, so later changes to Value do not reach a command that is
            ' already built.
            For Each prm As SqlParameter In m_List
                Dim copy As SqlParameter = DirectCast(CType(prm, ICloneable).Clone(), SqlParameter)
                cmd.Parameters.Add(copy)
            Next
        End Sub

    End Class

#End Region

    ''' <summary>
    ''' Protected so that only derived classes can construct it; the working members are all Shared.
    ''' </summary>
    Protected Sub New()
    End Sub

#Region " 検索 "

    ''' <summary>
    ''' 検索し、factory が作った DataSet の先頭テーブルに結果を入れて返す（自前の接続）。
    ''' </summary>
    Protected Shared Function ExecSelect(ByVal sql As String, ByVal pc As ParameterCollection, _
                                  ByVal factory As GetDataSet, ByVal dataVersion As Integer) As DataSet
        ' Opens its own connection and disposes it on return. Nothing is passed as the
        ' transaction, so the query runs outside any transaction.
        Using con As SqlConnection = Connection.Create(DatabaseName)
            con.Open()
            Return ExecSelect(con, Nothing, sql, pc, factory, dataVersion)
        End Using
    End Function

    ''' <summary>
    ''' 検索し、factory が作った DataSet の先頭テーブルに結果を入れて返す（呼出し元の接続・トランザクション）。
    ''' </summary>
    Protected Shared Function ExecSelect(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, _
                                  ByVal pc As ParameterCollection, ByVal factory As GetDataSet, _
                                  ByVal dataVersion As Integer) As DataSet
        ' factory is called on every search, so each call returns a fresh DataSet.
        Dim ds As DataSet = factory()
        Using cmd As SqlCommand = CreateCommand(con, trans, sql, pc, dataVersion)
            Using da As New SqlDataAdapter(cmd)
                ' With no tables, Fill creates a table of its own. Otherwise rows go into the
                ' factory's first table, and any other tables in it stay empty.
                If ds.Tables.Count = 0 Then
                    da.Fill(ds)
                Else
                    da.Fill(ds.Tables(0))
                End If
            End Using
        End Using
        Return ds
    End Function

    ''' <summary>
    ''' 検索し、1 行ごとに converter で変換した結果を並べて返す（自前の接続）。
    ''' </summary>
    Protected Shared Function ExecSelect(ByVal sql As String, ByVal pc As ParameterCollection, _
                                  ByVal converter As RowConverter, ByVal dataVersion As Integer) As ArrayList
        Using con As SqlConnection = Connection.Create(DatabaseName)
            con.Open()
            Return ExecSelect(con, Nothing, sql, pc, converter, dataVersion)
        End Using
    End Function

    ''' <summary>
    ''' 検索し、1 行ごとに converter で変換した結果を並べて返す（呼出し元の接続・トランザクション）。
    ''' </summary>
    Protected Shared Function ExecSelect(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, _
                                  ByVal pc As ParameterCollection, ByVal converter As RowConverter, _
                                  ByVal dataVersion As Integer) As ArrayList
        ' Returns an empty list, not Nothing, when no rows match.
        Dim result As New ArrayList
        Using cmd As SqlCommand = CreateCommand(con, trans, sql, pc, dataVersion)
            ' converter receives the live reader positioned on the current row. It must read that
            ' row's values during its call and must not call Read itself, because the loop
            ' advances the reader.
            Using reader As SqlDataReader = cmd.ExecuteReader()
                While reader.Read()
                    result.Add(converter(reader))
                End While
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' 先頭行の先頭列の値を返す（自前の接続）。
    ''' </summary>
    Protected Shared Function ExecScalar(ByVal sql As String, ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Object
        Using con As SqlConnection = Connection.Create(DatabaseName)
            con.Open()
            Return ExecScalar(con, Nothing, sql, pc, dataVersion)
        End Using
    End Function

    ''' <summary>
    ''' 先頭行の先頭列の値を返す（呼出し元の接続・トランザクション）。
    ''' </summary>
    Protected Shared Function ExecScalar(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, _
                                  ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Object
        Using cmd As SqlCommand = CreateCommand(con, trans, sql, pc, dataVersion)
            ' ExecuteScalar returns Nothing when there are no rows and DBNull.Value when the first
            ' column is NULL, so callers must handle both.
            Return cmd.ExecuteScalar()
        End Using
    End Function

#End Region

#Region " 更新 "

    ''' <summary>INSERT を実行し、件数を返す（自前の接続）。</summary>
    Protected Shared Function ExecInsert(ByVal sql As String, ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Integer
        ' Takes the same path as ExecDelete and ExecUpdate; the method name only documents the
        ' intent.
        Return ExecNonQuery(sql, pc, dataVersion)
    End Function

    ''' <summary>INSERT を実行し、件数を返す（呼出し元の接続・トランザクション）。</summary>
    Protected Shared Function ExecInsert(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, _
                                  ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Integer
        Return ExecNonQuery(con, trans, sql, pc, dataVersion)
    End Function

    ''' <summary>
    ''' ds の srcTableName のテーブルの全行を dstTableName へ INSERT し、件数の合計を返す（自前の接続）。
    ''' </summary>
    Protected Shared Function ExecInsert(ByVal ds As DataSet, ByVal srcTableName As String, ByVal dstTableName As String, _
                                  ByVal dataVersion As Integer) As Integer
        Using con As SqlConnection = Connection.Create(DatabaseName)
            con.Open()
            Return ExecInsert(ds, srcTableName, dstTableName, con, Nothing, dataVersion)
        End Using
    End Function

    ''' <summary>
    ''' ds の srcTableName のテーブルの全行を dstTableName へ INSERT し、件数の合計を返す（呼出し元の接続・トランザクション）。
    ''' 列は srcTableName のテーブルの列（RowVersion を除く）。
    ''' </summary>
    Protected Shared Function ExecInsert(ByVal ds As DataSet, ByVal srcTableName As String, ByVal dstTableName As String, _
                                  ByVal con As SqlConnection, ByVal trans As SqlTransaction, _
                                  ByVal dataVersion As Integer) As Integer
        ' srcTableName must name a table in ds; otherwise table is Nothing and the next line
        ' fails.
        Dim table As DataTable = ds.Tables(srcTableName)
        ' RowVersion is left out because the database fills it, which keeps the INSERT consistent
        ' with GetInsertSQL.
        Dim columns As List(Of DataColumn) = GetInsertColumns(table, False)
        ' The SQL is built once and reused for every row; only the parameter values change from
        ' row to row.
        Dim sql As String = BuildInsertSQL(dstTableName, columns)

        Dim count As Integer = 0
        For Each row As DataRow In table.Rows
            ' A new collection for each row, so the values of one row never carry over to the
            ' next.
            Dim pc As New ParameterCollection
            For Each col As DataColumn In columns
                ' row(col) may be DBNull.Value, which is sent as SQL NULL.
                pc.Add("@" & col.ColumnName, row(col))
            Next
            ' One round trip per row, so three rows inserting one each return 3. When trans is
            ' Nothing, rows already inserted stay if a later row fails.
            count += ExecNonQuery(con, trans, sql, pc, dataVersion)
        Next
        Return count
    End Function

    ''' <summary>DELETE を実行し、件数を返す（自前の接続）。</summary>
    Protected Shared Function ExecDelete(ByVal sql As String, ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Integer
        Return ExecNonQuery(sql, pc, dataVersion)
    End Function

    ''' <summary>DELETE を実行し、件数を返す（呼出し元の接続・トランザクション）。</summary>
    Protected Shared Function ExecDelete(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, _
                                  ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Integer
        Return ExecNonQuery(con, trans, sql, pc, dataVersion)
    End Function

    ''' <summary>UPDATE を実行し、件数を返す（自前の接続）。</summary>
    Protected Shared Function ExecUpdate(ByVal sql As String, ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Integer
        Return ExecNonQuery(sql, pc, dataVersion)
    End Function

    ''' <summary>UPDATE を実行し、件数を返す（呼出し元の接続・トランザクション）。</summary>
    Protected Shared Function ExecUpdate(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, _
                                  ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Integer
        Return ExecNonQuery(con, trans, sql, pc, dataVersion)
    End Function

#End Region

#Region " SQL 生成 "

    ''' <summary>
    ''' ds の tableName のテーブルの全列を、pc の各パラメータ（列名 = @列名、AND でつなぐ）で絞り込む SELECT 文。
    ''' 文は WHERE 条件で終わる（呼出し元が ORDER BY などを続けられる）。
    ''' </summary>
    Protected Shared Function GetSelectSQL(ByVal ds As DataSet, ByVal pc As ParameterCollection, ByVal tableName As String) As String
        ' The column list comes from the DataSet table, so the SELECT returns exactly the columns
        ' that table defines.
        Dim sql As New StringBuilder
        sql.Append("SELECT ")
        Dim first As Boolean = True
        For Each col As DataColumn In ds.Tables(tableName).Columns
            If Not first Then sql.Append(", ")
            sql.Append(col.ColumnName)
            first = False
        Next
        ' tableName is used both to find the DataSet table and as the database table in FROM, so
        ' the two names must match.
        sql.Append(" FROM ").Append(tableName)
        ' A pc that is Nothing or empty adds no WHERE, so every row is selected.
        sql.Append(BuildWhere(pc))
        Return sql.ToString()
    End Function

    ''' <summary>
    ''' ds の tableName のテーブルの列（RowVersion を除く）で値を @列名 とする INSERT 文。
    ''' </summary>
    Protected Shared Function GetInsertSQL(ByVal ds As DataSet, ByVal tableName As String) As String
        ' Uses the same column rule as the DataSet overload of ExecInsert, so the names from
        ' GetColumnInfos with False match the VALUES list in the same order.
        Return BuildInsertSQL(tableName, GetInsertColumns(ds.Tables(tableName), False))
    End Function

    ''' <summary>
    ''' GetInsertSQL の列に対応するパラメータ名（"@列名"）の一覧。
    ''' </summary>
    ''' <param name="includeRowVersion">True なら RowVersion 列も含める</param>
    Protected Shared Function GetColumnInfos(ByVal ds As DataSet, ByVal includeRowVersion As Boolean, ByVal tableName As String) As ArrayList
        ' When includeRowVersion is True and the table has a RowVersion column, the list has one
        ' more name than GetInsertSQL has placeholders.
        Dim result As New ArrayList
        For Each col As DataColumn In GetInsertColumns(ds.Tables(tableName), includeRowVersion)
            result.Add("@" & col.ColumnName)
        Next
        Return result
    End Function

    ''' <summary>
    ''' pc の各パラメータ（列名 = @列名、AND でつなぐ）で絞り込む DELETE 文。
    ''' </summary>
    Protected Shared Function GetDeleteSQL(ByVal tableName As String, ByVal pc As ParameterCollection) As String
        ' With no parameters the statement has no WHERE, so it deletes every row in the table.
        Return "DELETE FROM " & tableName & BuildWhere(pc)
    End Function

#End Region

#Region " 内部処理 "

    ''' <summary>%NENDO% をデータバージョンのテーブル名接尾辞に置き換える。</summary>
    Protected Shared Function ResolveNendo(ByVal sql As String, ByVal dataVersion As Integer) As String
        ' For example, with "T_A%NENDO%", dataVersion 0 or 2005 gives "T_A", while 2004 gives
        ' "T_A2004". Every occurrence of the token in the SQL is replaced.
        Dim suffix As String = ""
        If dataVersion <> 0 AndAlso dataVersion <> CurrentDataVersion Then
            suffix = dataVersion.ToString()
        End If
        Return sql.Replace(NendoToken, suffix)
    End Function

    Private Shared Function CreateCommand(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, _
                                   ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As SqlCommand
        ' The command uses con as it is. Only the own-connection overloads open it, so a
        ' connection passed in by the caller must already be open.
        Dim cmd As SqlCommand = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = ResolveNendo(sql, dataVersion)
        ' The timeout is looked up for the fixed database name on every command.
        cmd.CommandTimeout = ServerConfiguration.Instance.CommandTimeout(DatabaseName)
        ' Nothing when the caller has no transaction. If con has an active transaction, trans must
        ' be that transaction, or SqlClient throws when the command runs.
        cmd.Transaction = trans
        ' pc may be Nothing for SQL that has no parameters.
        If pc IsNot Nothing Then pc.CopyTo(cmd)
        Return cmd
    End Function

    Private Shared Function ExecNonQuery(ByVal sql As String, ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Integer
        ' Each call opens its own connection, so separate own-connection ExecInsert, ExecUpdate or
        ' ExecDelete calls never share a transaction.
        Using con As SqlConnection = Connection.Create(DatabaseName)
            con.Open()
            Return ExecNonQuery(con, Nothing, sql, pc, dataVersion)
        End Using
    End Function

    Private Shared Function ExecNonQuery(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, _
                                  ByVal pc As ParameterCollection, ByVal dataVersion As Integer) As Integer
        Using cmd As SqlCommand = CreateCommand(con, trans, sql, pc, dataVersion)
            ' Returns the number of rows affected by the statement.
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Shared Function GetInsertColumns(ByVal table As DataTable, ByVal includeRowVersion As Boolean) As List(Of DataColumn)
        Dim result As New List(Of DataColumn)
        For Each col As DataColumn In table.Columns
            ' Every column except RowVersion is kept, in the table's column order, unless
            ' includeRowVersion asks for all of them.
            If includeRowVersion OrElse col.ColumnName <> RowVersionColumnName Then
                result.Add(col)
            End If
        Next
        Return result
    End Function

    Private Shared Function BuildInsertSQL(ByVal tableName As String, ByVal columns As List(Of DataColumn)) As String
        Dim names As New List(Of String)
        Dim values As New List(Of String)
        For Each col As DataColumn In columns
            names.Add(col.ColumnName)
            values.Add("@" & col.ColumnName)
        Next
        Return "INSERT INTO " & tableName & " (" & String.Join(", ", names.ToArray()) & _
               ") VALUES (" & String.Join(", ", values.ToArray()) & ")"
    End Function

    Private Shared Function BuildWhere(ByVal pc As ParameterCollection) As String
        If pc Is Nothing Then Return ""
        Dim conditions As New List(Of String)
        For Each name As String In pc.Names
            ' Strips the leading "@", so "@JimushoID" becomes "JimushoID = @JimushoID". This
            ' requires every parameter name to equal "@" plus a column name.
            Dim column As String = name.TrimStart("@"c)
            conditions.Add(column & " = @" & column)
        Next
        ' A collection with no parameters also returns "", so no WHERE is added.
        If conditions.Count = 0 Then Return ""
        ' Only equality conditions joined by AND are built. For example, two parameters give "
        ' WHERE A = @A AND B = @B", with a leading space so the result can follow a table name
        ' directly.
        Return " WHERE " & String.Join(" AND ", conditions.ToArray())
    End Function

#End Region

End Class
