' Data-access classes, one per table, that read, insert and delete rows keyed by a JimushoID and
' NaibuID pair. Each class inherits DacBase, implements ShzDacInterface, and pairs its TableName
' constant with a typed dataset whose class name TypeDataSetId returns. SelectInfo builds a select
' from a new typed dataset, the two key parameters and the table name, then has ExecSelect obtain
' its result dataset through the GetResultDataSet delegate. InsertInfo and the DataSet overload of
' DeleteInfo run one statement per table row and sum the returned counts, while the key overload
' of DeleteInfo issues a single delete. Every method uses the caller's connection and transaction
' when con is given, and otherwise calls the DacBase overload that takes no connection; the five
' classes differ only in table and dataset names.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library

#Region "【 ShzV272Fhyo1Ippan 】"
''' <summary>
''' Reads, inserts and deletes rows of T_ShzV272Fhyo1Ippan for one JimushoID and NaibuID pair, using
''' the ShzV272Fhyo1IppanData typed dataset; the classes below repeat this shape for their own
''' tables.
''' </summary>
<ClassVersion("11.1.0")> _
Public Class ShzV272Fhyo1IppanDac
    Inherits DacBase  '2011.08.09
    Implements ShzDacInterface

    ''' <summary>
    ''' Used both as the table name in every generated statement and as the key into ds.Tables, so
    ''' the DataTable inside a passed dataset must carry exactly this name, or Tables returns
    ''' Nothing and the row loops fail.
    ''' </summary>
    Private Const TableName As String = "T_ShzV272Fhyo1Ippan"


    ' データ区分を返すプロパティ(2011.08.09)
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Names the same typed dataset class that SelectInfo and GetResultDataSet instantiate,
            ' so renaming that class must be mirrored here.
            Return "ShzV272Fhyo1IppanData"
        End Get
    End Property

    '------------------------------------------------------------------------------
    '   【 機能 】一覧表示のデータを取得する
    '------------------------------------------------------------------------------
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0 _
                              ) As System.Data.DataSet Implements ShzDacInterface.SelectInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection
        ' Both key values are added without an explicit SqlDbType, unlike the key overload of
        ' DeleteInfo, which fixes the types.
        prmArray.Add("@JimushoID", JimushoID)
        prmArray.Add("@NaibuID", NaibuID)


        ' SQL生成
        Dim sql As String = GetSelectSQL(New ShzV272Fhyo1IppanData, prmArray, TableName)

        ' SQL実行
        If con Is Nothing Then
            ' With no connection the DacBase overload without con and trans runs; GetResultDataSet
            ' is passed as a delegate, so ExecSelect obtains its dataset from this class rather
            ' than creating a plain DataSet.
            Return ExecSelect(sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        Else
            ' A supplied connection is used together with trans, which may still be Nothing when
            ' only con is given; DataVersion is forwarded unchanged on both paths.
            Return ExecSelect(con, trans, sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    '-------------------------------------------------------------------------------
    '   新しいデータセットを返します
    '-------------------------------------------------------------------------------
    Private Function GetResultDataSet() As DataSet

        ' A new instance is made on each call, so no selected data is shared between calls.
        Dim ds As New ShzV272Fhyo1IppanData
        ' CaseSensitive を True にしないと、DataSetなのに大文字小文字を
        ' 区別しないという問題が発生します(2011.8.26)
        ds.CaseSensitive = True

        Return ds

    End Function
#Region "InsertInfo（登録）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを登録する
    '------------------------------------------------------------------------------
    Public Function InsertInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.InsertInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection

        ' insert作成
        Dim strSQL As String = GetInsertSQL(ds, TableName)

        ' columnInfo取得。コンストラクタでDbpのリスト作成
        Dim colInfoList As ArrayList = GetColumnInfos(ds, False, TableName)

        ' DBパラメータにnameプロパティを追加
        Dim colInfoName As String
        ' Each name in colInfoList carries the '@' prefix, because it serves as the parameter name
        ' here and is stripped to find the DataRow column below; the parameters are created once
        ' and only their values change per row.
        For Each colInfoName In colInfoList
            prmArray.Add(colInfoName)
        Next

        ' Running total of the counts that ExecInsert returns, one call per row; an empty table
        ' leaves it at 0.
        Dim intEffect As Integer = 0
        Dim row As DataRow      ' 対象データ行
        Dim columnName As String

        ' 登録実行（データセット単位の行･列でループ）
        For Each row In ds.Tables(TableName).Rows
            ' 追加
            For Each columnName In colInfoList
                ' The two key parameters always take the method arguments, so any JimushoID or
                ' NaibuID values in the rows are ignored and every inserted row is stamped with
                ' the caller's keys.
                Select Case columnName
                    Case "@JimushoID"
                        prmArray("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        prmArray("@NaibuID").Value = naibuID
                    Case Else
                        ' Every other parameter reads the row column named after it with each '@'
                        ' removed, so '@Col1' reads row("Col1"); a name with no matching column
                        ' makes the DataRow indexer throw.
                        prmArray(columnName).Value = row(columnName.Replace("@", ""))
                End Select
            Next

            ' Select Case True runs the first case whose expression is True, so this acts as an If
            ' on con; the statement text was built once and is reused, with only parameter values
            ' changing between rows.
            Select Case True
                Case con Is Nothing
                    intEffect = intEffect + ExecInsert(strSQL, prmArray, dataVersion)
                Case Else
                    intEffect = intEffect + ExecInsert(con, trans, strSQL, prmArray, dataVersion)
            End Select
        Next
        ' Sum of all per-row results, so the count covers the whole table rather than any single
        ' statement.
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを削除する
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.DeleteInfo

        ' The parameters are declared by name only; GetDeleteSQL receives them before any value is
        ' set, so the statement it builds can depend only on their names.
        Dim params As New DacBase.ParameterCollection

        'パラメータに追加
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        ' SQL文作成
        Dim strSQL As String = GetDeleteSQL(TableName, params)

        ' 削除実行
        Dim intEffect As Integer = 0
        Dim row As DataRow
        ' Unlike InsertInfo, the keys come from each row here, so a dataset holding several
        ' JimushoID/NaibuID pairs deletes each pair in turn.
        For Each row In ds.Tables(TableName).Rows
            ' Row values pass through NullReplace.NStr and NullReplace.NInt before binding, so a
            ' DBNull key reaches the database as whatever those helpers return for it.
            params("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            params("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            ' One ExecDelete per row with the same parameter objects, whose values the two lines
            ' above overwrite before each call.
            Select Case True
                Case con Is Nothing
                    intEffect = intEffect + ExecDelete(strSQL, params, dataVersion)
                Case Else
                    intEffect = intEffect + ExecDelete(con, trans, strSQL, params, dataVersion)
            End Select
        Next
        ' Total of the per-row ExecDelete results; 0 for an empty table.
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    ''' <summary>
    ''' 対象データを削除する
    ''' </summary>
    ''' <param name="con">[IN]SqlConnection(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="trans">[IN]SqlTransaction(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="DataVersion">[IN]DataVersion(メニューから取得しているので基本的にはNothing)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo


        ' パラメーター設定
        Dim prmAry As New DacBase.ParameterCollection
        ' Types are fixed here, NVarChar for JimushoID and Int for NaibuID, unlike the other
        ' methods, which add parameters without a type.
        prmAry.Add("@JimushoID", JimushoID, SqlDbType.NVarChar)
        prmAry.Add("@NaibuID", NaibuID, SqlDbType.Int)

        '  SQL生成
        Dim strSQL As String = FrameWork.DataAccess.DacBase.GetDeleteSQL(TableName, prmAry)

        ' SQL実行
        If con Is Nothing Then
            ' The result of the single ExecDelete is returned directly; this overload touches no
            ' DataSet, so the rows need not be selected first.
            Return FrameWork.DataAccess.DacBase.ExecDelete(strSQL, prmAry, DataVersion)
        Else
            ' Same delete through the overload that takes the caller's connection and transaction.
            Return FrameWork.DataAccess.DacBase.ExecDelete(con, trans, strSQL, prmAry, DataVersion)
        End If

    End Function
#End Region

End Class
#End Region

#Region "【 ShzV272Fhyo2_2Ippan 】"
''' <summary>
''' Same read, insert and delete flow as ShzV272Fhyo1IppanDac, bound to T_ShzV272Fhyo2_2Ippan and
''' the ShzV272Fhyo2_2IppanData typed dataset.
''' </summary>
<ClassVersion("11.1.0")> _
Public Class ShzV272Fhyo2_2IppanDac
    Inherits DacBase  '2011.08.09
    Implements ShzDacInterface

    ''' <summary>
    ''' Shared by SQL generation and the ds.Tables lookups, so the passed dataset's table must use
    ''' this exact name.
    ''' </summary>
    Private Const TableName As String = "T_ShzV272Fhyo2_2Ippan"


    ' データ区分を返すプロパティ(2011.08.09)
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzV272Fhyo2_2IppanData"
        End Get
    End Property

    '------------------------------------------------------------------------------
    '   【 機能 】一覧表示のデータを取得する
    '------------------------------------------------------------------------------
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0 _
                              ) As System.Data.DataSet Implements ShzDacInterface.SelectInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection
        prmArray.Add("@JimushoID", JimushoID)
        prmArray.Add("@NaibuID", NaibuID)


        ' SQL生成
        Dim sql As String = GetSelectSQL(New ShzV272Fhyo2_2IppanData, prmArray, TableName)

        ' SQL実行
        If con Is Nothing Then
            Return ExecSelect(sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    '-------------------------------------------------------------------------------
    '   新しいデータセットを返します
    '-------------------------------------------------------------------------------
    Private Function GetResultDataSet() As DataSet

        ' Built anew on each call; CaseSensitive also governs the string comparisons that Select,
        ' sorting and constraints make on this dataset's tables.
        Dim ds As New ShzV272Fhyo2_2IppanData
        ' CaseSensitive を True にしないと、DataSetなのに大文字小文字を
        ' 区別しないという問題が発生します(2011.8.26)
        ds.CaseSensitive = True

        Return ds

    End Function
#Region "InsertInfo（登録）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを登録する
    '------------------------------------------------------------------------------
    Public Function InsertInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.InsertInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection

        ' insert作成
        Dim strSQL As String = GetInsertSQL(ds, TableName)

        ' columnInfo取得。コンストラクタでDbpのリスト作成
        Dim colInfoList As ArrayList = GetColumnInfos(ds, False, TableName)

        ' DBパラメータにnameプロパティを追加
        Dim colInfoName As String
        For Each colInfoName In colInfoList
            ' Each parameter is added once by name with no value; the row loop fills the values,
            ' so all rows share these objects.
            prmArray.Add(colInfoName)
        Next

        Dim intEffect As Integer = 0
        Dim row As DataRow      ' 対象データ行
        Dim columnName As String

        ' 登録実行（データセット単位の行･列でループ）
        For Each row In ds.Tables(TableName).Rows
            ' 追加
            For Each columnName In colInfoList
                Select Case columnName
                    Case "@JimushoID"
                        prmArray("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        prmArray("@NaibuID").Value = naibuID
                    Case Else
                        ' Because every listed parameter is reassigned for each row, no value
                        ' carries over from the previous row.
                        prmArray(columnName).Value = row(columnName.Replace("@", ""))
                End Select
            Next

            ' With a caller's trans, all rows run inside that transaction; without con, each row's
            ' insert is a separate ExecInsert call.
            Select Case True
                Case con Is Nothing
                    intEffect = intEffect + ExecInsert(strSQL, prmArray, dataVersion)
                Case Else
                    intEffect = intEffect + ExecInsert(con, trans, strSQL, prmArray, dataVersion)
            End Select
        Next
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを削除する
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.DeleteInfo

        Dim params As New DacBase.ParameterCollection

        'パラメータに追加
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        ' SQL文作成
        Dim strSQL As String = GetDeleteSQL(TableName, params)

        ' 削除実行
        Dim intEffect As Integer = 0
        Dim row As DataRow
        For Each row In ds.Tables(TableName).Rows
            ' The keys are read from the row rather than passed in, so a dataset returned by
            ' SelectInfo can be passed back to delete the same keys.
            params("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            params("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            Select Case True
                Case con Is Nothing
                    intEffect = intEffect + ExecDelete(strSQL, params, dataVersion)
                Case Else
                    intEffect = intEffect + ExecDelete(con, trans, strSQL, params, dataVersion)
            End Select
        Next
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    ''' <summary>
    ''' 対象データを削除する
    ''' </summary>
    ''' <param name="con">[IN]SqlConnection(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="trans">[IN]SqlTransaction(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="DataVersion">[IN]DataVersion(メニューから取得しているので基本的にはNothing)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo


        ' パラメーター設定
        Dim prmAry As New DacBase.ParameterCollection
        ' Typed parameters, NVarChar for JimushoID and Int for NaibuID; GetDeleteSQL builds the
        ' statement from these same names.
        prmAry.Add("@JimushoID", JimushoID, SqlDbType.NVarChar)
        prmAry.Add("@NaibuID", NaibuID, SqlDbType.Int)

        '  SQL生成
        Dim strSQL As String = FrameWork.DataAccess.DacBase.GetDeleteSQL(TableName, prmAry)

        ' SQL実行
        If con Is Nothing Then
            ' Returns whatever the single ExecDelete reports, with no per-row loop.
            Return FrameWork.DataAccess.DacBase.ExecDelete(strSQL, prmAry, DataVersion)
        Else
            Return FrameWork.DataAccess.DacBase.ExecDelete(con, trans, strSQL, prmAry, DataVersion)
        End If

    End Function
#End Region

End Class
#End Region

#Region "【 ShzV272Fhyo2Ippan 】"
''' <summary>
''' Third copy of the pattern, for T_ShzV272Fhyo2Ippan and ShzV272Fhyo2IppanData; each class holds
''' its own copy of the flow, so a change made here does not reach the sibling classes.
''' </summary>
<ClassVersion("11.1.0")> _
Public Class ShzV272Fhyo2IppanDac
    Inherits DacBase  '2011.08.09
    Implements ShzDacInterface

    Private Const TableName As String = "T_ShzV272Fhyo2Ippan"


    ' データ区分を返すプロパティ(2011.08.09)
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzV272Fhyo2IppanData"
        End Get
    End Property

    '------------------------------------------------------------------------------
    '   【 機能 】一覧表示のデータを取得する
    '------------------------------------------------------------------------------
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0 _
                              ) As System.Data.DataSet Implements ShzDacInterface.SelectInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection
        prmArray.Add("@JimushoID", JimushoID)
        prmArray.Add("@NaibuID", NaibuID)


        ' SQL生成
        Dim sql As String = GetSelectSQL(New ShzV272Fhyo2IppanData, prmArray, TableName)

        ' SQL実行
        If con Is Nothing Then
            ' Both branches pass the same delegate and DataVersion; only whether con is Nothing
            ' decides which ExecSelect overload runs.
            Return ExecSelect(sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    '-------------------------------------------------------------------------------
    '   新しいデータセットを返します
    '-------------------------------------------------------------------------------
    Private Function GetResultDataSet() As DataSet

        ' GetResultDataSet is private and is reached only through the delegate passed in
        ' SelectInfo.
        Dim ds As New ShzV272Fhyo2IppanData
        ' CaseSensitive を True にしないと、DataSetなのに大文字小文字を
        ' 区別しないという問題が発生します(2011.8.26)
        ds.CaseSensitive = True

        Return ds

    End Function
#Region "InsertInfo（登録）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを登録する
    '------------------------------------------------------------------------------
    Public Function InsertInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.InsertInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection

        ' insert作成
        Dim strSQL As String = GetInsertSQL(ds, TableName)

        ' columnInfo取得。コンストラクタでDbpのリスト作成
        Dim colInfoList As ArrayList = GetColumnInfos(ds, False, TableName)

        ' DBパラメータにnameプロパティを追加
        Dim colInfoName As String
        For Each colInfoName In colInfoList
            ' One parameter per entry in colInfoList, in the list's order; the row loop later
            ' looks them up by the same names.
            prmArray.Add(colInfoName)
        Next

        Dim intEffect As Integer = 0
        Dim row As DataRow      ' 対象データ行
        Dim columnName As String

        ' 登録実行（データセット単位の行･列でループ）
        For Each row In ds.Tables(TableName).Rows
            ' 追加
            For Each columnName In colInfoList
                Select Case columnName
                    Case "@JimushoID"
                        ' For a row whose own JimushoID differs from the jimushoID argument, the
                        ' inserted row still gets the argument value.
                        prmArray("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        prmArray("@NaibuID").Value = naibuID
                    Case Else
                        prmArray(columnName).Value = row(columnName.Replace("@", ""))
                End Select
            Next

            ' There is no Try block, so an exception from ExecInsert ends the loop and propagates,
            ' and rows inserted before it are not undone by this method.
            Select Case True
                Case con Is Nothing
                    intEffect = intEffect + ExecInsert(strSQL, prmArray, dataVersion)
                Case Else
                    intEffect = intEffect + ExecInsert(con, trans, strSQL, prmArray, dataVersion)
            End Select
        Next
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを削除する
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.DeleteInfo

        Dim params As New DacBase.ParameterCollection

        'パラメータに追加
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        ' SQL文作成
        Dim strSQL As String = GetDeleteSQL(TableName, params)

        ' 削除実行
        Dim intEffect As Integer = 0
        Dim row As DataRow
        ' A missing JimushoID or NaibuID column in the table makes the row indexer throw before
        ' any delete runs for that row.
        For Each row In ds.Tables(TableName).Rows
            params("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            params("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            Select Case True
                Case con Is Nothing
                    ' As in InsertInfo, a failing delete stops the loop, and earlier deletes are
                    ' not undone here.
                    intEffect = intEffect + ExecDelete(strSQL, params, dataVersion)
                Case Else
                    intEffect = intEffect + ExecDelete(con, trans, strSQL, params, dataVersion)
            End Select
        Next
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    ''' <summary>
    ''' 対象データを削除する
    ''' </summary>
    ''' <param name="con">[IN]SqlConnection(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="trans">[IN]SqlTransaction(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="DataVersion">[IN]DataVersion(メニューから取得しているので基本的にはNothing)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo


        ' パラメーター設定
        Dim prmAry As New DacBase.ParameterCollection
        ' Explicit types keep JimushoID as NVarChar and NaibuID as Int regardless of how the
        ' values were produced.
        prmAry.Add("@JimushoID", JimushoID, SqlDbType.NVarChar)
        prmAry.Add("@NaibuID", NaibuID, SqlDbType.Int)

        '  SQL生成
        Dim strSQL As String = FrameWork.DataAccess.DacBase.GetDeleteSQL(TableName, prmAry)

        ' SQL実行
        If con Is Nothing Then
            Return FrameWork.DataAccess.DacBase.ExecDelete(strSQL, prmAry, DataVersion)
        Else
            Return FrameWork.DataAccess.DacBase.ExecDelete(con, trans, strSQL, prmAry, DataVersion)
        End If

    End Function
#End Region


End Class
#End Region

#Region "【 ShzV272FudosanKazei 】"
''' <summary>
''' Fourth copy of the pattern, for T_ShzV272FudosanKazei and the ShzV272FudosanKazeiData typed
''' dataset.
''' </summary>
<ClassVersion("11.1.0")> _
Public Class ShzV272FudosanKazeiDac
    Inherits DacBase  '2011.08.09
    Implements ShzDacInterface

    ''' <summary>
    ''' Must match the DataTable name inside any dataset handed to InsertInfo or the DataSet
    ''' overload of DeleteInfo.
    ''' </summary>
    Private Const TableName As String = "T_ShzV272FudosanKazei"

    ' データ区分を返すプロパティ(2011.08.09)
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzV272FudosanKazeiData"
        End Get
    End Property

    '------------------------------------------------------------------------------
    '   【 機能 】一覧表示のデータを取得する
    '------------------------------------------------------------------------------
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0 _
                              ) As System.Data.DataSet Implements ShzDacInterface.SelectInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection
        prmArray.Add("@JimushoID", JimushoID)
        prmArray.Add("@NaibuID", NaibuID)


        ' SQL生成
        Dim sql As String = GetSelectSQL(New ShzV272FudosanKazeiData, prmArray, TableName)

        ' SQL実行
        If con Is Nothing Then
            Return ExecSelect(sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    '-------------------------------------------------------------------------------
    '   新しいデータセットを返します
    '-------------------------------------------------------------------------------
    Private Function GetResultDataSet() As DataSet

        ' Returned through the delegate so that ExecSelect works with this typed dataset.
        Dim ds As New ShzV272FudosanKazeiData
        ' CaseSensitive を True にしないと、DataSetなのに大文字小文字を
        ' 区別しないという問題が発生します(2011.8.26)
        ds.CaseSensitive = True

        Return ds

    End Function
#Region "InsertInfo（登録）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを登録する
    '------------------------------------------------------------------------------
    Public Function InsertInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.InsertInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection

        ' insert作成
        Dim strSQL As String = GetInsertSQL(ds, TableName)

        ' columnInfo取得。コンストラクタでDbpのリスト作成
        Dim colInfoList As ArrayList = GetColumnInfos(ds, False, TableName)

        ' DBパラメータにnameプロパティを追加
        Dim colInfoName As String
        For Each colInfoName In colInfoList
            ' The same parameter objects serve every row; only their Value properties are
            ' reassigned inside the loop.
            prmArray.Add(colInfoName)
        Next

        Dim intEffect As Integer = 0
        Dim row As DataRow      ' 対象データ行
        Dim columnName As String

        ' 登録実行（データセット単位の行･列でループ）
        For Each row In ds.Tables(TableName).Rows
            ' 追加
            For Each columnName In colInfoList
                Select Case columnName
                    Case "@JimushoID"
                        ' The argument overrides the row value, so one call inserts all rows under
                        ' a single JimushoID and NaibuID pair.
                        prmArray("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        prmArray("@NaibuID").Value = naibuID
                    Case Else
                        ' Example: parameter '@Col1' reads row("Col1"); because Replace removes
                        ' every '@', not only a leading one, a column name containing '@' would
                        ' not be found.
                        prmArray(columnName).Value = row(columnName.Replace("@", ""))
                End Select
            Next

            ' Each row's ExecInsert result is added to intEffect, so three rows that each report 1
            ' give a return value of 3.
            Select Case True
                Case con Is Nothing
                    intEffect = intEffect + ExecInsert(strSQL, prmArray, dataVersion)
                Case Else
                    intEffect = intEffect + ExecInsert(con, trans, strSQL, prmArray, dataVersion)
            End Select
        Next
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを削除する
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.DeleteInfo

        Dim params As New DacBase.ParameterCollection

        'パラメータに追加
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        ' SQL文作成
        Dim strSQL As String = GetDeleteSQL(TableName, params)

        ' 削除実行
        Dim intEffect As Integer = 0
        Dim row As DataRow
        For Each row In ds.Tables(TableName).Rows
            ' Keys are taken per row, so rows carrying different pairs delete different records
            ' within one call.
            params("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            params("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            Select Case True
                Case con Is Nothing
                    ' Without con, each row's delete goes through the DacBase overload with no
                    ' connection.
                    intEffect = intEffect + ExecDelete(strSQL, params, dataVersion)
                Case Else
                    intEffect = intEffect + ExecDelete(con, trans, strSQL, params, dataVersion)
            End Select
        Next
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    ''' <summary>
    ''' 対象データを削除する
    ''' </summary>
    ''' <param name="con">[IN]SqlConnection(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="trans">[IN]SqlTransaction(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="DataVersion">[IN]DataVersion(メニューから取得しているので基本的にはNothing)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo


        ' パラメーター設定
        Dim prmAry As New DacBase.ParameterCollection
        ' The two names match those used by the DataSet overload, so both overloads key on the
        ' same columns.
        prmAry.Add("@JimushoID", JimushoID, SqlDbType.NVarChar)
        prmAry.Add("@NaibuID", NaibuID, SqlDbType.Int)

        '  SQL生成
        Dim strSQL As String = FrameWork.DataAccess.DacBase.GetDeleteSQL(TableName, prmAry)

        ' SQL実行
        If con Is Nothing Then
            ' This overload does not loop, so its result comes from one ExecDelete call only.
            Return FrameWork.DataAccess.DacBase.ExecDelete(strSQL, prmAry, DataVersion)
        Else
            Return FrameWork.DataAccess.DacBase.ExecDelete(con, trans, strSQL, prmAry, DataVersion)
        End If

    End Function
#End Region


End Class
#End Region

#Region "【 ShzV272JigyoKazei 】"
''' <summary>
''' Fifth copy of the pattern, for T_ShzV272JigyoKazei and the ShzV272JigyoKazeiData typed dataset.
''' </summary>
<ClassVersion("11.1.0")> _
Public Class ShzV272JigyoKazeiDac
    Inherits DacBase
    Implements ShzDacInterface


    ''' <summary>
    ''' Shared by SQL generation and the ds.Tables lookups in the row loops.
    ''' </summary>
    Private Const TableName As String = "T_ShzV272JigyoKazei"

    ' データ区分を返すプロパティ
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzV272JigyoKazeiData"
        End Get
    End Property

    '------------------------------------------------------------------------------
    '   【 機能 】一覧表示のデータを取得する
    '------------------------------------------------------------------------------
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0 _
                              ) As System.Data.DataSet Implements ShzDacInterface.SelectInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection
        prmArray.Add("@JimushoID", JimushoID)
        prmArray.Add("@NaibuID", NaibuID)

        ' SQL生成
        Dim sql As String = GetSelectSQL(New ShzV272JigyoKazeiData, prmArray, TableName)

        ' SQL実行
        If con Is Nothing Then
            Return ExecSelect(sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, prmArray, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    '-------------------------------------------------------------------------------
    '   新しいデータセットを返します
    '-------------------------------------------------------------------------------
    Private Function GetResultDataSet() As DataSet

        ' New instance per call, so results from separate SelectInfo calls never share a dataset.
        Dim ds As New ShzV272JigyoKazeiData
        ' CaseSensitive を True にしないと、DataSetなのに大文字小文字を
        ' 区別しないという問題が発生します(2011.8.26)
        ds.CaseSensitive = True

        Return ds

    End Function
#Region "InsertInfo（登録）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを登録する
    '------------------------------------------------------------------------------
    Public Function InsertInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.InsertInfo

        ' パラメーター設定
        Dim prmArray As New DacBase.ParameterCollection

        ' insert作成
        Dim strSQL As String = GetInsertSQL(ds, TableName)

        ' columnInfo取得。コンストラクタでDbpのリスト作成
        Dim colInfoList As ArrayList = GetColumnInfos(ds, False, TableName)

        ' DBパラメータにnameプロパティを追加
        Dim colInfoName As String
        For Each colInfoName In colInfoList
            ' Adds the '@'-prefixed names as parameters; the row loop below assigns their values.
            prmArray.Add(colInfoName)
        Next

        Dim intEffect As Integer = 0
        Dim row As DataRow      ' 対象データ行
        Dim columnName As String

        ' 登録実行（データセット単位の行･列でループ）
        For Each row In ds.Tables(TableName).Rows
            ' 追加
            For Each columnName In colInfoList
                Select Case columnName
                    Case "@JimushoID"
                        prmArray("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        prmArray("@NaibuID").Value = naibuID
                    Case Else
                        ' Non-key parameters take the row's column value, with the parameter name
                        ' minus '@' as the column name.
                        prmArray(columnName).Value = row(columnName.Replace("@", ""))
                End Select
            Next

            ' con alone selects the overload; trans is forwarded as given, even when it is
            ' Nothing.
            Select Case True
                Case con Is Nothing
                    intEffect = intEffect + ExecInsert(strSQL, prmArray, dataVersion)
                Case Else
                    intEffect = intEffect + ExecInsert(con, trans, strSQL, prmArray, dataVersion)
            End Select
        Next
        Return intEffect
    End Function
#End Region


#Region "DeleteInfo（「KEY情報」による削除）"
    '------------------------------------------------------------------------------
    '   【 機能 】対象データを削除する
    '------------------------------------------------------------------------------
    Public Function DeleteInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                              ) As Integer Implements ShzDacInterface.DeleteInfo

        Dim params As New DacBase.ParameterCollection

        'パラメータに追加
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        ' SQL文作成
        Dim strSQL As String = GetDeleteSQL(TableName, params)

        ' 削除実行
        Dim intEffect As Integer = 0
        Dim row As DataRow
        For Each row In ds.Tables(TableName).Rows
            ' NullReplace converts the row's key values before binding, and the values are
            ' overwritten on every pass.
            params("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            params("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            Select Case True
                Case con Is Nothing
                    intEffect = intEffect + ExecDelete(strSQL, params, dataVersion)
                Case Else
                    intEffect = intEffect + ExecDelete(con, trans, strSQL, params, dataVersion)
            End Select
        Next
        ' Sum of the per-row delete counts, or 0 when the table has no rows.
        Return intEffect
    End Function
#End Region

#Region "DeleteInfo（「KEY情報」による削除）"
    ''' <summary>
    ''' 対象データを削除する
    ''' </summary>
    ''' <param name="con">[IN]SqlConnection(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="trans">[IN]SqlTransaction(メニューから取得しているので基本的にはNothing)</param>
    ''' <param name="DataVersion">[IN]DataVersion(メニューから取得しているので基本的にはNothing)</param>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo


        ' パラメーター設定
        Dim prmAry As New DacBase.ParameterCollection
        ' NVarChar for JimushoID and Int for NaibuID, bound directly from the arguments with no
        ' NullReplace step.
        prmAry.Add("@JimushoID", JimushoID, SqlDbType.NVarChar)
        prmAry.Add("@NaibuID", NaibuID, SqlDbType.Int)

        '  SQL生成
        Dim strSQL As String = FrameWork.DataAccess.DacBase.GetDeleteSQL(TableName, prmAry)

        ' SQL実行
        If con Is Nothing Then
            ' Single delete by the given keys; its count is returned as is.
            Return FrameWork.DataAccess.DacBase.ExecDelete(strSQL, prmAry, DataVersion)
        Else
            Return FrameWork.DataAccess.DacBase.ExecDelete(con, trans, strSQL, prmAry, DataVersion)
        End If

    End Function
#End Region

End Class
#End Region
