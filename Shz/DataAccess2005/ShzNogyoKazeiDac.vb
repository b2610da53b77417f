' Reads, deletes and inserts rows of the table T_ShzNogyoKazei%NENDO%, which are keyed by
' JimushoID and NaibuID, using the Exec helpers inherited from DacBase. Each public method builds
' parameterized SQL text and fills a ParameterCollection. It then takes one of two paths: with no
' connection it calls the helper overload that takes none, and otherwise it hands on the caller's
' connection and transaction. SelectInfo returns a DataSet whose table GetShzNogyoKazei names
' T_ShzNogyoKazei. The DataSet overload of DeleteInfo and InsertInfo read rows from that same
' table name, so a selected DataSet can be passed back to them. The %NENDO% token stays in every
' SQL string and goes on to the helpers together with DataVersion.
Option Strict On
Option Explicit On

Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' The class implements ShzDacInterface, so the signatures of SelectInfo, DeleteInfo and InsertInfo
''' are fixed by that interface. This includes the optional connection, transaction and DataVersion
''' arguments, and any change to them must be made in the interface too.
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ShzNogyoKazeiDac
    Inherits Framework.DataAccess.DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' Returns a constant identifier that does not depend on the SQL table name or the DataSet
    ''' table name used below, so renaming either table leaves this value unchanged.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzNogyoKazeiData"
        End Get
    End Property

    ''' <summary>
    ''' Fetches the rows for one JimushoID and NaibuID pair and returns them in a DataSet.
    ''' DataVersion is an Integer, so its default of Nothing arrives as 0, and it is passed
    ''' unchanged to ExecSelect. When con is Nothing, trans is not used even if it is supplied.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = Nothing) As DataSet Implements ShzDacInterface.SelectInfo

        Try
            ' Parameters are bound by name, so the names added below must match the @JimushoID and
            ' @NaibuID placeholders in the WHERE clause exactly.
            Dim Params As New ParameterCollection
            ' The SELECT text is assembled piece by piece. Every column entry except the last ends
            ' with a comma, so adding a column before LastUpdateTime takes one more line, while
            ' adding one after it also needs a comma added to LastUpdateTime.
            Dim strSql As New StringBuilder

            strSql.Append("SELECT ")
            strSql.Append("	JimushoID, ")
            strSql.Append("	NaibuID, ")
            ' The data columns from here through NogyoKazei36A are the same set, in the same
            ' order, as the INSERT column list in InsertInfo. Adding a table column means editing
            ' this list, the INSERT column and VALUES lists, the Params.Add lines and the value
            ' assignments in the insert loop.
            strSql.Append("	NogyoKazei1A, ")
            strSql.Append("	NogyoKazei1B, ")
            strSql.Append("	NogyoKazei1C, ")
            strSql.Append("	NogyoKazei2KajiA, ")
            strSql.Append("	NogyoKazei2KajiC, ")
            strSql.Append("	NogyoKazei2JigyoA, ")
            strSql.Append("	NogyoKazei2JigyoB, ")
            strSql.Append("	NogyoKazei2JigyoC, ")
            strSql.Append("	NogyoKazei3A, ")
            strSql.Append("	NogyoKazei3B, ")
            strSql.Append("	NogyoKazei3C, ")
            strSql.Append("	NogyoKazeiMiseiC, ")
            strSql.Append("	NogyoKazei4A, ")
            strSql.Append("	NogyoKazei4B, ")
            strSql.Append("	NogyoKazei4C, ")
            strSql.Append("	NogyoKazei5A, ")
            strSql.Append("	NogyoKazei6A, ")
            strSql.Append("	NogyoKazei7A, ")
            strSql.Append("	NogyoKazei8A, ")
            strSql.Append("	NogyoKazei8B, ")
            strSql.Append("	NogyoKazei8C, ")
            strSql.Append("	NogyoKazei9A, ")
            strSql.Append("	NogyoKazei9B, ")
            strSql.Append("	NogyoKazei9C, ")
            strSql.Append("	NogyoKazei10A, ")
            strSql.Append("	NogyoKazei10B, ")
            strSql.Append("	NogyoKazei10C, ")
            strSql.Append("	NogyoKazei11A, ")
            strSql.Append("	NogyoKazei11B, ")
            strSql.Append("	NogyoKazei11C, ")
            strSql.Append("	NogyoKazei12A, ")
            strSql.Append("	NogyoKazei12B, ")
            strSql.Append("	NogyoKazei12C, ")
            strSql.Append("	NogyoKazei13A, ")
            strSql.Append("	NogyoKazei13C, ")
            strSql.Append("	NogyoKazei14A, ")
            strSql.Append("	NogyoKazei14C, ")
            strSql.Append("	NogyoKazei15A, ")
            strSql.Append("	NogyoKazei15C, ")
            strSql.Append("	NogyoKazei16A, ")
            strSql.Append("	NogyoKazei16C, ")
            strSql.Append("	NogyoKazei17A, ")
            strSql.Append("	NogyoKazei17B, ")
            strSql.Append("	NogyoKazei17C, ")
            strSql.Append("	NogyoKazei18A, ")
            strSql.Append("	NogyoKazei18C, ")
            strSql.Append("	NogyoKazei19A, ")
            strSql.Append("	NogyoKazei19B, ")
            strSql.Append("	NogyoKazei20A, ")
            strSql.Append("	NogyoKazei20B, ")
            strSql.Append("	NogyoKazei21A, ")
            strSql.Append("	NogyoKazei21B, ")
            strSql.Append("	NogyoKazei21C, ")
            strSql.Append("	NogyoKazei22A, ")
            strSql.Append("	NogyoKazei22B, ")
            strSql.Append("	NogyoKazei22C, ")
            strSql.Append("	NogyoKazei23A, ")
            strSql.Append("	NogyoKazei23B, ")
            strSql.Append("	NogyoKazei24A, ")
            strSql.Append("	NogyoKazei24B, ")
            strSql.Append("	NogyoKazei24C, ")
            strSql.Append("	NogyoKazei25A, ")
            strSql.Append("	NogyoKazei25B, ")
            strSql.Append("	NogyoKazei25C, ")
            strSql.Append("	NogyoKazei26A, ")
            strSql.Append("	NogyoKazei26B, ")
            ' The three Name columns (27, 28 and 29) are read and written exactly like the
            ' numbered ones. No method here converts or checks the type of any column value.
            strSql.Append("	NogyoKazeiName27, ")
            strSql.Append("	NogyoKazei27A, ")
            strSql.Append("	NogyoKazei27B, ")
            strSql.Append("	NogyoKazei27C, ")
            strSql.Append("	NogyoKazeiName28, ")
            strSql.Append("	NogyoKazei28A, ")
            strSql.Append("	NogyoKazei28B, ")
            strSql.Append("	NogyoKazei28C, ")
            strSql.Append("	NogyoKazeiName29, ")
            strSql.Append("	NogyoKazei29A, ")
            strSql.Append("	NogyoKazei29B, ")
            strSql.Append("	NogyoKazei29C, ")
            strSql.Append("	NogyoKazei30A, ")
            strSql.Append("	NogyoKazei30B, ")
            strSql.Append("	NogyoKazei30C, ")
            strSql.Append("	NogyoKazei31A, ")
            strSql.Append("	NogyoKazei31B, ")
            strSql.Append("	NogyoKazei31C, ")
            strSql.Append("	NogyoKazei32A, ")
            strSql.Append("	NogyoKazei33A, ")
            strSql.Append("	NogyoKazei34A, ")
            strSql.Append("	NogyoKazei35A, ")
            strSql.Append("	NogyoKazei36A, ")
            ' RowVersion is read here, but InsertInfo never writes it and no statement in this
            ' class uses it in a condition.
            strSql.Append("	RowVersion, ")
            strSql.Append("	LastUpdateUserID, ")
            ' LastUpdateTime is the last selected column, so it has no trailing comma before FROM.
            strSql.Append("	LastUpdateTime ")
            ' The %NENDO% token is part of the table name as sent onward, and nothing in this
            ' class replaces it. The DELETE and INSERT statements carry the same token, so for a
            ' given replacement all three statements address the same physical table.
            strSql.Append(" FROM T_ShzNogyoKazei%NENDO% ")
            ' Both key columns are filtered, so the result holds every row sharing that JimushoID
            ' and NaibuID. No ORDER BY is given, so no row order is requested.
            strSql.Append(" WHERE JimushoID = @JimushoID ")
            strSql.Append(" AND   NaibuID   = @NaibuID ")
            ' The text is turned into a string once, before the parameters are added, so both
            ' ExecSelect paths below receive identical SQL.
            Dim strSQLValue As String = strSql.ToString

            ' Values are bound straight from the arguments with no checks, so a JimushoID of
            ' Nothing is passed on to the helper unchanged.
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)

            ' The presence of con decides which ExecSelect overload runs. With a connection, the
            ' read goes through the caller's connection and transaction and so takes part in work
            ' the caller already has in progress.
            If con Is Nothing Then
                ' ExecSelect receives GetShzNogyoKazei through the GetDataSet delegate, and that
                ' method supplies a DataSet holding a table named T_ShzNogyoKazei.
                Return ExecSelect(strSQLValue, Params, New GetDataSet(AddressOf GetShzNogyoKazei), DataVersion)
            Else
                ' trans may still be Nothing here even though con is set; it is handed on as it
                ' is.
                Return ExecSelect(con, trans, strSQLValue, Params, New GetDataSet(AddressOf GetShzNogyoKazei), DataVersion)
            End If

        Catch ex As Exception
            ' Throw ex rethrows the caught object itself, so the caller gets the same exception,
            ' with its stack trace restarting at this line instead of inside the helper.
            Throw ex
        End Try
    End Function
    '************************************************************************
    '* 機能：削除処理
    '* 
    '* 引数：事務所ID、内部ID
    '* 
    '* 戻値：削除件数
    '************************************************************************
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = Nothing) As Integer Implements ShzDacInterface.DeleteInfo
        ' Deletes the rows matching one JimushoID and NaibuID pair and returns the count that
        ' ExecDelete reports. It uses the same table and WHERE clause as SelectInfo, so it targets
        ' the rows SelectInfo would return for the same arguments and DataVersion.
        Try
            Dim Params As New ParameterCollection
            Dim strSql As String

            ' strSql starts empty and the clauses are appended to it. Each piece ends with a
            ' space, so the joined text keeps the words apart, as in "...%NENDO% WHERE JimushoID =
            ' @JimushoID AND ...".
            strSql = ""
            strSql &= "DELETE FROM T_ShzNogyoKazei%NENDO% "
            strSql &= "WHERE JimushoID = @JimushoID "
            strSql &= "AND   NaibuID   = @NaibuID "

            ' The values come from the arguments rather than from any DataSet, and their names
            ' match the placeholders in the WHERE clause.
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)

            ' As in SelectInfo, con decides which ExecDelete overload runs, and trans is used only
            ' together with con.
            If con Is Nothing Then
                Return ExecDelete(strSql, Params, DataVersion)
            Else
                Return ExecDelete(con, trans, strSql, Params, DataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' Deletes by the key found in each row of the T_ShzNogyoKazei table of ds, running one DELETE
    ''' per row and returning the sum of the counts. Each row's own JimushoID and NaibuID are used,
    ''' unlike InsertInfo, which takes its key from its arguments.
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = Nothing) As Integer Implements ShzDacInterface.DeleteInfo
        Try
            Dim Params As New ParameterCollection
            Dim strSql As String

            ' The statement text is identical to the one in the key-based overload, so both
            ' overloads delete by the same condition.
            strSql = ""
            strSql &= "DELETE FROM T_ShzNogyoKazei%NENDO% "
            strSql &= "WHERE JimushoID = @JimushoID "
            strSql &= "AND   NaibuID   = @NaibuID "

            ' Both parameters are created without values and then reused. Each pass of the loop
            ' overwrites both values before executing, so no key carries over from the previous
            ' row.
            Params.Add("@JimushoID")
            Params.Add("@NaibuID")

            ' cnt starts at 0, which is also the result when the table has no rows and so no
            ' DELETE is executed.
            Dim cnt As Integer = 0
            Dim Row As DataRow

            ' If ds has no table by this name, the lookup yields Nothing and the For Each raises
            ' an exception, which reaches the caller through the rethrow. Rows are visited
            ' whatever their RowState, and reading a field of a row marked Deleted raises an
            ' exception.
            For Each Row In ds.Tables("T_ShzNogyoKazei").Rows()
                ' The key values are copied as Object straight from the row, so a DBNull key is
                ' passed on unchanged.
                Params.Items("@JimushoID").Value = Row("JimushoID")
                Params.Items("@NaibuID").Value = Row("NaibuID")

                ' Each row's DELETE is a separate ExecDelete call. When con and trans are given,
                ' all of the calls run under the caller's transaction, so the caller can roll them
                ' back together if a later row fails.
                If con Is Nothing Then
                    cnt += ExecDelete(strSql, Params, DataVersion)
                Else
                    cnt += ExecDelete(con, trans, strSql, Params, DataVersion)
                End If
            Next

            ' Example: two rows whose DELETE calls report 1 and 0 give a result of 1.
            Return cnt

        Catch ex As Exception
            Throw ex
        End Try

    End Function


    '************************************************************************
    '* 機能：登録処理
    '* 
    '* 引数：DataSet
    '* 
    '* 戻値：登録件数
    '************************************************************************
    Public Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = Nothing) As Integer Implements ShzDacInterface.InsertInfo
        ' Inserts every row of the T_ShzNogyoKazei table of ds under the JimushoID and NaibuID
        ' passed as arguments, running one INSERT per row and returning the summed counts from
        ' ExecInsert. Any key columns in the rows are ignored, so the same pair is written for
        ' every row.
        Try
            ' Parameters are bound by name, so every @name in the VALUES list needs a matching
            ' Params.Add and a value assignment inside the loop.
            Dim Params As New ParameterCollection

            'SQL文の構築
            Dim strSql As New StringBuilder
            ' The column list and the VALUES list are paired by position, so the nth column
            ' receives the nth value. When a column is added or removed, both lists must change at
            ' the same place.
            strSql.Append("INSERT INTO T_ShzNogyoKazei%NENDO% ")
            strSql.Append("( ")
            strSql.Append("	JimushoID, ")
            strSql.Append("	NaibuID, ")
            ' RowVersion, which SelectInfo reads, is absent from this list, so the INSERT never
            ' supplies a value for it.
            strSql.Append("	NogyoKazei1A, ")
            strSql.Append("	NogyoKazei1B, ")
            strSql.Append("	NogyoKazei1C, ")
            strSql.Append("	NogyoKazei2KajiA, ")
            strSql.Append("	NogyoKazei2KajiC, ")
            strSql.Append("	NogyoKazei2JigyoA, ")
            strSql.Append("	NogyoKazei2JigyoB, ")
            strSql.Append("	NogyoKazei2JigyoC, ")
            strSql.Append("	NogyoKazei3A, ")
            strSql.Append("	NogyoKazei3B, ")
            strSql.Append("	NogyoKazei3C, ")
            strSql.Append("	NogyoKazeiMiseiC, ")
            strSql.Append("	NogyoKazei4A, ")
            strSql.Append("	NogyoKazei4B, ")
            strSql.Append("	NogyoKazei4C, ")
            strSql.Append("	NogyoKazei5A, ")
            strSql.Append("	NogyoKazei6A, ")
            strSql.Append("	NogyoKazei7A, ")
            strSql.Append("	NogyoKazei8A, ")
            strSql.Append("	NogyoKazei8B, ")
            strSql.Append("	NogyoKazei8C, ")
            strSql.Append("	NogyoKazei9A, ")
            strSql.Append("	NogyoKazei9B, ")
            strSql.Append("	NogyoKazei9C, ")
            strSql.Append("	NogyoKazei10A, ")
            strSql.Append("	NogyoKazei10B, ")
            strSql.Append("	NogyoKazei10C, ")
            strSql.Append("	NogyoKazei11A, ")
            strSql.Append("	NogyoKazei11B, ")
            strSql.Append("	NogyoKazei11C, ")
            strSql.Append("	NogyoKazei12A, ")
            strSql.Append("	NogyoKazei12B, ")
            strSql.Append("	NogyoKazei12C, ")
            strSql.Append("	NogyoKazei13A, ")
            strSql.Append("	NogyoKazei13C, ")
            strSql.Append("	NogyoKazei14A, ")
            strSql.Append("	NogyoKazei14C, ")
            strSql.Append("	NogyoKazei15A, ")
            strSql.Append("	NogyoKazei15C, ")
            strSql.Append("	NogyoKazei16A, ")
            strSql.Append("	NogyoKazei16C, ")
            strSql.Append("	NogyoKazei17A, ")
            strSql.Append("	NogyoKazei17B, ")
            strSql.Append("	NogyoKazei17C, ")
            strSql.Append("	NogyoKazei18A, ")
            strSql.Append("	NogyoKazei18C, ")
            strSql.Append("	NogyoKazei19A, ")
            strSql.Append("	NogyoKazei19B, ")
            strSql.Append("	NogyoKazei20A, ")
            strSql.Append("	NogyoKazei20B, ")
            strSql.Append("	NogyoKazei21A, ")
            strSql.Append("	NogyoKazei21B, ")
            strSql.Append("	NogyoKazei21C, ")
            strSql.Append("	NogyoKazei22A, ")
            strSql.Append("	NogyoKazei22B, ")
            strSql.Append("	NogyoKazei22C, ")
            strSql.Append("	NogyoKazei23A, ")
            strSql.Append("	NogyoKazei23B, ")
            strSql.Append("	NogyoKazei24A, ")
            strSql.Append("	NogyoKazei24B, ")
            strSql.Append("	NogyoKazei24C, ")
            strSql.Append("	NogyoKazei25A, ")
            strSql.Append("	NogyoKazei25B, ")
            strSql.Append("	NogyoKazei25C, ")
            strSql.Append("	NogyoKazei26A, ")
            strSql.Append("	NogyoKazei26B, ")
            strSql.Append("	NogyoKazeiName27, ")
            strSql.Append("	NogyoKazei27A, ")
            strSql.Append("	NogyoKazei27B, ")
            strSql.Append("	NogyoKazei27C, ")
            strSql.Append("	NogyoKazeiName28, ")
            strSql.Append("	NogyoKazei28A, ")
            strSql.Append("	NogyoKazei28B, ")
            strSql.Append("	NogyoKazei28C, ")
            strSql.Append("	NogyoKazeiName29, ")
            strSql.Append("	NogyoKazei29A, ")
            strSql.Append("	NogyoKazei29B, ")
            strSql.Append("	NogyoKazei29C, ")
            strSql.Append("	NogyoKazei30A, ")
            strSql.Append("	NogyoKazei30B, ")
            strSql.Append("	NogyoKazei30C, ")
            strSql.Append("	NogyoKazei31A, ")
            strSql.Append("	NogyoKazei31B, ")
            strSql.Append("	NogyoKazei31C, ")
            strSql.Append("	NogyoKazei32A, ")
            strSql.Append("	NogyoKazei33A, ")
            strSql.Append("	NogyoKazei34A, ")
            strSql.Append("	NogyoKazei35A, ")
            strSql.Append("	NogyoKazei36A, ")
            ' LastUpdateUserID gets its value from each row, while LastUpdateTime has no parameter
            ' and is filled in by the database.
            strSql.Append("	LastUpdateUserID, ")
            strSql.Append("	LastUpdateTime ")
            ' This single piece closes the column list and opens the VALUES list.
            strSql.Append(")VALUES( ")
            strSql.Append("	@JimushoID, ")
            strSql.Append("	@NaibuID, ")
            strSql.Append("	@NogyoKazei1A, ")
            strSql.Append("	@NogyoKazei1B, ")
            strSql.Append("	@NogyoKazei1C, ")
            strSql.Append("	@NogyoKazei2KajiA, ")
            strSql.Append("	@NogyoKazei2KajiC, ")
            strSql.Append("	@NogyoKazei2JigyoA, ")
            strSql.Append("	@NogyoKazei2JigyoB, ")
            strSql.Append("	@NogyoKazei2JigyoC, ")
            strSql.Append("	@NogyoKazei3A, ")
            strSql.Append("	@NogyoKazei3B, ")
            strSql.Append("	@NogyoKazei3C, ")
            strSql.Append("	@NogyoKazeiMiseiC, ")
            strSql.Append("	@NogyoKazei4A, ")
            strSql.Append("	@NogyoKazei4B, ")
            strSql.Append("	@NogyoKazei4C, ")
            strSql.Append("	@NogyoKazei5A, ")
            strSql.Append("	@NogyoKazei6A, ")
            strSql.Append("	@NogyoKazei7A, ")
            strSql.Append("	@NogyoKazei8A, ")
            strSql.Append("	@NogyoKazei8B, ")
            strSql.Append("	@NogyoKazei8C, ")
            strSql.Append("	@NogyoKazei9A, ")
            strSql.Append("	@NogyoKazei9B, ")
            strSql.Append("	@NogyoKazei9C, ")
            strSql.Append("	@NogyoKazei10A, ")
            strSql.Append("	@NogyoKazei10B, ")
            strSql.Append("	@NogyoKazei10C, ")
            strSql.Append("	@NogyoKazei11A, ")
            strSql.Append("	@NogyoKazei11B, ")
            strSql.Append("	@NogyoKazei11C, ")
            strSql.Append("	@NogyoKazei12A, ")
            strSql.Append("	@NogyoKazei12B, ")
            strSql.Append("	@NogyoKazei12C, ")
            strSql.Append("	@NogyoKazei13A, ")
            strSql.Append("	@NogyoKazei13C, ")
            strSql.Append("	@NogyoKazei14A, ")
            strSql.Append("	@NogyoKazei14C, ")
            strSql.Append("	@NogyoKazei15A, ")
            strSql.Append("	@NogyoKazei15C, ")
            strSql.Append("	@NogyoKazei16A, ")
            strSql.Append("	@NogyoKazei16C, ")
            strSql.Append("	@NogyoKazei17A, ")
            strSql.Append("	@NogyoKazei17B, ")
            strSql.Append("	@NogyoKazei17C, ")
            strSql.Append("	@NogyoKazei18A, ")
            strSql.Append("	@NogyoKazei18C, ")
            strSql.Append("	@NogyoKazei19A, ")
            strSql.Append("	@NogyoKazei19B, ")
            strSql.Append("	@NogyoKazei20A, ")
            strSql.Append("	@NogyoKazei20B, ")
            strSql.Append("	@NogyoKazei21A, ")
            strSql.Append("	@NogyoKazei21B, ")
            strSql.Append("	@NogyoKazei21C, ")
            strSql.Append("	@NogyoKazei22A, ")
            strSql.Append("	@NogyoKazei22B, ")
            strSql.Append("	@NogyoKazei22C, ")
            strSql.Append("	@NogyoKazei23A, ")
            strSql.Append("	@NogyoKazei23B, ")
            strSql.Append("	@NogyoKazei24A, ")
            strSql.Append("	@NogyoKazei24B, ")
            strSql.Append("	@NogyoKazei24C, ")
            strSql.Append("	@NogyoKazei25A, ")
            strSql.Append("	@NogyoKazei25B, ")
            strSql.Append("	@NogyoKazei25C, ")
            strSql.Append("	@NogyoKazei26A, ")
            strSql.Append("	@NogyoKazei26B, ")
            strSql.Append("	@NogyoKazeiName27, ")
            strSql.Append("	@NogyoKazei27A, ")
            strSql.Append("	@NogyoKazei27B, ")
            strSql.Append("	@NogyoKazei27C, ")
            strSql.Append("	@NogyoKazeiName28, ")
            strSql.Append("	@NogyoKazei28A, ")
            strSql.Append("	@NogyoKazei28B, ")
            strSql.Append("	@NogyoKazei28C, ")
            strSql.Append("	@NogyoKazeiName29, ")
            strSql.Append("	@NogyoKazei29A, ")
            strSql.Append("	@NogyoKazei29B, ")
            strSql.Append("	@NogyoKazei29C, ")
            strSql.Append("	@NogyoKazei30A, ")
            strSql.Append("	@NogyoKazei30B, ")
            strSql.Append("	@NogyoKazei30C, ")
            strSql.Append("	@NogyoKazei31A, ")
            strSql.Append("	@NogyoKazei31B, ")
            strSql.Append("	@NogyoKazei31C, ")
            strSql.Append("	@NogyoKazei32A, ")
            strSql.Append("	@NogyoKazei33A, ")
            strSql.Append("	@NogyoKazei34A, ")
            strSql.Append("	@NogyoKazei35A, ")
            strSql.Append("	@NogyoKazei36A, ")
            strSql.Append("	@LastUpdateUserID, ")
            ' getdate() sets LastUpdateTime to the database server's current time when the
            ' statement runs, so any LastUpdateTime value held in the row is not used.
            strSql.Append("	getdate() ")
            strSql.Append(") ")

            ' The SQL is built once and reused for every row; only the parameter values change
            ' between executions.
            Dim sql As String = strSql.ToString
            ''パラメータオブジェクトの生成

            Params.Add("@JimushoID")
            ' Every parameter is created once with a name and no value, the same name-only form
            ' used in the DataSet overload of DeleteInfo. Values are assigned later, per row.
            Params.Add("@NaibuID")
            Params.Add("@NogyoKazei1A")
            Params.Add("@NogyoKazei1B")
            Params.Add("@NogyoKazei1C")
            Params.Add("@NogyoKazei2KajiA")
            Params.Add("@NogyoKazei2KajiC")
            Params.Add("@NogyoKazei2JigyoA")
            Params.Add("@NogyoKazei2JigyoB")
            Params.Add("@NogyoKazei2JigyoC")
            Params.Add("@NogyoKazei3A")
            Params.Add("@NogyoKazei3B")
            Params.Add("@NogyoKazei3C")
            Params.Add("@NogyoKazeiMiseiC")
            Params.Add("@NogyoKazei4A")
            Params.Add("@NogyoKazei4B")
            Params.Add("@NogyoKazei4C")
            Params.Add("@NogyoKazei5A")
            Params.Add("@NogyoKazei6A")
            Params.Add("@NogyoKazei7A")
            Params.Add("@NogyoKazei8A")
            Params.Add("@NogyoKazei8B")
            Params.Add("@NogyoKazei8C")
            Params.Add("@NogyoKazei9A")
            Params.Add("@NogyoKazei9B")
            Params.Add("@NogyoKazei9C")
            Params.Add("@NogyoKazei10A")
            Params.Add("@NogyoKazei10B")
            Params.Add("@NogyoKazei10C")
            Params.Add("@NogyoKazei11A")
            Params.Add("@NogyoKazei11B")
            Params.Add("@NogyoKazei11C")
            Params.Add("@NogyoKazei12A")
            Params.Add("@NogyoKazei12B")
            Params.Add("@NogyoKazei12C")
            Params.Add("@NogyoKazei13A")
            Params.Add("@NogyoKazei13C")
            Params.Add("@NogyoKazei14A")
            Params.Add("@NogyoKazei14C")
            Params.Add("@NogyoKazei15A")
            Params.Add("@NogyoKazei15C")
            Params.Add("@NogyoKazei16A")
            Params.Add("@NogyoKazei16C")
            Params.Add("@NogyoKazei17A")
            Params.Add("@NogyoKazei17B")
            Params.Add("@NogyoKazei17C")
            Params.Add("@NogyoKazei18A")
            Params.Add("@NogyoKazei18C")
            Params.Add("@NogyoKazei19A")
            Params.Add("@NogyoKazei19B")
            Params.Add("@NogyoKazei20A")
            Params.Add("@NogyoKazei20B")
            Params.Add("@NogyoKazei21A")
            Params.Add("@NogyoKazei21B")
            Params.Add("@NogyoKazei21C")
            Params.Add("@NogyoKazei22A")
            Params.Add("@NogyoKazei22B")
            Params.Add("@NogyoKazei22C")
            Params.Add("@NogyoKazei23A")
            Params.Add("@NogyoKazei23B")
            Params.Add("@NogyoKazei24A")
            Params.Add("@NogyoKazei24B")
            Params.Add("@NogyoKazei24C")
            Params.Add("@NogyoKazei25A")
            Params.Add("@NogyoKazei25B")
            Params.Add("@NogyoKazei25C")
            Params.Add("@NogyoKazei26A")
            Params.Add("@NogyoKazei26B")
            Params.Add("@NogyoKazeiName27")
            Params.Add("@NogyoKazei27A")
            Params.Add("@NogyoKazei27B")
            Params.Add("@NogyoKazei27C")
            Params.Add("@NogyoKazeiName28")
            Params.Add("@NogyoKazei28A")
            Params.Add("@NogyoKazei28B")
            Params.Add("@NogyoKazei28C")
            Params.Add("@NogyoKazeiName29")
            Params.Add("@NogyoKazei29A")
            Params.Add("@NogyoKazei29B")
            Params.Add("@NogyoKazei29C")
            Params.Add("@NogyoKazei30A")
            Params.Add("@NogyoKazei30B")
            Params.Add("@NogyoKazei30C")
            Params.Add("@NogyoKazei31A")
            Params.Add("@NogyoKazei31B")
            Params.Add("@NogyoKazei31C")
            Params.Add("@NogyoKazei32A")
            Params.Add("@NogyoKazei33A")
            Params.Add("@NogyoKazei34A")
            Params.Add("@NogyoKazei35A")
            Params.Add("@NogyoKazei36A")
            Params.Add("@LastUpdateUserID")

            '登録処理実行 
            Dim Row As DataRow
            ' cnt stays 0 when the table has no rows, and in that case no INSERT runs.
            Dim cnt As Integer = 0
            ' If ds has no T_ShzNogyoKazei table, the lookup yields Nothing and the loop raises an
            ' exception. Rows are taken regardless of RowState, so a row marked Deleted makes the
            ' field reads below raise an exception, and unchanged rows are inserted again as well.
            For Each Row In ds.Tables("T_ShzNogyoKazei").Rows()
                ''パラメータの設定

                Params.Items("@JimushoID").Value = JimushoID
                ' The key comes from the arguments on every pass. Example: a DataSet selected for
                ' NaibuID 5 and passed here with NaibuID 6 writes all of its rows under NaibuID 6.
                Params.Items("@NaibuID").Value = NaibuID
                ' Each value is copied as Object from the row column of the same name, so DBNull
                ' values pass through unchanged. A row lacking one of these columns raises an
                ' exception at that lookup, and no INSERT runs for that row.
                Params.Items("@NogyoKazei1A").Value = Row("NogyoKazei1A")
                Params.Items("@NogyoKazei1B").Value = Row("NogyoKazei1B")
                Params.Items("@NogyoKazei1C").Value = Row("NogyoKazei1C")
                Params.Items("@NogyoKazei2KajiA").Value = Row("NogyoKazei2KajiA")
                Params.Items("@NogyoKazei2KajiC").Value = Row("NogyoKazei2KajiC")
                Params.Items("@NogyoKazei2JigyoA").Value = Row("NogyoKazei2JigyoA")
                Params.Items("@NogyoKazei2JigyoB").Value = Row("NogyoKazei2JigyoB")
                Params.Items("@NogyoKazei2JigyoC").Value = Row("NogyoKazei2JigyoC")
                Params.Items("@NogyoKazei3A").Value = Row("NogyoKazei3A")
                Params.Items("@NogyoKazei3B").Value = Row("NogyoKazei3B")
                Params.Items("@NogyoKazei3C").Value = Row("NogyoKazei3C")
                Params.Items("@NogyoKazeiMiseiC").Value = Row("NogyoKazeiMiseiC")
                Params.Items("@NogyoKazei4A").Value = Row("NogyoKazei4A")
                Params.Items("@NogyoKazei4B").Value = Row("NogyoKazei4B")
                Params.Items("@NogyoKazei4C").Value = Row("NogyoKazei4C")
                Params.Items("@NogyoKazei5A").Value = Row("NogyoKazei5A")
                Params.Items("@NogyoKazei6A").Value = Row("NogyoKazei6A")
                Params.Items("@NogyoKazei7A").Value = Row("NogyoKazei7A")
                Params.Items("@NogyoKazei8A").Value = Row("NogyoKazei8A")
                Params.Items("@NogyoKazei8B").Value = Row("NogyoKazei8B")
                Params.Items("@NogyoKazei8C").Value = Row("NogyoKazei8C")
                Params.Items("@NogyoKazei9A").Value = Row("NogyoKazei9A")
                Params.Items("@NogyoKazei9B").Value = Row("NogyoKazei9B")
                Params.Items("@NogyoKazei9C").Value = Row("NogyoKazei9C")
                Params.Items("@NogyoKazei10A").Value = Row("NogyoKazei10A")
                Params.Items("@NogyoKazei10B").Value = Row("NogyoKazei10B")
                Params.Items("@NogyoKazei10C").Value = Row("NogyoKazei10C")
                Params.Items("@NogyoKazei11A").Value = Row("NogyoKazei11A")
                Params.Items("@NogyoKazei11B").Value = Row("NogyoKazei11B")
                Params.Items("@NogyoKazei11C").Value = Row("NogyoKazei11C")
                Params.Items("@NogyoKazei12A").Value = Row("NogyoKazei12A")
                Params.Items("@NogyoKazei12B").Value = Row("NogyoKazei12B")
                Params.Items("@NogyoKazei12C").Value = Row("NogyoKazei12C")
                Params.Items("@NogyoKazei13A").Value = Row("NogyoKazei13A")
                Params.Items("@NogyoKazei13C").Value = Row("NogyoKazei13C")
                Params.Items("@NogyoKazei14A").Value = Row("NogyoKazei14A")
                Params.Items("@NogyoKazei14C").Value = Row("NogyoKazei14C")
                Params.Items("@NogyoKazei15A").Value = Row("NogyoKazei15A")
                Params.Items("@NogyoKazei15C").Value = Row("NogyoKazei15C")
                Params.Items("@NogyoKazei16A").Value = Row("NogyoKazei16A")
                Params.Items("@NogyoKazei16C").Value = Row("NogyoKazei16C")
                Params.Items("@NogyoKazei17A").Value = Row("NogyoKazei17A")
                Params.Items("@NogyoKazei17B").Value = Row("NogyoKazei17B")
                Params.Items("@NogyoKazei17C").Value = Row("NogyoKazei17C")
                Params.Items("@NogyoKazei18A").Value = Row("NogyoKazei18A")
                Params.Items("@NogyoKazei18C").Value = Row("NogyoKazei18C")
                Params.Items("@NogyoKazei19A").Value = Row("NogyoKazei19A")
                Params.Items("@NogyoKazei19B").Value = Row("NogyoKazei19B")
                Params.Items("@NogyoKazei20A").Value = Row("NogyoKazei20A")
                Params.Items("@NogyoKazei20B").Value = Row("NogyoKazei20B")
                Params.Items("@NogyoKazei21A").Value = Row("NogyoKazei21A")
                Params.Items("@NogyoKazei21B").Value = Row("NogyoKazei21B")
                Params.Items("@NogyoKazei21C").Value = Row("NogyoKazei21C")
                Params.Items("@NogyoKazei22A").Value = Row("NogyoKazei22A")
                Params.Items("@NogyoKazei22B").Value = Row("NogyoKazei22B")
                Params.Items("@NogyoKazei22C").Value = Row("NogyoKazei22C")
                Params.Items("@NogyoKazei23A").Value = Row("NogyoKazei23A")
                Params.Items("@NogyoKazei23B").Value = Row("NogyoKazei23B")
                Params.Items("@NogyoKazei24A").Value = Row("NogyoKazei24A")
                Params.Items("@NogyoKazei24B").Value = Row("NogyoKazei24B")
                Params.Items("@NogyoKazei24C").Value = Row("NogyoKazei24C")
                Params.Items("@NogyoKazei25A").Value = Row("NogyoKazei25A")
                Params.Items("@NogyoKazei25B").Value = Row("NogyoKazei25B")
                Params.Items("@NogyoKazei25C").Value = Row("NogyoKazei25C")
                Params.Items("@NogyoKazei26A").Value = Row("NogyoKazei26A")
                Params.Items("@NogyoKazei26B").Value = Row("NogyoKazei26B")
                Params.Items("@NogyoKazeiName27").Value = Row("NogyoKazeiName27")
                Params.Items("@NogyoKazei27A").Value = Row("NogyoKazei27A")
                Params.Items("@NogyoKazei27B").Value = Row("NogyoKazei27B")
                Params.Items("@NogyoKazei27C").Value = Row("NogyoKazei27C")
                Params.Items("@NogyoKazeiName28").Value = Row("NogyoKazeiName28")
                Params.Items("@NogyoKazei28A").Value = Row("NogyoKazei28A")
                Params.Items("@NogyoKazei28B").Value = Row("NogyoKazei28B")
                Params.Items("@NogyoKazei28C").Value = Row("NogyoKazei28C")
                Params.Items("@NogyoKazeiName29").Value = Row("NogyoKazeiName29")
                Params.Items("@NogyoKazei29A").Value = Row("NogyoKazei29A")
                Params.Items("@NogyoKazei29B").Value = Row("NogyoKazei29B")
                Params.Items("@NogyoKazei29C").Value = Row("NogyoKazei29C")
                Params.Items("@NogyoKazei30A").Value = Row("NogyoKazei30A")
                Params.Items("@NogyoKazei30B").Value = Row("NogyoKazei30B")
                Params.Items("@NogyoKazei30C").Value = Row("NogyoKazei30C")
                Params.Items("@NogyoKazei31A").Value = Row("NogyoKazei31A")
                Params.Items("@NogyoKazei31B").Value = Row("NogyoKazei31B")
                Params.Items("@NogyoKazei31C").Value = Row("NogyoKazei31C")
                Params.Items("@NogyoKazei32A").Value = Row("NogyoKazei32A")
                Params.Items("@NogyoKazei33A").Value = Row("NogyoKazei33A")
                Params.Items("@NogyoKazei34A").Value = Row("NogyoKazei34A")
                Params.Items("@NogyoKazei35A").Value = Row("NogyoKazei35A")
                Params.Items("@NogyoKazei36A").Value = Row("NogyoKazei36A")
                ' LastUpdateUserID is read from the row, not from an argument, so the caller has
                ' to set it on every row before calling.
                Params.Items("@LastUpdateUserID").Value = Row("LastUpdateUserID")

                ' As in the other methods, con selects the ExecInsert overload. Passing both con
                ' and trans puts all the row inserts under the caller's transaction, so a failure
                ' partway through can be rolled back by the caller.
                If con Is Nothing Then
                    cnt += ExecInsert(sql, Params, DataVersion)
                Else
                    cnt += ExecInsert(con, trans, sql, Params, DataVersion)
                End If
            Next
            ' Example: a table with three rows, each reported as one insert, returns 3.
            Return cnt

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Serves as the GetDataSet factory for SelectInfo and returns a new DataSet on every call.
    ''' That DataSet holds one table named T_ShzNogyoKazei, with no columns or keys defined here.
    ''' The name must stay equal to the one that DeleteInfo and InsertInfo look up, or DataSets from
    ''' SelectInfo cannot be passed back to them.
    ''' </summary>
    Private Function GetShzNogyoKazei() As DataSet
        Try

            Dim ds As New DataSet
            ds.Tables.Add("T_ShzNogyoKazei")
            Return ds

        Catch ex As Exception
            Throw ex
        End Try

    End Function
End Class
