' Reads and writes the rows of table M_CmmKomonsakiEigyoSeiseki through parameterised SQL that is
' built in StringBuilder and run by the Exec methods inherited from DacBase. The select methods
' return DataSets whose table comes from GetShzKomonsakiEigyoSeiseki. The Insert and DataSet-based
' Delete methods read their rows from a table of that same name, so a DataSet from a select can be
' handed back to them. Every public method builds a fresh SQL string and ParameterCollection on
' each call, so the instance holds no per-call state. Each method then chooses between two Exec
' overloads: one that uses the caller's connection and transaction, and one that takes no
' connection. Rows are addressed by JimushoID and NaibuID, and by Kisu when a single row is meant.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' The data-access class behind ShzDacInterface. Apart from the TableName constant it keeps no
''' fields, so one instance can serve any number of calls. Its methods differ only in the SQL text
''' and in where parameter values come from: arguments, DataSet rows or the server clock.
''' </summary>
<ClassVersion("10.2.1")>
Public Class ShzKomonsakiEigyoSeisekiDac
    Inherits DacBase
    Implements ShzDacInterface
    ''' <summary>
    ''' Used both as the SQL target and as the DataTable name looked up in ds.Tables. Renaming it
    ''' therefore changes the table the statements hit and the table name callers' DataSets must
    ''' carry.
    ''' </summary>
    Private Const TableName As String = "M_CmmKomonsakiEigyoSeiseki"
    ''' <summary>
    ''' Returns a fixed identifier required by ShzDacInterface. Nothing in this class reads it.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzKomonsakiEigyoSeisekiData"
        End Get
    End Property
    ''' <summary>
    ''' Passed by all three select methods to ExecSelect. It creates an empty DataSet with one table
    ''' named TableName, which is the name InsertInfo and the DataSet overload of DeleteInfo later
    ''' look for.
    ''' </summary>
    Private Function GetShzKomonsakiEigyoSeiseki() As DataSet
        Try
            Dim ds As New DataSet
            ds.Tables.Add(TableName)
            Return ds
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Removes every row that matches the JimushoID and NaibuID pair, whatever its Kisu. The whole
    ''' set goes in one statement rather than row by row. The Integer from ExecDelete is returned
    ''' unchanged, and dataVersion is passed through untouched.
    ''' </summary>
    Public Function DeleteInfo(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        Try
            Dim sql As New StringBuilder
            Dim prmList As New ParameterCollection
            '=========================================================
            'SQL
            '=========================================================
            With sql
                .Append("DELETE FROM ")
                ' The spaces padded around the table name keep "FROM" and "WHERE" apart from it.
                ' Dropping them would fuse the tokens into invalid SQL.
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")

            End With

            '=========================================================
            'パラメータ設定
            '=========================================================
            With prmList
                ' Values are bound at creation time because this statement runs once. The DataSet
                ' overload below instead adds the names empty and fills them per row.
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            'SQL実行
            If con Is Nothing Then
                ' With no connection, the overload without con and trans is used. The transaction
                ' is forwarded only alongside a connection, so a trans given without con has no
                ' effect here.
                Return ExecDelete(sql.ToString, prmList, dataVersion)
            Else
                Return ExecDelete(con, trans, sql.ToString, prmList, dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Deletes one key per DataRow, using JimushoID, NaibuID and Kisu. The three key values are
    ''' read from each row itself, not from arguments. The result is the sum of the Integers
    ''' returned by each ExecDelete call.
    ''' </summary>
    Public Function DeleteInfo(ByVal ds As DataSet,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Try
            Dim sql As New StringBuilder
            Dim prmList As New ParameterCollection
            '=========================================================
            'SQL
            '=========================================================
            With sql
                .Append("DELETE FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID AND ")
                .Append("    Kisu=@Kisu ")
            End With

            '=========================================================
            'パラメータ設定
            '=========================================================
            With prmList
                ' Only the names are registered here. The same three parameter objects are reused
                ' for every row, and their values are overwritten inside the loop.
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@Kisu")
            End With

            'SQL実行
            Dim ret As Integer = 0
            ' ds must contain a table named TableName, and each row must have the JimushoID,
            ' NaibuID and Kisu columns. Any exception this raises is caught and rethrown. An empty
            ' table runs no statement and returns 0.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                With prmList
                    ' Each iteration replaces all three values before executing. This means no
                    ' value from the previous row can leak into the next statement.
                    .Items("@JimushoID").Value = dr("JimushoID")
                    .Items("@NaibuID").Value = dr("NaibuID")
                    .Items("@Kisu").Value = dr("Kisu")
                End With
                If con Is Nothing Then
                    ' Results are accumulated, so two rows whose calls each return 1 give a total
                    ' of 2. Every row goes through the same branch, because con does not change
                    ' inside the loop.
                    ret += ExecDelete(sql.ToString, prmList, dataVersion)
                Else
                    ret += ExecDelete(con, trans, sql.ToString, prmList, dataVersion)
                End If
            Next dr

            Return ret
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Inserts one row per DataRow in ds.Tables(TableName). The JimushoID and NaibuID arguments are
    ''' stamped onto every inserted row, while all other values come from the DataRow. The result is
    ''' the sum of the Integers returned by ExecInsert.
    ''' </summary>
    Public Function InsertInfo(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                               ByVal ds As DataSet,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        Try
            Dim sql As New StringBuilder
            Dim prmList As New ParameterCollection
            '=========================================================
            'SQL
            '=========================================================
            With sql
                ' INSERT pairs columns with VALUES entries by position. The column list here and
                ' the VALUES list below must therefore stay in the same order and have the same
                ' length. Adding a column means editing both lists, the parameter registration,
                ' the row mapping and the three SELECT lists.
                .AppendFormat("INSERT INTO {0} ( ", TableName)
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Kisu, ")
                .Append("    KishuHiduke, ")
                .Append("    KimatsuHiduke, ")
                .Append("    Uriagedaka, ")
                .Append("    UriageSorieki, ")
                .Append("    EigyoRieki, ")
                .Append("    YakuinHoshu, ")
                .Append("    KeijoRieki, ")
                .Append("    ZeibikimaeTokirieki, ")
                .Append("    KazeiShotoku, ")
                .Append("    HojinzeiShotokuzei, ")
                .Append("    Juminzei, ")
                .Append("    Jigyozei, ")
                .Append("    Shohizei, ")
                .Append("    KurikoshiKessonkin, ")
                .Append("    ShisanTotal, ")
                .Append("    FusaiTotal, ")
                .Append("    ShihonTotal, ")
                .Append("    Shihonkin, ")
                .Append("    Jugyoinsu, ")
                .Append("    KazeiKbn, ")
                .Append("    JigyoKbn1, ")
                .Append("    JigyoKbn2, ")
                .Append("    JigyoKbn3, ")
                .Append("    JigyoKbn4, ")
                .Append("    JigyoKbn5, ")
                .Append("    KazeiUriage, ")
                .Append("    KamikiKazeiUriage, ")
                .Append("    KamikiKyuyoShiharaiGaku, ")
                .Append("    KariukeShohizei, ")
                .Append("    KazeiShiire, ")
                .Append("    Setsubitoshi, ")
                .Append("    KaribaraiShohizei, ")
                .Append("    ZeigakuHonsoku, ")
                .Append("    Zeigakukani, ")
                .Append("    TokkiJiko, ")
                .Append("    JigyoKbn6, ")
                ' RowVersion is not in this list, although the selects read it, so its value on
                ' insert is left to the database. LastUpdateTime is listed but has no parameter.
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append(")VALUES( ")
                .Append("    @JimushoID, ")
                .Append("    @NaibuID, ")
                .Append("    @Kisu, ")
                .Append("    @KishuHiduke, ")
                .Append("    @KimatsuHiduke, ")
                .Append("    @Uriagedaka, ")
                .Append("    @UriageSorieki, ")
                .Append("    @EigyoRieki, ")
                .Append("    @YakuinHoshu, ")
                .Append("    @KeijoRieki, ")
                .Append("    @ZeibikimaeTokirieki, ")
                .Append("    @KazeiShotoku, ")
                .Append("    @HojinzeiShotokuzei, ")
                .Append("    @Juminzei, ")
                .Append("    @Jigyozei, ")
                .Append("    @Shohizei, ")
                .Append("    @KurikoshiKessonkin, ")
                .Append("    @ShisanTotal, ")
                .Append("    @FusaiTotal, ")
                .Append("    @ShihonTotal, ")
                .Append("    @Shihonkin, ")
                .Append("    @Jugyoinsu, ")
                .Append("    @KazeiKbn, ")
                .Append("    @JigyoKbn1, ")
                .Append("    @JigyoKbn2, ")
                .Append("    @JigyoKbn3, ")
                .Append("    @JigyoKbn4, ")
                .Append("    @JigyoKbn5, ")
                .Append("    @KazeiUriage, ")
                .Append("    @KamikiKazeiUriage, ")
                .Append("    @KamikiKyuyoShiharaiGaku, ")
                .Append("    @KariukeShohizei, ")
                .Append("    @KazeiShiire, ")
                .Append("    @Setsubitoshi, ")
                .Append("    @KaribaraiShohizei, ")
                .Append("    @ZeigakuHonsoku, ")
                .Append("    @Zeigakukani, ")
                .Append("    @TokkiJiko, ")
                .Append("    @JigyoKbn6, ")
                .Append("    @LastUpdateUserID, ")
                ' LastUpdateTime is taken from the database server's clock at execution time. Any
                ' LastUpdateTime column in the DataRow is ignored.
                .Append("    getdate() ")
                .Append(") ")

            End With

            '=========================================================
            'パラメータ設定
            '=========================================================
            With prmList
                ' There is one name for every VALUES placeholder except LastUpdateTime, which
                ' getdate() fills. A placeholder without a matching name here would fail when the
                ' statement runs.
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@Kisu")
                .Add("@KishuHiduke")
                .Add("@KimatsuHiduke")
                .Add("@Uriagedaka")
                .Add("@UriageSorieki")
                .Add("@EigyoRieki")
                .Add("@YakuinHoshu")
                .Add("@KeijoRieki")
                .Add("@ZeibikimaeTokirieki")
                .Add("@KazeiShotoku")
                .Add("@HojinzeiShotokuzei")
                .Add("@Juminzei")
                .Add("@Jigyozei")
                .Add("@Shohizei")
                .Add("@KurikoshiKessonkin")
                .Add("@ShisanTotal")
                .Add("@FusaiTotal")
                .Add("@ShihonTotal")
                .Add("@Shihonkin")
                .Add("@Jugyoinsu")
                .Add("@KazeiKbn")
                .Add("@JigyoKbn1")
                .Add("@JigyoKbn2")
                .Add("@JigyoKbn3")
                .Add("@JigyoKbn4")
                .Add("@JigyoKbn5")
                .Add("@KazeiUriage")
                .Add("@KamikiKazeiUriage")
                .Add("@KamikiKyuyoShiharaiGaku")
                .Add("@KariukeShohizei")
                .Add("@KazeiShiire")
                .Add("@Setsubitoshi")
                .Add("@KaribaraiShohizei")
                .Add("@ZeigakuHonsoku")
                .Add("@Zeigakukani")
                .Add("@TokkiJiko")
                .Add("@JigyoKbn6")
                .Add("@LastUpdateUserID")
            End With

            'SQL実行
            Dim ret As Integer = 0
            ' The same precondition as the DataSet delete applies: the table must exist and carry
            ' every column read below. An empty table inserts nothing and returns 0.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                With prmList
                    ' The key values come from the arguments, not from dr. A row read for one
                    ' JimushoID and NaibuID can therefore be inserted under another pair by
                    ' passing different arguments.
                    .Items("@JimushoID").Value = jimushoID
                    .Items("@NaibuID").Value = naibuID
                    ' Kisu is the only key part taken from the row. Two rows with the same Kisu
                    ' yield two inserts under the same JimushoID and NaibuID pair.
                    .Items("@Kisu").Value = dr("Kisu")
                    .Items("@KishuHiduke").Value = dr("KishuHiduke")
                    .Items("@KimatsuHiduke").Value = dr("KimatsuHiduke")
                    .Items("@Uriagedaka").Value = dr("Uriagedaka")
                    .Items("@UriageSorieki").Value = dr("UriageSorieki")
                    .Items("@EigyoRieki").Value = dr("EigyoRieki")
                    .Items("@YakuinHoshu").Value = dr("YakuinHoshu")
                    .Items("@KeijoRieki").Value = dr("KeijoRieki")
                    .Items("@ZeibikimaeTokirieki").Value = dr("ZeibikimaeTokirieki")
                    .Items("@KazeiShotoku").Value = dr("KazeiShotoku")
                    .Items("@HojinzeiShotokuzei").Value = dr("HojinzeiShotokuzei")
                    .Items("@Juminzei").Value = dr("Juminzei")
                    .Items("@Jigyozei").Value = dr("Jigyozei")
                    .Items("@Shohizei").Value = dr("Shohizei")
                    .Items("@KurikoshiKessonkin").Value = dr("KurikoshiKessonkin")
                    .Items("@ShisanTotal").Value = dr("ShisanTotal")
                    .Items("@FusaiTotal").Value = dr("FusaiTotal")
                    .Items("@ShihonTotal").Value = dr("ShihonTotal")
                    .Items("@Shihonkin").Value = dr("Shihonkin")
                    .Items("@Jugyoinsu").Value = dr("Jugyoinsu")
                    .Items("@KazeiKbn").Value = dr("KazeiKbn")
                    .Items("@JigyoKbn1").Value = dr("JigyoKbn1")
                    .Items("@JigyoKbn2").Value = dr("JigyoKbn2")
                    .Items("@JigyoKbn3").Value = dr("JigyoKbn3")
                    .Items("@JigyoKbn4").Value = dr("JigyoKbn4")
                    .Items("@JigyoKbn5").Value = dr("JigyoKbn5")
                    .Items("@KazeiUriage").Value = dr("KazeiUriage")
                    .Items("@KamikiKazeiUriage").Value = dr("KamikiKazeiUriage")
                    .Items("@KamikiKyuyoShiharaiGaku").Value = dr("KamikiKyuyoShiharaiGaku")
                    .Items("@KariukeShohizei").Value = dr("KariukeShohizei")
                    .Items("@KazeiShiire").Value = dr("KazeiShiire")
                    .Items("@Setsubitoshi").Value = dr("Setsubitoshi")
                    .Items("@KaribaraiShohizei").Value = dr("KaribaraiShohizei")
                    .Items("@ZeigakuHonsoku").Value = dr("ZeigakuHonsoku")
                    .Items("@Zeigakukani").Value = dr("Zeigakukani")
                    .Items("@TokkiJiko").Value = dr("TokkiJiko")
                    .Items("@JigyoKbn6").Value = dr("JigyoKbn6")
                    ' The updating user is read from each row, not passed as an argument as in
                    ' UpdateInfoShohizei. The caller must set LastUpdateUserID on every row before
                    ' inserting.
                    .Items("@LastUpdateUserID").Value = dr("LastUpdateUserID")
                End With
                If con Is Nothing Then
                    ' Every row's result is added to ret. If one insert throws, rows already
                    ' processed have been executed, and whether they persist depends on the
                    ' transaction passed in, if any.
                    ret += ExecInsert(sql.ToString, prmList, dataVersion)
                Else
                    ret += ExecInsert(con, trans, sql.ToString, prmList, dataVersion)
                End If
            Next dr

            Return ret
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Returns every row for the JimushoID and NaibuID pair, across all Kisu values. The row set is
    ''' given no order. The returned DataSet is produced by ExecSelect using
    ''' GetShzKomonsakiEigyoSeiseki.
    ''' </summary>
    Public Function SelectInfo(ByVal jimushoID As String,
                               ByVal naibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo
        Try
            Dim sql As New StringBuilder
            Dim prmList As New ParameterCollection
            '=========================================================
            'SQL
            '=========================================================
            With sql
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Kisu, ")
                .Append("    KishuHiduke, ")
                .Append("    KimatsuHiduke, ")
                .Append("    Uriagedaka, ")
                .Append("    UriageSorieki, ")
                .Append("    EigyoRieki, ")
                .Append("    YakuinHoshu, ")
                .Append("    KeijoRieki, ")
                .Append("    ZeibikimaeTokirieki, ")
                .Append("    KazeiShotoku, ")
                .Append("    HojinzeiShotokuzei, ")
                .Append("    Juminzei, ")
                .Append("    Jigyozei, ")
                .Append("    Shohizei, ")
                .Append("    KurikoshiKessonkin, ")
                .Append("    ShisanTotal, ")
                .Append("    FusaiTotal, ")
                .Append("    ShihonTotal, ")
                .Append("    Shihonkin, ")
                .Append("    Jugyoinsu, ")
                .Append("    KazeiKbn, ")
                .Append("    JigyoKbn1, ")
                .Append("    JigyoKbn2, ")
                .Append("    JigyoKbn3, ")
                .Append("    JigyoKbn4, ")
                .Append("    JigyoKbn5, ")
                .Append("    KazeiUriage, ")
                .Append("    KamikiKazeiUriage, ")
                .Append("    KamikiKyuyoShiharaiGaku, ")
                .Append("    KariukeShohizei, ")
                .Append("    KazeiShiire, ")
                .Append("    Setsubitoshi, ")
                .Append("    KaribaraiShohizei, ")
                .Append("    ZeigakuHonsoku, ")
                .Append("    Zeigakukani, ")
                .Append("    TokkiJiko, ")
                .Append("    JigyoKbn6, ")
                ' RowVersion is read here although InsertInfo does not write it. The same column
                ' list is repeated in SelectKisuInfo and SelectKikanInfo, and changing one without
                ' the others makes the three result shapes differ.
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                ' The leading and trailing spaces separate the table name from "FROM" and "WHERE",
                ' the same as in the other statements.
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID ")

            End With

            'パラメータ設定
            With prmList
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            'SQL実行
            If con Is Nothing Then
                ' AddressOf hands GetShzKomonsakiEigyoSeiseki to ExecSelect as a delegate rather
                ' than calling it here. The same delegate is used in both branches and in the two
                ' other select methods.
                Return ExecSelect(sql.ToString, prmList, AddressOf GetShzKomonsakiEigyoSeiseki, dataVersion)
            Else
                Return ExecSelect(con, trans, sql.ToString, prmList, AddressOf GetShzKomonsakiEigyoSeiseki, dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Narrows SelectInfo to a single Kisu by adding it to the WHERE clause. Otherwise it has the
    ''' same column list, delegate and connection branch.
    ''' </summary>
    Public Function SelectKisuInfo(ByVal jimushoID As String,
                                   ByVal naibuID As Integer,
                                   ByVal kisu As Integer,
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                   Optional ByVal dataVersion As Integer = 0) As DataSet
        Try
            Dim sql As New StringBuilder
            Dim prmList As New ParameterCollection
            '=========================================================
            'SQL
            '=========================================================
            With sql
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Kisu, ")
                .Append("    KishuHiduke, ")
                .Append("    KimatsuHiduke, ")
                .Append("    Uriagedaka, ")
                .Append("    UriageSorieki, ")
                .Append("    EigyoRieki, ")
                .Append("    YakuinHoshu, ")
                .Append("    KeijoRieki, ")
                .Append("    ZeibikimaeTokirieki, ")
                .Append("    KazeiShotoku, ")
                .Append("    HojinzeiShotokuzei, ")
                .Append("    Juminzei, ")
                .Append("    Jigyozei, ")
                .Append("    Shohizei, ")
                .Append("    KurikoshiKessonkin, ")
                .Append("    ShisanTotal, ")
                .Append("    FusaiTotal, ")
                .Append("    ShihonTotal, ")
                .Append("    Shihonkin, ")
                .Append("    Jugyoinsu, ")
                .Append("    KazeiKbn, ")
                .Append("    JigyoKbn1, ")
                .Append("    JigyoKbn2, ")
                .Append("    JigyoKbn3, ")
                .Append("    JigyoKbn4, ")
                .Append("    JigyoKbn5, ")
                .Append("    KazeiUriage, ")
                .Append("    KamikiKazeiUriage, ")
                .Append("    KamikiKyuyoShiharaiGaku, ")
                .Append("    KariukeShohizei, ")
                .Append("    KazeiShiire, ")
                .Append("    Setsubitoshi, ")
                .Append("    KaribaraiShohizei, ")
                .Append("    ZeigakuHonsoku, ")
                .Append("    Zeigakukani, ")
                .Append("    TokkiJiko, ")
                .Append("    JigyoKbn6, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID AND ")
                ' With the full key given, this returns at most the rows that share JimushoID,
                ' NaibuID and Kisu. An unmatched Kisu gives a result with no rows rather than an
                ' error.
                .Append("    Kisu=@Kisu ")

            End With

            'パラメータ設定
            With prmList
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
                ' kisu is bound as an Integer, just as NaibuID is bound from an Integer argument.
                .Add("@Kisu", kisu)
            End With

            'SQL実行
            If con Is Nothing Then
                Return ExecSelect(sql.ToString, prmList, AddressOf GetShzKomonsakiEigyoSeiseki, dataVersion)
            Else
                Return ExecSelect(con, trans, sql.ToString, prmList, AddressOf GetShzKomonsakiEigyoSeiseki, dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Selects the rows for the JimushoID and NaibuID pair whose KishuHiduke falls on the same
    ''' calendar day as fromJigyoNendo. Style 111 converts KishuHiduke to the text yyyy/mm/dd, and
    ''' converting that back to DATETIME drops the time of day before the comparison.
    ''' </summary>
    Public Function SelectKikanInfo(ByVal jimushoID As String,
                                    ByVal naibuID As Integer,
                                    ByVal fromJigyoNendo As Date,
                                    Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                    Optional ByVal dataVersion As Integer = 0) As DataSet
        Try
            Dim sql As New StringBuilder
            Dim prmList As New ParameterCollection
            '=========================================================
            'SQL
            '=========================================================
            With sql
                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Kisu, ")
                .Append("    KishuHiduke, ")
                .Append("    KimatsuHiduke, ")
                .Append("    Uriagedaka, ")
                .Append("    UriageSorieki, ")
                .Append("    EigyoRieki, ")
                .Append("    YakuinHoshu, ")
                .Append("    KeijoRieki, ")
                .Append("    ZeibikimaeTokirieki, ")
                .Append("    KazeiShotoku, ")
                .Append("    HojinzeiShotokuzei, ")
                .Append("    Juminzei, ")
                .Append("    Jigyozei, ")
                .Append("    Shohizei, ")
                .Append("    KurikoshiKessonkin, ")
                .Append("    ShisanTotal, ")
                .Append("    FusaiTotal, ")
                .Append("    ShihonTotal, ")
                .Append("    Shihonkin, ")
                .Append("    Jugyoinsu, ")
                .Append("    KazeiKbn, ")
                .Append("    JigyoKbn1, ")
                .Append("    JigyoKbn2, ")
                .Append("    JigyoKbn3, ")
                .Append("    JigyoKbn4, ")
                .Append("    JigyoKbn5, ")
                .Append("    KazeiUriage, ")
                .Append("    KamikiKazeiUriage, ")
                .Append("    KamikiKyuyoShiharaiGaku, ")
                .Append("    KariukeShohizei, ")
                .Append("    KazeiShiire, ")
                .Append("    Setsubitoshi, ")
                .Append("    KaribaraiShohizei, ")
                .Append("    ZeigakuHonsoku, ")
                .Append("    Zeigakukani, ")
                .Append("    TokkiJiko, ")
                .Append("    JigyoKbn6, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM ")
                .AppendFormat(" {0} ", TableName)
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID AND ")
                ' Because only the column side is truncated, a stored KishuHiduke with any time of
                ' day matches a parameter at midnight of that day. A fromJigyoNendo that carries a
                ' time of day matches no row at all.
                .Append("    CONVERT(DATETIME, CONVERT(VARCHAR(10), KishuHiduke, 111), 111)=@FromJigyoNendo ")

            End With

            'パラメータ設定
            With prmList
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
                ' The Date argument is bound as-is, so the caller must strip the time part for the
                ' comparison above to find rows.
                .Add("@FromJigyoNendo", fromJigyoNendo)
            End With

            'SQL実行
            If con Is Nothing Then
                Return ExecSelect(sql.ToString, prmList, AddressOf GetShzKomonsakiEigyoSeiseki, dataVersion)
            Else
                Return ExecSelect(con, trans, sql.ToString, prmList, AddressOf GetShzKomonsakiEigyoSeiseki, dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' [M_CmmKomonsakiEigyoSeiseki]消費税を更新する
    ''' </summary>
    Public Function UpdateInfoShohizei(ByVal jimushoID As String,
                                       ByVal naibuID As Integer,
                                       ByVal kisu As Integer,
                                       ByVal shohizei As Object,
                                       ByVal userID As String,
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                       Optional ByVal dataVersion As Integer = 0) As Integer
        ' Updates only Shohizei and the two audit columns of the row keyed by JimushoID, NaibuID
        ' and Kisu. An unmatched key updates nothing. The Integer from ExecUpdate is returned
        ' unchanged.
        Try
            Dim sql As New StringBuilder
            Dim prmList As New ParameterCollection
            '=========================================================
            'SQL
            '=========================================================
            With sql
                .Append("UPDATE ")
                .AppendFormat(" {0} ", TableName)
                ' This is a reference check against DBNull.Value. Only that exact value writes SQL
                ' NULL, and a Nothing argument falls to the parameter branch.
                If shohizei Is DBNull.Value Then
                    .Append("SET Shohizei = NULL, ")
                Else
                    .Append("SET Shohizei = @Shohizei, ")
                End If
                ' LastUpdateUserID comes from the userID argument, while LastUpdateTime comes from
                ' the server clock. Both are rewritten on every call, even when Shohizei is
                ' unchanged.
                .Append("LastUpdateUserID = @UserID, ")
                .Append("LastUpdateTime = GETDATE() ")
                .Append("WHERE ")
                .Append("    JimushoID=@JimushoID AND ")
                .Append("    NaibuID=@NaibuID AND ")
                .Append("    Kisu=@Kisu")
            End With

            '=========================================================
            'パラメータ設定
            '=========================================================
            With prmList
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
                .Add("@Kisu", kisu)
                ' This must mirror the condition that chose the SET text. The NULL path has no
                ' @Shohizei placeholder, and the parameter path needs the name registered, so
                ' changing one test without the other makes the two disagree.
                If shohizei IsNot DBNull.Value Then
                    ' Before binding, the value goes through NullReplace.NDec and then
                    ' DecimalUtil.CutDecimal, with an upper bound of 9999999999999 and a lower
                    ' bound of -9999999999999.
                    .Add("@Shohizei", Jalnorex.Ixvorio.Framework.Library.DecimalUtil.CutDecimal(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(shohizei), 9999999999999D, -9999999999999D))
                End If
                .Add("@UserID", userID)
            End With

            'SQL実行
            If con Is Nothing Then
                ' The same connection rule as elsewhere applies: trans is forwarded only together
                ' with a non-Nothing con.
                Return ExecUpdate(sql.ToString, prmList, dataVersion)
            Else
                Return ExecUpdate(con, trans, sql.ToString, prmList, dataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
