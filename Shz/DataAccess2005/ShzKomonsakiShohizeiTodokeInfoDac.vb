' Reads, deletes and inserts rows of M_CmmKomonsakiShohizeiTodokeInfo, keyed by JimushoID and
' NaibuID, using parameterized SQL that the DacBase helpers ExecSelect, ExecDelete and ExecInsert
' run. Every SelectInfo overload passes the private schema factory as a GetDataSet delegate. That
' factory builds a DataSet with one empty table named after TableName, and the DataSet-based
' delete and insert methods read their input rows from a table of that same name. Every public
' method takes an optional connection and transaction: given a connection, it calls the helper
' overload that takes both; otherwise it calls the overload that takes neither. The batch methods
' build their SQL and parameter collection once, overwrite the parameter values for each row and
' add up the helper results.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Data access class for the table named by TableName. It implements the ShzDacInterface members
''' and adds extra SelectInfo and InsertInfo overloads outside the interface.
''' </summary>
<ClassVersionAttribute("1.1.0")>
Public Class ShzKomonsakiShohizeiTodokeInfoDac
    Inherits DacBase
    Implements ShzDacInterface

#Region "定数定義"
    '----------------------------
    'テーブル定義
    '----------------------------
    Private Const TableName As String = "M_CmmKomonsakiShohizeiTodokeInfo" 'テーブル名
#End Region

#Region "プロパティー"
    '----------------------------------------
    'ProperdtyName:TypeDataSetId
    'Summary:各データクラスに与えられたデータセット群のTYPEＩＤを返す。
    '----------------------------------------
    Public ReadOnly Property TypeDataSetId() As String Implements Jalnorex.Ixvorio.Shz.DataAccess2005.ShzDacInterface.TypeDataSetId
        Get
            ' The identifier returned through ShzDacInterface for this class's data set group. It
            ' is a fixed literal, so it must stay in step with whatever the rest of the system
            ' registers under this name.
            Return "ShzKomonsakiShohizeiTodokeInfoData"
        End Get
    End Property
#End Region

#Region "メソッド"
    '****************************************
    '* 機能：スキーマ取得処理
    '* 引数：なし
    '* 戻値：スキーマを格納したデータセット
    '****************************************
    Private Function GetShzKomonsakiShohizeiTodokeInfo() As DataSet


        ' Schema factory handed to ExecSelect as a GetDataSet delegate. The table it adds has the
        ' name but no columns, and callers later find rows through ds.Tables(TableName).
        Try
            ' 消費税申告書情報テーブルのスキーマを生成
            Dim ds As New DataSet
            ' The table name must match TableName exactly, because DeleteInfo(ds) and InsertInfo
            ' look up ds.Tables(TableName), and a name lookup that finds no table returns Nothing.
            ds.Tables.Add(TableName)

            Return ds

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '****************************************
    '* 機能：消費税申告書取得処理
    '* 引数: jimushoID 事務所ID, 
    '        NaibuID 内部ID
    '* 戻値：スキーマまたはデータを格納したデータセット
    '****************************************
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As DataSet Implements Jalnorex.Ixvorio.Shz.DataAccess2005.ShzDacInterface.SelectInfo
        ' Selects every stored row for one JimushoID and NaibuID pair, with no ordering, which is
        ' all Renban values for that pair.
        Dim sql As New StringBuilder
        Dim paramCollection As New ParameterCollection
        Try
            With sql
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    TodokedeName, ")
                .Append("    TeishutsuDate, ")
                .Append("    TekiyoDate, ")
                .Append("    TantoshaName, ")
                .Append("    KakuninshaName, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                ' The table name comes from the constant and is not user input, so formatting it
                ' into the text is the only place the SQL is not parameterized.
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With
            ' Both values are bound as parameters rather than concatenated, so quotes in jimushoID
            ' cannot change the statement.
            With paramCollection
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", NaibuID)
            End With
            ' Without a connection, the helper overload without connection arguments is used, and
            ' any trans passed in is ignored.
            If con Is Nothing Then
                Return ExecSelect(sql.ToString, paramCollection, New GetDataSet(AddressOf Me.GetShzKomonsakiShohizeiTodokeInfo), dataVersion)
            Else
                ' With a connection, the statement runs on the caller's connection and
                ' transaction, so it can take part in the caller's wider unit of work.
                Return ExecSelect(con, trans, sql.ToString, paramCollection, New GetDataSet(AddressOf Me.GetShzKomonsakiShohizeiTodokeInfo), dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '****************************************
    '* 機能：消費税申告書取得処理
    '* 引数: jimushoID 事務所ID, 
    '* 戻値：スキーマまたはデータを格納したデータセット
    '****************************************
    Public Function SelectInfo(ByVal jimushoID As String, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Same column list as the pair overload, but it filters on JimushoID only, so rows for
        ' every NaibuID under that JimushoID come back together.
        Dim sql As New StringBuilder
        Dim paramCollection As New ParameterCollection
        Try
            With sql
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    TodokedeName, ")
                .Append("    TeishutsuDate, ")
                .Append("    TekiyoDate, ")
                .Append("    TantoshaName, ")
                .Append("    KakuninshaName, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID ")
            End With
            With paramCollection
                .Add("@JimushoID", jimushoID)
            End With
            ' Same connection choice as the pair overload: trans is used only when con is
            ' supplied.
            If con Is Nothing Then
                Return ExecSelect(sql.ToString, paramCollection, New GetDataSet(AddressOf Me.GetShzKomonsakiShohizeiTodokeInfo), dataVersion)
            Else
                Return ExecSelect(con, trans, sql.ToString, paramCollection, New GetDataSet(AddressOf Me.GetShzKomonsakiShohizeiTodokeInfo), dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '****************************************
    '* 機能：消費税申告書取得処理
    '* 引数: jimushoID 事務所ID, 
    '        ＮaibuID 内部ID, 
    '　　　　TodokedeName1  名称１
    '　　　　TodokedeName2　名称２
    '　　　　事業年度（from)
    '　　　　事業年度（to)
    '        
    '* 戻値：スキーマまたはデータを格納したデータセット
    '****************************************
    Public Function SelectInfo(ByVal jimushoID As String, _
                                           ByVal NaibuID As Integer, _
                                            ByVal TodokedeName1 As String, _
                                            ByVal TodokedeName2 As String, _
                                            ByVal FromJigyoNendo As Date, _
                                            ByVal ToJigyoNendo As Date, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Returns the newest submitted notification of either given name whose TekiyoDate falls on
        ' or before ToJigyoNendo. For example, with submitted rows at D1 < D2 <= ToJigyoNendo <
        ' D3, only the rows dated D2 are returned.
        Dim sql As New StringBuilder
        Dim paramCollection As New ParameterCollection
        Try
            With sql
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    TodokedeName, ")
                .Append("    TeishutsuDate, ")
                .Append("    TekiyoDate, ")
                .Append("    TantoshaName, ")
                .Append("    KakuninshaName, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                ' The outer filters repeat the subquery's filters, so the outer query matches only
                ' rows from the same candidate set the maximum was taken over.
                .Append("    JimushoID = @JimushoID AND ")
                .Append("    NaibuID = @NaibuID AND ")
                ' Rows with no TeishutsuDate are excluded in both the outer query and the
                ' subquery, so an unsubmitted row is never chosen, even if its TekiyoDate is
                ' later.
                .Append("    TeishutsuDate IS NOT NULL AND ")
                .Append("    TekiyoDate <= @ToJigyoNendo AND ")
                ' Either name matches. Passing the same value for both names narrows the search to
                ' a single notification name.
                .Append("    ( TodokedeName = @TodokedeName1 OR TodokedeName = @TodokedeName2 ) AND ")
                ' If no row qualifies, MAX returns NULL, the equality is never true, and the
                ' result table is empty. If several rows share the maximum TekiyoDate, all of them
                ' are returned.
                .Append("    TekiyoDate = ( ")
                .Append("        SELECT ")
                .Append("            MAX( TekiyoDate ) ")
                .Append("        FROM ")
                .AppendFormat("   {0} ", TableName)
                .Append("        WHERE ")
                .Append("            JimushoID = @JimushoID AND ")
                .Append("            NaibuID = @NaibuID AND ")
                .Append("            TeishutsuDate IS NOT NULL AND ")
                .Append("            TekiyoDate <= @ToJigyoNendo AND ")
                .Append("            ( TodokedeName = @TodokedeName1 OR TodokedeName = @TodokedeName2 ) ")
                .Append("    ) ")


            End With
            ' The parameters are bound by name, so the order in which they are added does not
            ' affect the SQL.
            With paramCollection
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", NaibuID)
                .Add("@FromJigyoNendo", FromJigyoNendo)
                .Add("@ToJigyoNendo", ToJigyoNendo)
                .Add("@TodokedeName1", TodokedeName1)
                .Add("@TodokedeName2", TodokedeName2)
            End With
            ' Same connection choice as the other overloads.
            If con Is Nothing Then
                Return ExecSelect(sql.ToString, paramCollection, New GetDataSet(AddressOf Me.GetShzKomonsakiShohizeiTodokeInfo), dataVersion)
            Else
                Return ExecSelect(con, trans, sql.ToString, paramCollection, New GetDataSet(AddressOf Me.GetShzKomonsakiShohizeiTodokeInfo), dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '****************************************
    '* 機能：消費税申告書取得処理
    '* 引数: jimushoID 事務所ID, 
    '        ＮaibuID 内部ID, 
    '　　　　JigyoDate  事業期間
    '　　　　TodokedeMeisho1  名称１
    '　　　　TodokedeMeisho2 名称２
    '        
    '* 戻値：スキーマまたはデータを格納したデータセット
    '****************************************
    Public Function SelectInfo(ByVal jimushoID As String, _
                                       ByVal NaibuID As Integer, _
                                        ByVal JigyoDate As Date, _
                                        ByVal TodokedeMeisho1 As String, _
                                        ByVal TodokedeMeisho2 As String, _
                                        Optional ByVal con As SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlTransaction = Nothing, _
                                        Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim sql As New StringBuilder
        Dim paramCollection As New ParameterCollection
        Try
            With sql
                ' Returns the row or rows submitted most recently before JigyoDate, among the two
                ' given notification names, for one JimushoID and NaibuID pair.
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    TodokedeName, ")
                .Append("    TeishutsuDate, ")
                .Append("    TekiyoDate, ")
                .Append("    TantoshaName, ")
                .Append("    KakuninshaName, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                ' IN against a single MAX value acts as an equality test. When no row qualifies,
                ' the subquery yields NULL and nothing is returned.
                .Append("    TeishutsuDate ")
                .Append("IN ")
                .Append("( ")
                .Append("SELECT ")
                .Append("    MAX(TeishutsuDate)  ")
                .Append("FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("	jimushoID=@jimushoID ")
                .Append("AND ")
                .Append("	naibuID=@NaibuID ")
                .Append("AND ")
                ' The comparison is strict, so a row whose TeishutsuDate equals JigyoDate is not
                ' treated as earlier.
                .Append("	TeishutsuDate < @JigyoDate ")
                .Append("AND ")
                .Append(" ( ")
                .Append("	TodokedeName = @TodokedeMeisho1 ")
                .Append("OR ")
                .Append("	TodokedeName = @TodokedeMeisho2 ")
                .Append(" ) ")
                .Append(") ")
                .Append("AND ")
                .Append("    jimushoID=@jimushoID ")
                .Append("AND ")
                .Append("    naibuID=@NaibuID ")
                .Append("ORDER BY NaibuID DESC  ")

            End With
            ' These are the values bound for the parameter names used in the text above.
            With paramCollection
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", NaibuID)
                .Add("@JigyoDate", JigyoDate)
                .Add("@TodokedeMeisho1 ", TodokedeMeisho1)
                .Add("@TodokedeMeisho2", TodokedeMeisho2)
            End With
            ' Same connection choice as the other overloads.
            If con Is Nothing Then
                Return ExecSelect(sql.ToString, paramCollection, New GetDataSet(AddressOf Me.GetShzKomonsakiShohizeiTodokeInfo), dataVersion)
            Else
                Return ExecSelect(con, trans, sql.ToString, paramCollection, New GetDataSet(AddressOf Me.GetShzKomonsakiShohizeiTodokeInfo), dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '****************************************
    '* 機能：消費税申告書削除処理
    '* 引数: jimushoID 事務所ID, 
    '        ＮaibuID 内部ID, 
    '        con: SQLコネクション
    '        trans: トランザクション
    '　　　　dataVersion データバージョン
    '        
    '* 戻値：更新数
    '****************************************
    Public Function DeleteInfo(ByVal jimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements Jalnorex.Ixvorio.Shz.DataAccess2005.ShzDacInterface.DeleteInfo
        Dim sql As New StringBuilder
        Dim paramCollection As New ParameterCollection
        Try
            With sql
                ' Removes every row for the JimushoID and NaibuID pair, whatever its Renban, in
                ' one statement.
                .Append("DELETE FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")
            End With
            With paramCollection
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", NaibuID)
            End With
            ' Returns the ExecDelete result directly. With a connection supplied, the delete runs
            ' inside the caller's transaction.
            If con Is Nothing Then
                Return ExecDelete(sql.ToString, paramCollection, dataVersion)
            Else
                Return ExecDelete(con, trans, sql.ToString, paramCollection, dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '****************************************
    '* 機能：消費税申告書削除処理
    '* 引数: ds:消費税申告書情報データを設定したデータセット()
    '        con: SQLコネクション
    '        trans: トランザクション
    '　　　　dataVersion データバージョン
    '        
    '* 戻値：更新数
    '****************************************
    Public Function DeleteInfo(ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements Jalnorex.Ixvorio.Shz.DataAccess2005.ShzDacInterface.DeleteInfo
        Dim sql As New StringBuilder
        Dim paramCollection As New ParameterCollection
        Dim cnt As Integer
        Try
            ' Deletes one stored row per DataSet row, matching on the full key of JimushoID,
            ' NaibuID and Renban.
            With sql
                .Append("DELETE FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID AND ")
                .Append("    Renban=@Renban ")
            End With
            ' The parameters are declared once without values and filled in for each row inside
            ' the loop.
            With paramCollection
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@Renban")
            End With
            ' Running total of ExecDelete results across all rows.
            cnt = 0
            ' A DataSet with no table named TableName fails here. An empty table issues no
            ' statement and returns 0.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                With paramCollection
                    ' Key values come from the row as it is, so the DataSet must carry the stored
                    ' Renban values for the deletes to match anything.
                    .Items("@JimushoID").Value = dr("JimushoID")
                    .Items("@NaibuID").Value = dr("NaibuID")
                    .Items("@Renban").Value = dr("Renban")
                End With
                ' Each row's delete is a separate call. With a connection and transaction
                ' supplied, all the deletes share that transaction.
                If con Is Nothing Then
                    cnt += ExecDelete(sql.ToString, paramCollection, dataVersion)
                Else
                    cnt += ExecDelete(con, trans, sql.ToString, paramCollection, dataVersion)

                End If
            Next
            ' The sum of the per-row helper results, returned to the caller.
            Return cnt
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '****************************************
    '* 機能：消費税申告書追加処理
    '* 引数: jimushoID 事務所ID, 
    '        NaibuID 内部ID, 
    '        ds: 消費税申告書情報データを設定したデータセット
    '        con: SQLコネクション
    '        trans: トランザクション
    '* 戻値：追加数
    '****************************************
    Public Function InsertInfo(ByVal jimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements Jalnorex.Ixvorio.Shz.DataAccess2005.ShzDacInterface.InsertInfo
        ' Inserts every row of the DataSet under the JimushoID and NaibuID given as arguments. Key
        ' values held in the rows themselves are not used.
        Dim sql As New StringBuilder
        Dim paramCollection As New ParameterCollection
        Dim cnt As Integer
        Try
            With sql
                ' RowVersion is not in the column list, so its value is left to the table.
                .AppendFormat("INSERT INTO {0} ( ", TableName)
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    TodokedeName, ")
                .Append("    TeishutsuDate, ")
                .Append("    TekiyoDate, ")
                .Append("    TantoshaName, ")
                .Append("    KakuninshaName, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append(")VALUES( ")
                .Append("    @JimushoID, ")
                .Append("    @NaibuID, ")
                .Append("    @Renban, ")
                .Append("    @TodokedeName, ")
                .Append("    @TeishutsuDate, ")
                .Append("    @TekiyoDate, ")
                .Append("    @TantoshaName, ")
                .Append("    @KakuninshaName, ")
                .Append("    @LastUpdateUserID, ")
                ' LastUpdateTime is stamped by the database server clock, not taken from the
                ' DataSet.
                .Append("    getdate() ")
                .Append(") ")
            End With
            ' The parameters are declared once and overwritten on each pass through the loop.
            With paramCollection
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@Renban")
                .Add("@TodokedeName")
                .Add("@TeishutsuDate")
                .Add("@TekiyoDate")
                .Add("@TantoshaName")
                .Add("@KakuninshaName")
                .Add("@LastUpdateUserID")
            End With
            ' The counter serves both as the returned total and as the source of the next Renban.
            cnt = 0
            ' An empty table inserts nothing and returns 0. A DataSet without a table named
            ' TableName fails at this line.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                With paramCollection
                    ' The arguments override any JimushoID or NaibuID in the rows, so one call
                    ' writes to exactly one pair.
                    .Items("@JimushoID").Value = jimushoID
                    .Items("@NaibuID").Value = NaibuID
                    ' Renban is renumbered from the running total of ExecInsert results rather
                    ' than read from the row. If each insert returns 1, three rows get Renban 0, 1
                    ' and 2. The numbering restarts at 0 on every call, whatever rows are already
                    ' stored.
                    .Items("@Renban").Value = cnt
                    .Items("@TodokedeName").Value = dr("TodokedeName")
                    .Items("@TeishutsuDate").Value = dr("TeishutsuDate")
                    .Items("@TekiyoDate").Value = dr("TekiyoDate")
                    .Items("@TantoshaName").Value = dr("TantoshaName")
                    .Items("@KakuninshaName").Value = dr("KakuninshaName")
                    .Items("@LastUpdateUserID").Value = dr("LastUpdateUserID")
                End With
                If con Is Nothing Then
                    ' Each row is a separate insert. With a connection and transaction supplied,
                    ' they all run under the caller's transaction.
                    cnt += ExecInsert(sql.ToString, paramCollection, dataVersion)
                Else
                    cnt += ExecInsert(con, trans, sql.ToString, paramCollection, dataVersion)
                End If
            Next
            ' The sum of the per-row helper results.
            Return cnt
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '****************************************
    '* 機能：消費税申告書追加処理
    '* 引数: 
    '        ds: 消費税申告書情報データを設定したデータセット
    '        con: SQLコネクション
    '        trans: トランザクション
    '* 戻値：追加数
    '****************************************
    Public Function InsertInfo(ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer
        ' Like the keyed InsertInfo, but JimushoID and NaibuID are read from each row. One call
        ' can therefore insert rows for several pairs.
        Dim sql As New StringBuilder
        Dim paramCollection As New ParameterCollection
        Dim cnt As Integer
        Try
            With sql
                .AppendFormat("INSERT INTO {0} ( ", TableName)
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    TodokedeName, ")
                .Append("    TeishutsuDate, ")
                .Append("    TekiyoDate, ")
                .Append("    TantoshaName, ")
                .Append("    KakuninshaName, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append(")VALUES( ")
                .Append("    @JimushoID, ")
                .Append("    @NaibuID, ")
                .Append("    @Renban, ")
                .Append("    @TodokedeName, ")
                .Append("    @TeishutsuDate, ")
                .Append("    @TekiyoDate, ")
                .Append("    @TantoshaName, ")
                .Append("    @KakuninshaName, ")
                .Append("    @LastUpdateUserID, ")
                .Append("    getdate() ")
                .Append(") ")
            End With
            ' The same parameter set as the keyed overload, declared once and filled in for each
            ' row.
            With paramCollection
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@Renban")
                .Add("@TodokedeName")
                .Add("@TeishutsuDate")
                .Add("@TekiyoDate")
                .Add("@TantoshaName")
                .Add("@KakuninshaName")
                .Add("@LastUpdateUserID")
            End With
            cnt = 0
            ' An empty table inserts nothing and returns 0.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                With paramCollection
                    ' The column is looked up as "jimushoID". DataRow name lookup ignores case
                    ' when only one column matches, so it reads the JimushoID column.
                    .Items("@JimushoID").Value = dr("jimushoID")
                    .Items("@NaibuID").Value = dr("NaibuID")
                    ' Renban comes from one counter that runs across the whole DataSet, not one
                    ' per pair. Rows for two different pairs in one call get Renban 0 and 1, not 0
                    ' and 0.
                    .Items("@Renban").Value = cnt
                    .Items("@TodokedeName").Value = dr("TodokedeName")
                    .Items("@TeishutsuDate").Value = dr("TeishutsuDate")
                    .Items("@TekiyoDate").Value = dr("TekiyoDate")
                    .Items("@TantoshaName").Value = dr("TantoshaName")
                    .Items("@KakuninshaName").Value = dr("KakuninshaName")
                    .Items("@LastUpdateUserID").Value = dr("LastUpdateUserID")
                End With
                If con Is Nothing Then
                    cnt += ExecInsert(sql.ToString, paramCollection, dataVersion)
                Else
                    cnt += ExecInsert(con, trans, sql.ToString, paramCollection, dataVersion)
                End If
            Next
            ' The sum of the helper results over every row.
            Return cnt
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
End Class
