' Reads, inserts and deletes rows of T_ShzJigyoKazei%NENDO% for a JimushoID/NaibuID pair,
' implementing ShzDacInterface on top of inherited ExecSelect, ExecInsert and ExecDelete helpers.
' Each public method builds SQL text with named parameters, then calls one of two overloads. It
' uses the short overload when no connection is supplied and the overload taking con and trans
' otherwise. SelectInfo passes the private GetShzJigyoKazei to ExecSelect as a GetDataSet
' delegate. InsertInfo and the dataset-based DeleteInfo read rows from a table named
' T_ShzJigyoKazei, the name that factory creates. The column lists in the SELECT, the INSERT and
' the parameter bindings must be kept in step by hand.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text

    ''' <summary>
    ''' 事業税Dacクラス
    ''' </summary>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ShzJigyoKazeiDac
    Inherits DacBase
    Implements ShzDacInterface

#Region " ShzDacInterface実装 "
    ''' <summary>
    ''' TypeDataSetId
    ''' </summary>
    ''' <returns>String</returns>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Fixed identifier required by ShzDacInterface; it differs from the table name
            ' T_ShzJigyoKazei that GetShzJigyoKazei puts inside the dataset, so the two are not
            ' interchangeable.
            Return "ShzJigyoKazeiData"
        End Get
    End Property
    ''' <summary>
    ''' 指定事務所から事業税情報を取得し、データセットに格納します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ＩＤ</param>
    ''' <param name="con">コネクションオブジェクト</param>
    ''' <param name="trans">トランザクションオブジェクト</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>事業税データセット</returns>
    ''' <remarks>事業税データセットを返す</remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo
        ' Any exception from building the SQL or from ExecSelect is caught and thrown again to the
        ' caller; no cleanup, logging or fallback value happens in this method.
        Try
            ' The two key values travel as named parameters, so neither JimushoID nor NaibuID is
            ' spliced into the SQL text.
            Dim _pc As ParameterCollection = New ParameterCollection()

            ' SQL文の生成
            Dim _sb As StringBuilder = New StringBuilder()
            ' One column per fragment, each ending in a comma and space, so the concatenated text
            ' keeps tokens apart; this order sets the column order of the selected rows.
            _sb.Append("SELECT ")
            _sb.Append("	JimushoID, ")
            _sb.Append("	NaibuID, ")
            ' Its leading whitespace differs from the neighbouring fragments, which makes no
            ' difference to the SQL.
            _sb.Append(" JigyoKazei1A, ")
            _sb.Append("	JigyoKazei1B, ")
            _sb.Append("	JigyoKazei1C, ")
            _sb.Append("	JigyoKazei2A, ")
            _sb.Append("	JigyoKazei3A, ")
            _sb.Append("	JigyoKazei3B, ")
            _sb.Append("	JigyoKazei3C, ")
            _sb.Append("	JigyoKazei4A, ")
            _sb.Append("	JigyoKazei5A, ")
            _sb.Append("	JigyoKazei6A, ")
            _sb.Append("	JigyoKazei7A, ")
            _sb.Append("	JigyoKazei8A, ")
            _sb.Append("	JigyoKazei8B, ")
            _sb.Append("	JigyoKazei8C, ")
            _sb.Append("	JigyoKazei9A, ")
            _sb.Append("	JigyoKazei9B, ")
            _sb.Append("	JigyoKazei9C, ")
            ' The numbered columns are not a full A/B/C grid (10, 16 and 17 have A and C only; 15,
            ' 18, 22 and 24 have A and B only), so a new column must be written out by name here,
            ' in the INSERT column list, in VALUES, in the parameter declarations and in the row
            ' bindings.
            _sb.Append("	JigyoKazei10A, ")
            _sb.Append("	JigyoKazei10C, ")
            _sb.Append("	JigyoKazei11A, ")
            _sb.Append("	JigyoKazei11B, ")
            _sb.Append("	JigyoKazei11C, ")
            _sb.Append("	JigyoKazei12A, ")
            _sb.Append("	JigyoKazei12B, ")
            _sb.Append("	JigyoKazei12C, ")
            _sb.Append("	JigyoKazei13A, ")
            _sb.Append("	JigyoKazei13B, ")
            _sb.Append("	JigyoKazei13C, ")
            _sb.Append("	JigyoKazei14A, ")
            _sb.Append("	JigyoKazei14B, ")
            _sb.Append("	JigyoKazei14C, ")
            _sb.Append("	JigyoKazei15A, ")
            _sb.Append("	JigyoKazei15B, ")
            _sb.Append("	JigyoKazei16A, ")
            _sb.Append("	JigyoKazei16C, ")
            _sb.Append("	JigyoKazei17A, ")
            _sb.Append("	JigyoKazei17C, ")
            _sb.Append("	JigyoKazei18A, ")
            _sb.Append("	JigyoKazei18B, ")
            _sb.Append("	JigyoKazei19A, ")
            _sb.Append("	JigyoKazei19B, ")
            _sb.Append("	JigyoKazei19C, ")
            _sb.Append("	JigyoKazei20A, ")
            _sb.Append("	JigyoKazei20B, ")
            _sb.Append("	JigyoKazei20C, ")
            _sb.Append("	JigyoKazei21A, ")
            _sb.Append("	JigyoKazei21B, ")
            _sb.Append("	JigyoKazei21C, ")
            _sb.Append("	JigyoKazei22A, ")
            _sb.Append("	JigyoKazei22B, ")
            _sb.Append("	JigyoKazei23A, ")
            _sb.Append("	JigyoKazei23B, ")
            _sb.Append("	JigyoKazei23C, ")
            _sb.Append("	JigyoKazei24A, ")
            _sb.Append("	JigyoKazei24B, ")
            ' Groups 25 to 30 each carry a JigyoKazeiName column ahead of their A/B/C values; the
            ' INSERT column list, VALUES and bindings keep this same order.
            _sb.Append("	JigyoKazeiName25, ")
            _sb.Append("	JigyoKazei25A, ")
            _sb.Append("	JigyoKazei25B, ")
            _sb.Append("	JigyoKazei25C, ")
            _sb.Append("	JigyoKazeiName26, ")
            _sb.Append("	JigyoKazei26A, ")
            _sb.Append("	JigyoKazei26B, ")
            _sb.Append("	JigyoKazei26C, ")
            _sb.Append("	JigyoKazeiName27, ")
            _sb.Append("	JigyoKazei27A, ")
            _sb.Append("	JigyoKazei27B, ")
            _sb.Append("	JigyoKazei27C, ")
            _sb.Append("	JigyoKazeiName28, ")
            _sb.Append("	JigyoKazei28A, ")
            _sb.Append("	JigyoKazei28B, ")
            _sb.Append("	JigyoKazei28C, ")
            _sb.Append("	JigyoKazeiName29, ")
            _sb.Append("	JigyoKazei29A, ")
            _sb.Append("	JigyoKazei29B, ")
            _sb.Append("	JigyoKazei29C, ")
            _sb.Append("	JigyoKazeiName30, ")
            _sb.Append("	JigyoKazei30A, ")
            _sb.Append("	JigyoKazei30B, ")
            _sb.Append("	JigyoKazei30C, ")
            _sb.Append("	JigyoKazei31A, ")
            _sb.Append("	JigyoKazei31B, ")
            _sb.Append("	JigyoKazei31C, ")
            _sb.Append("	JigyoKazei32A, ")
            _sb.Append("	JigyoKazei32B, ")
            _sb.Append("	JigyoKazei32C, ")
            ' With JimushoID and NaibuID this makes 88 columns, the same 88 that InsertInfo writes
            ' in the same order.
            _sb.Append("	JigyoKazei33A, ")

            ' RowVersion is read here, but InsertInfo never supplies a value for it.
            _sb.Append("	RowVersion, ")
            _sb.Append("	LastUpdateUserID, ")
            ' The last column carries no trailing comma; putting another column after it means
            ' adding the comma back here.
            _sb.Append("	LastUpdateTime ")

            ' The %NENDO% token is never substituted in this class; the text reaches ExecSelect
            ' with it still in place, as in every other statement here.
            _sb.Append(" FROM T_ShzJigyoKazei%NENDO% ")

            ' Both keys are always tested, so the result holds only rows of that single
            ' JimushoID/NaibuID pair; with no match the query simply returns no rows.
            _sb.Append(" WHERE JimushoID = @JimushoID ")
            _sb.Append(" AND   NaibuID   = @NaibuID ")

            Dim Sql As String = _sb.ToString()

            ' Names must match the @ markers in the SQL text exactly; JimushoID is bound as a
            ' String and NaibuID as an Integer.
            _pc.Add("@JimushoID", JimushoID)
            _pc.Add("@NaibuID", NaibuID)

            ' Only con is checked: when con is Nothing, the overload without connection or
            ' transaction is used and any trans passed on its own is ignored. When con is set,
            ' trans is passed along as given, even if it is Nothing.
            If con Is Nothing Then
                ' GetShzJigyoKazei is passed as a delegate, so ExecSelect invokes it rather than
                ' this method. DataVersion is forwarded untouched.
                Return ExecSelect( _
                    Sql, _
                    _pc, _
                    New GetDataSet(AddressOf GetShzJigyoKazei), _
                    DataVersion _
                    )
            Else
                ' Same call run on the caller's connection and transaction, so the read can see
                ' work the caller has not yet committed on that transaction.
                Return ExecSelect( _
                    con, _
                    trans, _
                    Sql, _
                    _pc, _
                    New GetDataSet(AddressOf GetShzJigyoKazei), _
                    DataVersion _
                    )
            End If
        Catch ex As System.Exception
            ' Rethrows the caught exception object to the caller after the Try block ends.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 指定事務所から事業税情報を削除します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ＩＤ</param>
    ''' <param name="NaibuID">個人ＩＤ</param>
    ''' <param name="con">コネクションオブジェクト</param>
    ''' <param name="trans">トランザクションオブジェクト</param>
    ''' <param name="DataVersion">DataVersion</param>
    ''' <returns>削除件数</returns>
    ''' <remarks>削除件数を返す</remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        ' Deletes by exact key pair and returns the count ExecDelete reports. The WHERE always
        ' tests both JimushoID and NaibuID, so one call removes only rows of that one pair.
        Try
            Dim _pc As ParameterCollection = New ParameterCollection()

            ' Built by plain concatenation; each fragment ends in a space so the clauses do not
            ' run together.
            Dim Sql As String = ""

            ' Same table name, with the unreplaced %NENDO% token, as SelectInfo and InsertInfo
            ' use.
            Sql += "DELETE FROM T_ShzJigyoKazei%NENDO% "

            Sql += "WHERE JimushoID = @JimushoID "

            Sql += "AND   NaibuID   = @NaibuID "

            ' Values are attached at declaration because this overload runs a single statement.
            _pc.Add("@JimushoID", JimushoID)
            _pc.Add("@NaibuID", NaibuID)

            ' 事務所毎削除と個人単位削除
            If con Is Nothing Then
                ' When con is Nothing, any trans given is ignored here as well.
                Return ExecDelete(Sql, _pc, DataVersion)
            Else
                ' Runs on the caller's connection and transaction; trans is passed as given.
                Return ExecDelete(con, trans, Sql, _pc, DataVersion)
            End If
        Catch ex As System.Exception
            ' Exceptions from ExecDelete reach the caller through this rethrow.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 指定されたデータセットの情報を指定事務所から削除します。
    ''' </summary>
    ''' <param name="ds">事業税データセット</param>
    ''' <param name="con">コネクションオブジェクト</param>
    ''' <param name="trans">トランザクションオブジェクト</param>
    ''' <param name="DataVersion">Dataversion</param>
    ''' <returns>削除件数</returns>
    ''' <remarks>削除件数を返す</remarks>
    Public Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        ' Issues one DELETE per row of the T_ShzJigyoKazei table in ds and sums the counts. The
        ' SQL is identical to the key-based overload; only the source of the key values differs.
        Try
            Dim _pc As ParameterCollection = New ParameterCollection()

            Dim Sql As String = ""

            Sql += "DELETE FROM T_ShzJigyoKazei%NENDO% "

            Sql += "WHERE JimushoID = @JimushoID "

            Sql += "AND   NaibuID   = @NaibuID "

            ' Parameters are declared once without values and overwritten on each row, so the same
            ' collection and SQL text serve every iteration.
            _pc.Add("@JimushoID")
            _pc.Add("@NaibuID")

            ' Running total of ExecDelete counts. Three rows whose deletes report 1, 0 and 2 give
            ' 0+1=1, 1+0=1 and 1+2=3, so 3 is returned.
            Dim fixCnt As Integer = 0
            Dim dr As DataRow
            ' The table is found by name. If ds has no such table the indexer yields Nothing and
            ' the loop throws, reaching the caller through the Catch. An empty table issues no
            ' command and returns 0.
            For Each dr In ds.Tables("T_ShzJigyoKazei").Rows
                ' Keys come from the row itself, unlike InsertInfo, which takes them from its
                ' arguments. Reading a row already marked Deleted throws here.
                _pc("@JimushoID").Value = dr("JimushoID")
                _pc("@NaibuID").Value = dr("NaibuID")
                ' 事務所毎削除と事業所単位削除
                If con Is Nothing Then
                    ' Each row is its own ExecDelete call. Passing con and trans is the way to run
                    ' all of them on the caller's connection and transaction.
                    fixCnt += ExecDelete(Sql, _pc, DataVersion)
                Else
                    ' Every row shares the same con and trans, so the caller controls commit or
                    ' rollback for the whole loop.
                    fixCnt += ExecDelete(con, trans, Sql, _pc, DataVersion)
                End If
            Next dr
            ' The sum is returned only when every row succeeds; a failure on a later row leaves
            ' through the Catch, and no partial count is returned.
            Return fixCnt
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 指定事務所に事業税情報データセットの情報を追加します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ＩＤ</param>
    ''' <param name="ds">事業税情報データセット</param>
    ''' <param name="con">コネクションオブジェクト</param>
    ''' <param name="trans">トランザクションオブジェクト</param>
    ''' <param name="DataVersion">Dataversion</param>
    ''' <returns>追加件数</returns>
    ''' <remarks>追加件数を返す</remarks>
    Public Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        ' Inserts every row of the T_ShzJigyoKazei table in ds under the JimushoID and NaibuID
        ' given as arguments, and returns the sum of ExecInsert's counts.
        Try
            Dim _pc As ParameterCollection = New ParameterCollection()

            ' SQL文の生成
            Dim _sb As StringBuilder = New StringBuilder()
            ' The column list names 90 columns and VALUES lists 90 entries. They pair up only by
            ' position, so both lists must be edited together.
            _sb.Append("INSERT INTO T_ShzJigyoKazei%NENDO% ")
            _sb.Append("( ")
            _sb.Append("	JimushoID, ")
            _sb.Append("	NaibuID, ")
            _sb.Append("	JigyoKazei1A, ")
            _sb.Append("	JigyoKazei1B, ")
            _sb.Append("	JigyoKazei1C, ")
            _sb.Append("	JigyoKazei2A, ")
            _sb.Append("	JigyoKazei3A, ")
            _sb.Append("	JigyoKazei3B, ")
            _sb.Append("	JigyoKazei3C, ")
            _sb.Append("	JigyoKazei4A, ")
            _sb.Append("	JigyoKazei5A, ")
            _sb.Append("	JigyoKazei6A, ")
            _sb.Append("	JigyoKazei7A, ")
            _sb.Append("	JigyoKazei8A, ")
            _sb.Append("	JigyoKazei8B, ")
            _sb.Append("	JigyoKazei8C, ")
            _sb.Append("	JigyoKazei9A, ")
            _sb.Append("	JigyoKazei9B, ")
            _sb.Append("	JigyoKazei9C, ")
            _sb.Append("	JigyoKazei10A, ")
            _sb.Append("	JigyoKazei10C, ")
            _sb.Append("	JigyoKazei11A, ")
            _sb.Append("	JigyoKazei11B, ")
            _sb.Append("	JigyoKazei11C, ")
            _sb.Append("	JigyoKazei12A, ")
            _sb.Append("	JigyoKazei12B, ")
            _sb.Append("	JigyoKazei12C, ")
            _sb.Append("	JigyoKazei13A, ")
            _sb.Append("	JigyoKazei13B, ")
            _sb.Append("	JigyoKazei13C, ")
            _sb.Append("	JigyoKazei14A, ")
            _sb.Append("	JigyoKazei14B, ")
            _sb.Append("	JigyoKazei14C, ")
            _sb.Append("	JigyoKazei15A, ")
            _sb.Append("	JigyoKazei15B, ")
            _sb.Append("	JigyoKazei16A, ")
            _sb.Append("	JigyoKazei16C, ")
            _sb.Append("	JigyoKazei17A, ")
            _sb.Append("	JigyoKazei17C, ")
            _sb.Append("	JigyoKazei18A, ")
            _sb.Append("	JigyoKazei18B, ")
            _sb.Append("	JigyoKazei19A, ")
            _sb.Append("	JigyoKazei19B, ")
            _sb.Append("	JigyoKazei19C, ")
            _sb.Append("	JigyoKazei20A, ")
            _sb.Append("	JigyoKazei20B, ")
            _sb.Append("	JigyoKazei20C, ")
            _sb.Append("	JigyoKazei21A, ")
            _sb.Append("	JigyoKazei21B, ")
            _sb.Append("	JigyoKazei21C, ")
            _sb.Append("	JigyoKazei22A, ")
            _sb.Append("	JigyoKazei22B, ")
            _sb.Append("	JigyoKazei23A, ")
            _sb.Append("	JigyoKazei23B, ")
            _sb.Append("	JigyoKazei23C, ")
            _sb.Append("	JigyoKazei24A, ")
            _sb.Append("	JigyoKazei24B, ")
            _sb.Append("	JigyoKazeiName25, ")
            _sb.Append("	JigyoKazei25A, ")
            _sb.Append("	JigyoKazei25B, ")
            _sb.Append("	JigyoKazei25C, ")
            _sb.Append("	JigyoKazeiName26, ")
            _sb.Append("	JigyoKazei26A, ")
            _sb.Append("	JigyoKazei26B, ")
            _sb.Append("	JigyoKazei26C, ")
            _sb.Append("	JigyoKazeiName27, ")
            _sb.Append("	JigyoKazei27A, ")
            _sb.Append("	JigyoKazei27B, ")
            _sb.Append("	JigyoKazei27C, ")
            _sb.Append("	JigyoKazeiName28, ")
            _sb.Append("	JigyoKazei28A, ")
            _sb.Append("	JigyoKazei28B, ")
            _sb.Append("	JigyoKazei28C, ")
            _sb.Append("	JigyoKazeiName29, ")
            _sb.Append("	JigyoKazei29A, ")
            _sb.Append("	JigyoKazei29B, ")
            _sb.Append("	JigyoKazei29C, ")
            _sb.Append("	JigyoKazeiName30, ")
            _sb.Append("	JigyoKazei30A, ")
            _sb.Append("	JigyoKazei30B, ")
            _sb.Append("	JigyoKazei30C, ")
            _sb.Append("	JigyoKazei31A, ")
            _sb.Append("	JigyoKazei31B, ")
            _sb.Append("	JigyoKazei31C, ")
            _sb.Append("	JigyoKazei32A, ")
            _sb.Append("	JigyoKazei32B, ")
            _sb.Append("	JigyoKazei32C, ")
            _sb.Append("	JigyoKazei33A, ")

            ' LastUpdateUserID comes from each row; LastUpdateTime gets its value from the server
            ' below.
            _sb.Append("	LastUpdateUserID, ")
            _sb.Append("	LastUpdateTime ")
            ' Each @ name from here on must also be declared in the parameter collection and given
            ' a value in the loop. A name that differs between the text and the collection makes
            ' the command fail when it runs.
            _sb.Append(")VALUES( ")
            _sb.Append("	@JimushoID, ")
            _sb.Append("	@NaibuID, ")
            _sb.Append("	@JigyoKazei1A, ")
            _sb.Append("	@JigyoKazei1B, ")
            _sb.Append("	@JigyoKazei1C, ")
            _sb.Append("	@JigyoKazei2A, ")
            _sb.Append("	@JigyoKazei3A, ")
            _sb.Append("	@JigyoKazei3B, ")
            _sb.Append("	@JigyoKazei3C, ")
            _sb.Append("	@JigyoKazei4A, ")
            _sb.Append("	@JigyoKazei5A, ")
            _sb.Append("	@JigyoKazei6A, ")
            _sb.Append("	@JigyoKazei7A, ")
            _sb.Append("	@JigyoKazei8A, ")
            _sb.Append("	@JigyoKazei8B, ")
            _sb.Append("	@JigyoKazei8C, ")
            _sb.Append("	@JigyoKazei9A, ")
            _sb.Append("	@JigyoKazei9B, ")
            _sb.Append("	@JigyoKazei9C, ")
            _sb.Append("	@JigyoKazei10A, ")
            _sb.Append("	@JigyoKazei10C, ")
            _sb.Append("	@JigyoKazei11A, ")
            _sb.Append("	@JigyoKazei11B, ")
            _sb.Append("	@JigyoKazei11C, ")
            _sb.Append("	@JigyoKazei12A, ")
            _sb.Append("	@JigyoKazei12B, ")
            _sb.Append("	@JigyoKazei12C, ")
            _sb.Append("	@JigyoKazei13A, ")
            _sb.Append("	@JigyoKazei13B, ")
            _sb.Append("	@JigyoKazei13C, ")
            _sb.Append("	@JigyoKazei14A, ")
            _sb.Append("	@JigyoKazei14B, ")
            _sb.Append("	@JigyoKazei14C, ")
            _sb.Append("	@JigyoKazei15A, ")
            _sb.Append("	@JigyoKazei15B, ")
            _sb.Append("	@JigyoKazei16A, ")
            _sb.Append("	@JigyoKazei16C, ")
            _sb.Append("	@JigyoKazei17A, ")
            _sb.Append("	@JigyoKazei17C, ")
            _sb.Append("	@JigyoKazei18A, ")
            _sb.Append("	@JigyoKazei18B, ")
            _sb.Append("	@JigyoKazei19A, ")
            _sb.Append("	@JigyoKazei19B, ")
            _sb.Append("	@JigyoKazei19C, ")
            _sb.Append("	@JigyoKazei20A, ")
            _sb.Append("	@JigyoKazei20B, ")
            _sb.Append("	@JigyoKazei20C, ")
            _sb.Append("	@JigyoKazei21A, ")
            _sb.Append("	@JigyoKazei21B, ")
            _sb.Append("	@JigyoKazei21C, ")
            _sb.Append("	@JigyoKazei22A, ")
            _sb.Append("	@JigyoKazei22B, ")
            _sb.Append("	@JigyoKazei23A, ")
            _sb.Append("	@JigyoKazei23B, ")
            _sb.Append("	@JigyoKazei23C, ")
            _sb.Append("	@JigyoKazei24A, ")
            _sb.Append("	@JigyoKazei24B, ")
            _sb.Append("	@JigyoKazeiName25, ")
            _sb.Append("	@JigyoKazei25A, ")
            _sb.Append("	@JigyoKazei25B, ")
            _sb.Append("	@JigyoKazei25C, ")
            _sb.Append("	@JigyoKazeiName26, ")
            _sb.Append("	@JigyoKazei26A, ")
            _sb.Append("	@JigyoKazei26B, ")
            _sb.Append("	@JigyoKazei26C, ")
            _sb.Append("	@JigyoKazeiName27, ")
            _sb.Append("	@JigyoKazei27A, ")
            _sb.Append("	@JigyoKazei27B, ")
            _sb.Append("	@JigyoKazei27C, ")
            _sb.Append("	@JigyoKazeiName28, ")
            _sb.Append("	@JigyoKazei28A, ")
            _sb.Append("	@JigyoKazei28B, ")
            _sb.Append("	@JigyoKazei28C, ")
            _sb.Append("	@JigyoKazeiName29, ")
            _sb.Append("	@JigyoKazei29A, ")
            _sb.Append("	@JigyoKazei29B, ")
            _sb.Append("	@JigyoKazei29C, ")
            _sb.Append("	@JigyoKazeiName30, ")
            _sb.Append("	@JigyoKazei30A, ")
            _sb.Append("	@JigyoKazei30B, ")
            _sb.Append("	@JigyoKazei30C, ")
            _sb.Append("	@JigyoKazei31A, ")
            _sb.Append("	@JigyoKazei31B, ")
            _sb.Append("	@JigyoKazei31C, ")
            _sb.Append("	@JigyoKazei32A, ")
            _sb.Append("	@JigyoKazei32B, ")
            _sb.Append("	@JigyoKazei32C, ")
            _sb.Append("	@JigyoKazei33A, ")
            _sb.Append("	@LastUpdateUserID, ")
            ' getdate() is evaluated by SQL Server at each insert. LastUpdateTime therefore
            ' follows the database server clock and needs no parameter, which is why 89 parameters
            ' serve 90 values.
            _sb.Append("	getdate() ")
            _sb.Append(") ")

            ' The text is built once and reused unchanged for every row in the loop.
            Dim Sql As String = _sb.ToString()

            ' Declared once, without values, in the same order as VALUES; the loop overwrites
            ' every value for each row.
            _pc.Add("@JimushoID")
            _pc.Add("@NaibuID")
            _pc.Add("@JigyoKazei1A")
            _pc.Add("@JigyoKazei1B")
            _pc.Add("@JigyoKazei1C")
            _pc.Add("@JigyoKazei2A")
            _pc.Add("@JigyoKazei3A")
            _pc.Add("@JigyoKazei3B")
            _pc.Add("@JigyoKazei3C")
            _pc.Add("@JigyoKazei4A")
            _pc.Add("@JigyoKazei5A")
            _pc.Add("@JigyoKazei6A")
            _pc.Add("@JigyoKazei7A")
            _pc.Add("@JigyoKazei8A")
            _pc.Add("@JigyoKazei8B")
            _pc.Add("@JigyoKazei8C")
            _pc.Add("@JigyoKazei9A")
            _pc.Add("@JigyoKazei9B")
            _pc.Add("@JigyoKazei9C")
            _pc.Add("@JigyoKazei10A")
            _pc.Add("@JigyoKazei10C")
            _pc.Add("@JigyoKazei11A")
            _pc.Add("@JigyoKazei11B")
            _pc.Add("@JigyoKazei11C")
            _pc.Add("@JigyoKazei12A")
            _pc.Add("@JigyoKazei12B")
            _pc.Add("@JigyoKazei12C")
            _pc.Add("@JigyoKazei13A")
            _pc.Add("@JigyoKazei13B")
            _pc.Add("@JigyoKazei13C")
            _pc.Add("@JigyoKazei14A")
            _pc.Add("@JigyoKazei14B")
            _pc.Add("@JigyoKazei14C")
            _pc.Add("@JigyoKazei15A")
            _pc.Add("@JigyoKazei15B")
            _pc.Add("@JigyoKazei16A")
            _pc.Add("@JigyoKazei16C")
            _pc.Add("@JigyoKazei17A")
            _pc.Add("@JigyoKazei17C")
            _pc.Add("@JigyoKazei18A")
            _pc.Add("@JigyoKazei18B")
            _pc.Add("@JigyoKazei19A")
            _pc.Add("@JigyoKazei19B")
            _pc.Add("@JigyoKazei19C")
            _pc.Add("@JigyoKazei20A")
            _pc.Add("@JigyoKazei20B")
            _pc.Add("@JigyoKazei20C")
            _pc.Add("@JigyoKazei21A")
            _pc.Add("@JigyoKazei21B")
            _pc.Add("@JigyoKazei21C")
            _pc.Add("@JigyoKazei22A")
            _pc.Add("@JigyoKazei22B")
            _pc.Add("@JigyoKazei23A")
            _pc.Add("@JigyoKazei23B")
            _pc.Add("@JigyoKazei23C")
            _pc.Add("@JigyoKazei24A")
            _pc.Add("@JigyoKazei24B")
            _pc.Add("@JigyoKazeiName25")
            _pc.Add("@JigyoKazei25A")
            _pc.Add("@JigyoKazei25B")
            _pc.Add("@JigyoKazei25C")
            _pc.Add("@JigyoKazeiName26")
            _pc.Add("@JigyoKazei26A")
            _pc.Add("@JigyoKazei26B")
            _pc.Add("@JigyoKazei26C")
            _pc.Add("@JigyoKazeiName27")
            _pc.Add("@JigyoKazei27A")
            _pc.Add("@JigyoKazei27B")
            _pc.Add("@JigyoKazei27C")
            _pc.Add("@JigyoKazeiName28")
            _pc.Add("@JigyoKazei28A")
            _pc.Add("@JigyoKazei28B")
            _pc.Add("@JigyoKazei28C")
            _pc.Add("@JigyoKazeiName29")
            _pc.Add("@JigyoKazei29A")
            _pc.Add("@JigyoKazei29B")
            _pc.Add("@JigyoKazei29C")
            _pc.Add("@JigyoKazeiName30")
            _pc.Add("@JigyoKazei30A")
            _pc.Add("@JigyoKazei30B")
            _pc.Add("@JigyoKazei30C")
            _pc.Add("@JigyoKazei31A")
            _pc.Add("@JigyoKazei31B")
            _pc.Add("@JigyoKazei31C")
            _pc.Add("@JigyoKazei32A")
            _pc.Add("@JigyoKazei32B")
            _pc.Add("@JigyoKazei32C")
            _pc.Add("@JigyoKazei33A")
            _pc.Add("@LastUpdateUserID")

            ' Running total of ExecInsert counts. Two rows each reporting 1 return 2; an empty
            ' table runs no command and returns 0.
            Dim fixCnt As Integer = 0
            Dim dr As DataRow
            ' A missing T_ShzJigyoKazei table makes this loop throw. A column missing from a row
            ' makes its dr(...) lookup throw before that row's insert runs, after earlier rows
            ' have already been sent.
            For Each dr In ds.Tables("T_ShzJigyoKazei").Rows

                ' The keys come from the arguments on every row, so a table with several rows
                ' produces that many inserts carrying the same JimushoID/NaibuID pair.
                _pc("@JimushoID").Value = JimushoID
                _pc("@NaibuID").Value = NaibuID
                ' Row values are copied as stored, including DBNull.Value, which is sent as SQL
                ' NULL.
                _pc("@JigyoKazei1A").Value = dr("JigyoKazei1A")
                _pc("@JigyoKazei1B").Value = dr("JigyoKazei1B")
                _pc("@JigyoKazei1C").Value = dr("JigyoKazei1C")
                _pc("@JigyoKazei2A").Value = dr("JigyoKazei2A")
                _pc("@JigyoKazei3A").Value = dr("JigyoKazei3A")
                _pc("@JigyoKazei3B").Value = dr("JigyoKazei3B")
                _pc("@JigyoKazei3C").Value = dr("JigyoKazei3C")
                _pc("@JigyoKazei4A").Value = dr("JigyoKazei4A")
                _pc("@JigyoKazei5A").Value = dr("JigyoKazei5A")
                _pc("@JigyoKazei6A").Value = dr("JigyoKazei6A")
                _pc("@JigyoKazei7A").Value = dr("JigyoKazei7A")
                _pc("@JigyoKazei8A").Value = dr("JigyoKazei8A")
                _pc("@JigyoKazei8B").Value = dr("JigyoKazei8B")
                _pc("@JigyoKazei8C").Value = dr("JigyoKazei8C")
                _pc("@JigyoKazei9A").Value = dr("JigyoKazei9A")
                _pc("@JigyoKazei9B").Value = dr("JigyoKazei9B")
                _pc("@JigyoKazei9C").Value = dr("JigyoKazei9C")
                _pc("@JigyoKazei10A").Value = dr("JigyoKazei10A")
                _pc("@JigyoKazei10C").Value = dr("JigyoKazei10C")
                _pc("@JigyoKazei11A").Value = dr("JigyoKazei11A")
                _pc("@JigyoKazei11B").Value = dr("JigyoKazei11B")
                _pc("@JigyoKazei11C").Value = dr("JigyoKazei11C")
                _pc("@JigyoKazei12A").Value = dr("JigyoKazei12A")
                _pc("@JigyoKazei12B").Value = dr("JigyoKazei12B")
                _pc("@JigyoKazei12C").Value = dr("JigyoKazei12C")
                _pc("@JigyoKazei13A").Value = dr("JigyoKazei13A")
                _pc("@JigyoKazei13B").Value = dr("JigyoKazei13B")
                _pc("@JigyoKazei13C").Value = dr("JigyoKazei13C")
                _pc("@JigyoKazei14A").Value = dr("JigyoKazei14A")
                _pc("@JigyoKazei14B").Value = dr("JigyoKazei14B")
                _pc("@JigyoKazei14C").Value = dr("JigyoKazei14C")
                _pc("@JigyoKazei15A").Value = dr("JigyoKazei15A")
                _pc("@JigyoKazei15B").Value = dr("JigyoKazei15B")
                _pc("@JigyoKazei16A").Value = dr("JigyoKazei16A")
                _pc("@JigyoKazei16C").Value = dr("JigyoKazei16C")
                _pc("@JigyoKazei17A").Value = dr("JigyoKazei17A")
                _pc("@JigyoKazei17C").Value = dr("JigyoKazei17C")
                _pc("@JigyoKazei18A").Value = dr("JigyoKazei18A")
                _pc("@JigyoKazei18B").Value = dr("JigyoKazei18B")
                _pc("@JigyoKazei19A").Value = dr("JigyoKazei19A")
                _pc("@JigyoKazei19B").Value = dr("JigyoKazei19B")
                _pc("@JigyoKazei19C").Value = dr("JigyoKazei19C")
                _pc("@JigyoKazei20A").Value = dr("JigyoKazei20A")
                _pc("@JigyoKazei20B").Value = dr("JigyoKazei20B")
                _pc("@JigyoKazei20C").Value = dr("JigyoKazei20C")
                _pc("@JigyoKazei21A").Value = dr("JigyoKazei21A")
                _pc("@JigyoKazei21B").Value = dr("JigyoKazei21B")
                _pc("@JigyoKazei21C").Value = dr("JigyoKazei21C")
                _pc("@JigyoKazei22A").Value = dr("JigyoKazei22A")
                _pc("@JigyoKazei22B").Value = dr("JigyoKazei22B")
                _pc("@JigyoKazei23A").Value = dr("JigyoKazei23A")
                _pc("@JigyoKazei23B").Value = dr("JigyoKazei23B")
                _pc("@JigyoKazei23C").Value = dr("JigyoKazei23C")
                _pc("@JigyoKazei24A").Value = dr("JigyoKazei24A")
                _pc("@JigyoKazei24B").Value = dr("JigyoKazei24B")
                _pc("@JigyoKazeiName25").Value = dr("JigyoKazeiName25")
                _pc("@JigyoKazei25A").Value = dr("JigyoKazei25A")
                _pc("@JigyoKazei25B").Value = dr("JigyoKazei25B")
                _pc("@JigyoKazei25C").Value = dr("JigyoKazei25C")
                _pc("@JigyoKazeiName26").Value = dr("JigyoKazeiName26")
                _pc("@JigyoKazei26A").Value = dr("JigyoKazei26A")
                _pc("@JigyoKazei26B").Value = dr("JigyoKazei26B")
                _pc("@JigyoKazei26C").Value = dr("JigyoKazei26C")
                _pc("@JigyoKazeiName27").Value = dr("JigyoKazeiName27")
                _pc("@JigyoKazei27A").Value = dr("JigyoKazei27A")
                _pc("@JigyoKazei27B").Value = dr("JigyoKazei27B")
                _pc("@JigyoKazei27C").Value = dr("JigyoKazei27C")
                _pc("@JigyoKazeiName28").Value = dr("JigyoKazeiName28")
                _pc("@JigyoKazei28A").Value = dr("JigyoKazei28A")
                _pc("@JigyoKazei28B").Value = dr("JigyoKazei28B")
                _pc("@JigyoKazei28C").Value = dr("JigyoKazei28C")
                _pc("@JigyoKazeiName29").Value = dr("JigyoKazeiName29")
                _pc("@JigyoKazei29A").Value = dr("JigyoKazei29A")
                _pc("@JigyoKazei29B").Value = dr("JigyoKazei29B")
                _pc("@JigyoKazei29C").Value = dr("JigyoKazei29C")
                _pc("@JigyoKazeiName30").Value = dr("JigyoKazeiName30")
                _pc("@JigyoKazei30A").Value = dr("JigyoKazei30A")
                _pc("@JigyoKazei30B").Value = dr("JigyoKazei30B")
                _pc("@JigyoKazei30C").Value = dr("JigyoKazei30C")
                _pc("@JigyoKazei31A").Value = dr("JigyoKazei31A")
                _pc("@JigyoKazei31B").Value = dr("JigyoKazei31B")
                _pc("@JigyoKazei31C").Value = dr("JigyoKazei31C")
                _pc("@JigyoKazei32A").Value = dr("JigyoKazei32A")
                _pc("@JigyoKazei32B").Value = dr("JigyoKazei32B")
                _pc("@JigyoKazei32C").Value = dr("JigyoKazei32C")
                _pc("@JigyoKazei33A").Value = dr("JigyoKazei33A")
                ' The user ID is read from the row, so every row must have a LastUpdateUserID
                ' column; there is no argument for it.
                _pc("@LastUpdateUserID").Value = dr("LastUpdateUserID")

                ' Same choice as the other methods: con decides the overload, and trans alone is
                ' ignored.
                If con Is Nothing Then
                    fixCnt += ExecInsert(Sql, _pc, DataVersion)
                Else
                    ' Every row uses the caller's connection and transaction, so the caller
                    ' decides whether the inserts are kept together.
                    fixCnt += ExecInsert(con, trans, Sql, _pc, DataVersion)
                End If
            Next dr
            ' Returned only after every row has been inserted; any failure leaves through the
            ' Catch without a partial count.
            Return fixCnt
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 事業税データセットを作成します。
    ''' </summary>
    ''' <returns>事業税データセット</returns>
    Private Function GetShzJigyoKazei() As DataSet
        ' Builds an empty DataSet holding one table named T_ShzJigyoKazei with no columns defined.
        ' ExecSelect receives it as a GetDataSet delegate. Its table name must stay the one that
        ' InsertInfo and the dataset-based DeleteInfo look up.
        Try

            '事業税データセットを作成
            Dim ds As DataSet = New DataSet()

            '事業税テーブルを追加
            ds.Tables.Add("T_ShzJigyoKazei")

            ' A new DataSet is created on every call, so no state is shared between selects.
            Return ds

        Catch ex As System.Exception
            ' Rethrows the caught exception object to the caller.
            Throw ex
        End Try
    End Function
#End Region

End Class
