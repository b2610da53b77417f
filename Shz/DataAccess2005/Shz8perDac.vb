' Five data-access classes share one shape: each is tied to one table constant and one typed
' dataset, and works on rows keyed by a JimushoID and NaibuID pair. Each gives four operations: a
' select, an insert of a whole dataset table, a delete driven by a dataset's rows, and a delete by
' key. Every method fills a ParameterCollection, gets its SQL text from the DacBase helpers, and
' runs it through ExecSelect, ExecInsert or ExecDelete. When con is Nothing, the overload without
' a connection is used; when con is given, it is passed on together with trans, so several calls
' can share one connection and transaction. The insert and the row-based delete reuse one SQL
' string and one parameter collection for every row and add up the per-row counts.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

#Region " Shz8perFhyo2IppanDac "

''' <summary>
''' TypeDataSetId, the template passed to GetSelectSQL and GetResultDataSet all name
''' Shz8perFhyo2IppanData. A change to the typed dataset therefore has to be made in all three
''' places together with TableName.
''' </summary>
<ClassVersionAttribute("1.7.0")> _
Public Class Shz8perFhyo2IppanDac
    Inherits DacBase
    Implements ShzDacInterface

#Region " メンバー定数 "
    ''' <summary>対象テーブル名</summary>
    Private Const TableName As String = "T_Shz8perFhyo2Ippan"
#End Region

#Region " プロパティ "
    ''' <summary>TypedDatasetID</summary>
    ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' The returned string is the class name of the typed dataset that GetResultDataSet
            ' creates, not the table name, so the two must stay in step.
            Return "Shz8perFhyo2IppanData"
        End Get
    End Property
#End Region

#Region " SelectInfo "
    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>見つかったデータ</returns>
    Public Overloads Function SelectInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet _
        Implements ShzDacInterface.SelectInfo

        Dim pc As ParameterCollection

        '取得パラメータを作成
        pc = New ParameterCollection()
        ' Parameter names carry the "@" prefix, and the same two names serve as the row key in the
        ' delete methods as well.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'DB取得
        Dim sql As String = GetSelectSQL(New Shz8perFhyo2IppanData(), pc, TableName)

        ' The overload is chosen by con alone, so a trans supplied while con is Nothing is
        ' silently not passed on.
        If con Is Nothing Then
            '自動でコネクションを開き関数を抜ける場合に自動的に閉じられます
            Return Me.ExecSelect(sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        Else
            '引数のコネクションを使用します
            Return Me.ExecSelect(con, trans, sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        End If

    End Function
#End Region

#Region " データセットオブジェクトを新規作成取得 "
    ''' <summary>
    ''' データセットオブジェクトを新規作成取得
    ''' </summary>
    Private Function GetResultDataSet() As DataSet
        '項目定義体生成
        Dim ds As New Shz8perFhyo2IppanData
        ' With CaseSensitive on, string comparisons in searches, filters and sorts on this dataset
        ' distinguish case, so "abc" and "ABC" do not match.
        ds.CaseSensitive = True

        ' Each call returns a new instance, and ExecSelect receives this method as a delegate
        ' rather than a ready-made dataset.
        Return ds
    End Function
#End Region

#Region " InsertInfo "
    ''' <summary>
    ''' InsertInfo
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="ds">追加対象のDataSet</param>
    ''' <param name="con">
    ''' 省略可能 Nothingのときは自動でコネクションを開きます
    ''' </param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <returns>追加レコード数</returns>
    Public Overloads Function InsertInfo( _
            ByVal jimushoID As String, _
            ByVal naibuID As Integer, _
            ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal dataVersion As Integer = 0) As Integer _
            Implements ShzDacInterface.InsertInfo

        ' One collection is created for the whole call; the parameter names stay fixed and only
        ' their values are overwritten for each row.
        Dim pc As New ParameterCollection
        Dim sql As String
        Dim cols As ArrayList
        Dim colName As String
        Dim row As DataRow
        Dim colPrpty As String

        ' The INSERT text is built from the caller's dataset rather than from a new typed dataset
        ' as in SelectInfo, and it is built once and reused for every row.
        sql = GetInsertSQL(ds, TableName)

        '項目名ArrayList取得
        cols = GetColumnInfos(ds, False, TableName)
        ' Each name from GetColumnInfos is used both as a parameter name and, after "@" is
        ' removed, as a column name of the row, so the names are expected to start with "@".
        For Each colName In cols
            pc.Add(colName)
        Next

        ' The dataset must hold a table named exactly TableName; otherwise Tables(TableName)
        ' yields Nothing and reading Rows throws. Every row is sent whatever its RowState, and an
        ' empty table runs nothing and returns 0.
        Dim recCnt As Integer = 0
        '追加された行数分ループする
        For Each row In ds.Tables(TableName).Rows

            For Each colPrpty In cols
                Select Case colPrpty
                    ' The two key columns take the method arguments, not the row's values. Every
                    ' inserted row is therefore written under the caller's jimushoID and naibuID,
                    ' whatever the row holds in those columns.
                    Case "@JimushoID"
                        pc("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        pc("@NaibuID").Value = naibuID
                    Case Else
                        ' Replace strips every "@", so parameter "@Col1" reads row("Col1"). The
                        ' value is copied as it stands, DBNull included, and every parameter is
                        ' reassigned on each pass, so nothing carries over from the previous row.
                        pc(colPrpty).Value = row(colPrpty.Replace("@", ""))
                End Select
            Next

            'SQL文を実行
            If con Is Nothing Then
                ' With three rows and ExecInsert returning 1 for each, recCnt goes 1, 2, 3 and the
                ' method returns 3. An exception on a later row stops the loop after earlier rows
                ' were already sent; whether those persist depends on the caller's transaction.
                recCnt += Me.ExecInsert(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecInsert(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function
#End Region

#Region " DeleteInfo "
    ''' <summary>
    ''' dataTableの各行の主キーにより削除する
    ''' </summary>
    ''' <param name="ds">削除対象</param>
    Public Overloads Function DeleteInfo( _
    ByVal ds As DataSet, _
    Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) _
        As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim pc As New ParameterCollection

        ' Only the names are added here; their values are filled in per row inside the loop.
        pc.Add("@JimushoID")
        pc.Add("@NaibuID")
        ' The DELETE text is built from the table name and the parameter names alone, so it is
        ' created once before the loop and reused for each row.
        Dim sql As String = GetDeleteSQL(TableName, pc)

        Dim recCnt As Integer = 0
        'データセット内の行数分ループする
        Dim row As DataRow
        ' The same Nothing-table rule as InsertInfo applies. A row already marked Deleted cannot
        ' have its current values read and would throw on the key lookup below.
        For Each row In ds.Tables(TableName).Rows
            '主キー
            pc("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            ' Unlike InsertInfo, the keys come from each row and pass through NullReplace.NStr and
            ' NullReplace.NInt, so the raw cell value is not bound directly.
            pc("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            'SQL文を実行
            If con Is Nothing Then
                ' The total adds whatever ExecDelete reports for each row; two rows carrying the
                ' same key both execute the same DELETE.
                recCnt += Me.ExecDelete(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecDelete(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function

    ''' <summary>
    ''' 主キーにより削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">必要に応じて</param>
    ''' <param name="trans">必要に応じて</param>
    ''' <returns>Integer</returns>
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
         ) As Integer _
         Implements ShzDacInterface.DeleteInfo

        Dim pc As ParameterCollection

        '削除パラメータを作成
        pc = New ParameterCollection()
        ' Values are set as the parameters are added, because this overload runs a single
        ' statement with no loop.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'SQLを作成
        Dim sql As String = GetDeleteSQL(TableName, pc)

        '削除
        If con Is Nothing Then
            ' The count from ExecDelete is returned as is; as in SelectInfo, trans is only used
            ' when con is supplied.
            Return Me.ExecDelete(sql, pc, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function
#End Region

End Class

#End Region

#Region " Shz8perFhyo4KaniDac "

''' <summary>
''' Same shape as Shz8perFhyo2IppanDac, bound to T_Shz8perFhyo4Kani and Shz8perFhyo4KaniData. The
''' table constant and the typed dataset type are the only things that set these classes apart.
''' </summary>
<ClassVersionAttribute("1.7.0")> _
Public Class Shz8perFhyo4KaniDac
    Inherits DacBase
    Implements ShzDacInterface

#Region " メンバー定数 "
    ''' <summary>対象テーブル名</summary>
    Private Const TableName As String = "T_Shz8perFhyo4Kani"
#End Region

#Region " プロパティ "
    ''' <summary>TypedDatasetID</summary>
    ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Must name the same typed dataset that GetResultDataSet instantiates below.
            Return "Shz8perFhyo4KaniData"
        End Get
    End Property
#End Region

#Region " SelectInfo "
    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>見つかったデータ</returns>
    Public Overloads Function SelectInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet _
        Implements ShzDacInterface.SelectInfo

        Dim pc As ParameterCollection

        '取得パラメータを作成
        pc = New ParameterCollection()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'DB取得
        Dim sql As String = GetSelectSQL(New Shz8perFhyo4KaniData(), pc, TableName)

        ' Passing a connection lets this select run inside the caller's transaction; without one,
        ' trans is ignored.
        If con Is Nothing Then
            '自動でコネクションを開き関数を抜ける場合に自動的に閉じられます
            Return Me.ExecSelect(sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        Else
            '引数のコネクションを使用します
            Return Me.ExecSelect(con, trans, sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        End If

    End Function
#End Region

#Region " データセットオブジェクトを新規作成取得 "
    ''' <summary>
    ''' データセットオブジェクトを新規作成取得
    ''' </summary>
    Private Function GetResultDataSet() As DataSet
        '項目定義体生成
        Dim ds As New Shz8perFhyo4KaniData
        ' Case-sensitive comparison governs searches and filters run later on the returned
        ' dataset.
        ds.CaseSensitive = True

        Return ds
    End Function
#End Region

#Region " InsertInfo "
    ''' <summary>
    ''' InsertInfo
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="ds">追加対象のDataSet</param>
    ''' <param name="con">
    ''' 省略可能 Nothingのときは自動でコネクションを開きます
    ''' </param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <returns>追加レコード数</returns>
    Public Overloads Function InsertInfo( _
            ByVal jimushoID As String, _
            ByVal naibuID As Integer, _
            ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal dataVersion As Integer = 0) As Integer _
            Implements ShzDacInterface.InsertInfo

        Dim pc As New ParameterCollection
        Dim sql As String
        Dim cols As ArrayList
        Dim colName As String
        Dim row As DataRow
        Dim colPrpty As String

        sql = GetInsertSQL(ds, TableName)

        '項目名ArrayList取得
        cols = GetColumnInfos(ds, False, TableName)
        ' Parameter names are registered once; only their values change between rows.
        For Each colName In cols
            pc.Add(colName)
        Next

        Dim recCnt As Integer = 0
        '追加された行数分ループする
        For Each row In ds.Tables(TableName).Rows

            For Each colPrpty In cols
                ' The arguments overrule the row's own key columns, so rows loaded under another
                ' key are stored under jimushoID and naibuID.
                Select Case colPrpty
                    Case "@JimushoID"
                        pc("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        pc("@NaibuID").Value = naibuID
                    Case Else
                        ' A name from GetColumnInfos with no matching column in the row makes the
                        ' row indexer throw before that row is executed.
                        pc(colPrpty).Value = row(colPrpty.Replace("@", ""))
                End Select
            Next

            'SQL文を実行
            If con Is Nothing Then
                ' Each execution adds its count to recCnt, which is returned after the last row.
                recCnt += Me.ExecInsert(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecInsert(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function
#End Region

#Region " DeleteInfo "
    ''' <summary>
    ''' dataTableの各行の主キーにより削除する
    ''' </summary>
    ''' <param name="ds">削除対象</param>
    Public Overloads Function DeleteInfo( _
    ByVal ds As DataSet, _
    Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) _
        As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim pc As New ParameterCollection

        pc.Add("@JimushoID")
        pc.Add("@NaibuID")
        Dim sql As String = GetDeleteSQL(TableName, pc)

        Dim recCnt As Integer = 0
        'データセット内の行数分ループする
        Dim row As DataRow
        ' As in InsertInfo, ds must contain a table under exactly TableName.
        For Each row In ds.Tables(TableName).Rows
            '主キー
            pc("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            ' Keys are read from each row, so one DELETE runs per row for the key pair that row
            ' holds.
            pc("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            'SQL文を実行
            If con Is Nothing Then
                recCnt += Me.ExecDelete(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecDelete(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function

    ''' <summary>
    ''' 主キーにより削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">必要に応じて</param>
    ''' <param name="trans">必要に応じて</param>
    ''' <returns>Integer</returns>
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
         ) As Integer _
         Implements ShzDacInterface.DeleteInfo

        Dim pc As ParameterCollection

        '削除パラメータを作成
        pc = New ParameterCollection()
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'SQLを作成
        Dim sql As String = GetDeleteSQL(TableName, pc)

        '削除
        If con Is Nothing Then
            ' Returns the count for the single key pair given.
            Return Me.ExecDelete(sql, pc, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function
#End Region

End Class

#End Region

#Region " Shz8perFhyo5_2KaniDac "

''' <summary>
''' Third class of the same shape, tied to T_Shz8perFhyo5_2Kani and Shz8perFhyo5_2KaniData.
''' </summary>
<ClassVersionAttribute("1.7.0")> _
Public Class Shz8perFhyo5_2KaniDac
    Inherits DacBase
    Implements ShzDacInterface

#Region " メンバー定数 "
    ''' <summary>対象テーブル名</summary>
    Private Const TableName As String = "T_Shz8perFhyo5_2Kani"
#End Region

#Region " プロパティ "
    ''' <summary>TypedDatasetID</summary>
    ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Kept equal to the class name instantiated in GetResultDataSet.
            Return "Shz8perFhyo5_2KaniData"
        End Get
    End Property
#End Region

#Region " SelectInfo "
    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>見つかったデータ</returns>
    Public Overloads Function SelectInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet _
        Implements ShzDacInterface.SelectInfo

        Dim pc As ParameterCollection

        '取得パラメータを作成
        pc = New ParameterCollection()
        ' JimushoID is bound as a String and NaibuID as an Integer, matching the two key columns
        ' used by every method here.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'DB取得
        Dim sql As String = GetSelectSQL(New Shz8perFhyo5_2KaniData(), pc, TableName)

        ' trans reaches ExecSelect only along with a non-Nothing con.
        If con Is Nothing Then
            '自動でコネクションを開き関数を抜ける場合に自動的に閉じられます
            Return Me.ExecSelect(sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        Else
            '引数のコネクションを使用します
            Return Me.ExecSelect(con, trans, sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        End If

    End Function
#End Region

#Region " データセットオブジェクトを新規作成取得 "
    ''' <summary>
    ''' データセットオブジェクトを新規作成取得
    ''' </summary>
    Private Function GetResultDataSet() As DataSet
        '項目定義体生成
        Dim ds As New Shz8perFhyo5_2KaniData
        ' Each select gets a separate case-sensitive instance, so nothing is shared between calls.
        ds.CaseSensitive = True

        Return ds
    End Function
#End Region

#Region " InsertInfo "
    ''' <summary>
    ''' InsertInfo
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="ds">追加対象のDataSet</param>
    ''' <param name="con">
    ''' 省略可能 Nothingのときは自動でコネクションを開きます
    ''' </param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <returns>追加レコード数</returns>
    Public Overloads Function InsertInfo( _
            ByVal jimushoID As String, _
            ByVal naibuID As Integer, _
            ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal dataVersion As Integer = 0) As Integer _
            Implements ShzDacInterface.InsertInfo

        Dim pc As New ParameterCollection
        Dim sql As String
        Dim cols As ArrayList
        Dim colName As String
        Dim row As DataRow
        Dim colPrpty As String

        ' Built once from the caller's dataset and table name, then reused for every row in the
        ' loop.
        sql = GetInsertSQL(ds, TableName)

        '項目名ArrayList取得
        cols = GetColumnInfos(ds, False, TableName)
        For Each colName In cols
            pc.Add(colName)
        Next

        Dim recCnt As Integer = 0
        '追加された行数分ループする
        For Each row In ds.Tables(TableName).Rows

            For Each colPrpty In cols
                Select Case colPrpty
                    Case "@JimushoID"
                        ' The caller's naibuID replaces whatever NaibuID the row holds, just as
                        ' jimushoID does in the case above.
                        pc("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        pc("@NaibuID").Value = naibuID
                    Case Else
                        ' Non-key values come straight from the row, with the "@" removed to find
                        ' the column name.
                        pc(colPrpty).Value = row(colPrpty.Replace("@", ""))
                End Select
            Next

            'SQL文を実行
            If con Is Nothing Then
                ' Without con, each row goes through the connection-less ExecInsert overload, so
                ' rows are not grouped under trans.
                recCnt += Me.ExecInsert(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecInsert(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function
#End Region

#Region " DeleteInfo "
    ''' <summary>
    ''' dataTableの各行の主キーにより削除する
    ''' </summary>
    ''' <param name="ds">削除対象</param>
    Public Overloads Function DeleteInfo( _
    ByVal ds As DataSet, _
    Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) _
        As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim pc As New ParameterCollection

        ' Names only; the per-row values are set in the loop below.
        pc.Add("@JimushoID")
        pc.Add("@NaibuID")
        Dim sql As String = GetDeleteSQL(TableName, pc)

        Dim recCnt As Integer = 0
        'データセット内の行数分ループする
        Dim row As DataRow
        For Each row In ds.Tables(TableName).Rows
            '主キー
            pc("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            ' Only the two key columns of each row are read; the other columns play no part in the
            ' delete.
            pc("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            'SQL文を実行
            If con Is Nothing Then
                ' The per-row count is added, so the method returns the sum over all rows of the
                ' table.
                recCnt += Me.ExecDelete(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecDelete(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function

    ''' <summary>
    ''' 主キーにより削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">必要に応じて</param>
    ''' <param name="trans">必要に応じて</param>
    ''' <returns>Integer</returns>
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
         ) As Integer _
         Implements ShzDacInterface.DeleteInfo

        Dim pc As ParameterCollection

        '削除パラメータを作成
        pc = New ParameterCollection()
        ' Here the key values come from the arguments, not from a dataset.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'SQLを作成
        Dim sql As String = GetDeleteSQL(TableName, pc)

        '削除
        If con Is Nothing Then
            ' Returns ExecDelete's result without further processing.
            Return Me.ExecDelete(sql, pc, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function
#End Region

End Class

#End Region

#Region " Shz8perFhyo5KaniDac "

''' <summary>
''' Fourth class of the same shape, tied to T_Shz8perFhyo5Kani and Shz8perFhyo5KaniData.
''' </summary>
<ClassVersionAttribute("1.7.0")> _
Public Class Shz8perFhyo5KaniDac
    Inherits DacBase
    Implements ShzDacInterface

#Region " メンバー定数 "
    ''' <summary>対象テーブル名</summary>
    Private Const TableName As String = "T_Shz8perFhyo5Kani"
#End Region

#Region " プロパティ "
    ''' <summary>TypedDatasetID</summary>
    ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' The typed dataset class name, matching the type created in GetResultDataSet.
            Return "Shz8perFhyo5KaniData"
        End Get
    End Property
#End Region

#Region " SelectInfo "
    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>見つかったデータ</returns>
    Public Overloads Function SelectInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet _
        Implements ShzDacInterface.SelectInfo

        Dim pc As ParameterCollection

        '取得パラメータを作成
        pc = New ParameterCollection()
        ' These two parameters form both the filter passed to GetSelectSQL and the values bound
        ' when the query runs.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'DB取得
        Dim sql As String = GetSelectSQL(New Shz8perFhyo5KaniData(), pc, TableName)

        If con Is Nothing Then
            '自動でコネクションを開き関数を抜ける場合に自動的に閉じられます
            Return Me.ExecSelect(sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        Else
            '引数のコネクションを使用します
            Return Me.ExecSelect(con, trans, sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        End If

    End Function
#End Region

#Region " データセットオブジェクトを新規作成取得 "
    ''' <summary>
    ''' データセットオブジェクトを新規作成取得
    ''' </summary>
    Private Function GetResultDataSet() As DataSet
        '項目定義体生成
        Dim ds As New Shz8perFhyo5KaniData
        ' Case-sensitive string comparison applies within the returned dataset.
        ds.CaseSensitive = True

        Return ds
    End Function
#End Region

#Region " InsertInfo "
    ''' <summary>
    ''' InsertInfo
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="ds">追加対象のDataSet</param>
    ''' <param name="con">
    ''' 省略可能 Nothingのときは自動でコネクションを開きます
    ''' </param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <returns>追加レコード数</returns>
    Public Overloads Function InsertInfo( _
            ByVal jimushoID As String, _
            ByVal naibuID As Integer, _
            ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal dataVersion As Integer = 0) As Integer _
            Implements ShzDacInterface.InsertInfo

        Dim pc As New ParameterCollection
        Dim sql As String
        Dim cols As ArrayList
        Dim colName As String
        Dim row As DataRow
        Dim colPrpty As String

        ' Reused for every row, so the columns of ds.Tables(TableName) must stay the same
        ' throughout the call.
        sql = GetInsertSQL(ds, TableName)

        '項目名ArrayList取得
        cols = GetColumnInfos(ds, False, TableName)
        For Each colName In cols
            pc.Add(colName)
        Next

        Dim recCnt As Integer = 0
        '追加された行数分ループする
        For Each row In ds.Tables(TableName).Rows

            For Each colPrpty In cols
                Select Case colPrpty
                    Case "@JimushoID"
                        ' The argument is used in place of the row's JimushoID for every row.
                        pc("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        pc("@NaibuID").Value = naibuID
                    Case Else
                        ' DBNull cells are passed through as they are, since no NullReplace
                        ' conversion is applied on insert.
                        pc(colPrpty).Value = row(colPrpty.Replace("@", ""))
                End Select
            Next

            'SQL文を実行
            If con Is Nothing Then
                ' An empty table leaves recCnt at 0 and runs no statement.
                recCnt += Me.ExecInsert(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecInsert(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function
#End Region

#Region " DeleteInfo "
    ''' <summary>
    ''' dataTableの各行の主キーにより削除する
    ''' </summary>
    ''' <param name="ds">削除対象</param>
    Public Overloads Function DeleteInfo( _
    ByVal ds As DataSet, _
    Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) _
        As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim pc As New ParameterCollection

        ' The same two key names as SelectInfo, with no values until the loop assigns them.
        pc.Add("@JimushoID")
        pc.Add("@NaibuID")
        Dim sql As String = GetDeleteSQL(TableName, pc)

        Dim recCnt As Integer = 0
        'データセット内の行数分ループする
        Dim row As DataRow
        For Each row In ds.Tables(TableName).Rows
            '主キー
            pc("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            ' NInt is applied to the row's NaibuID, so the Integer parameter gets the converted
            ' value.
            pc("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            'SQL文を実行
            If con Is Nothing Then
                ' Each row issues its own DELETE; the counts are summed into recCnt.
                recCnt += Me.ExecDelete(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecDelete(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function

    ''' <summary>
    ''' 主キーにより削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">必要に応じて</param>
    ''' <param name="trans">必要に応じて</param>
    ''' <returns>Integer</returns>
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
         ) As Integer _
         Implements ShzDacInterface.DeleteInfo

        Dim pc As ParameterCollection

        '削除パラメータを作成
        pc = New ParameterCollection()
        ' Values are bound immediately because only one DELETE runs.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'SQLを作成
        Dim sql As String = GetDeleteSQL(TableName, pc)

        '削除
        If con Is Nothing Then
            ' trans is used only together with a supplied con.
            Return Me.ExecDelete(sql, pc, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function
#End Region

End Class

#End Region

#Region " Shz8perFudosanKazeiDac "

''' <summary>
''' Fifth class of the same shape, tied to T_Shz8perFudosanKazei and Shz8perFudosanKazeiData.
''' </summary>
<ClassVersionAttribute("10.1.0")> _
Public Class Shz8perFudosanKazeiDac
    Inherits DacBase
    Implements ShzDacInterface

#Region " メンバー定数 "
    ''' <summary>対象テーブル名</summary>
    Private Const TableName As String = "T_Shz8perFudosanKazei"
#End Region

#Region " プロパティ "
    ''' <summary>TypedDatasetID</summary>
    ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Must match the typed dataset created in GetResultDataSet.
            Return "Shz8perFudosanKazeiData"
        End Get
    End Property
#End Region

#Region " SelectInfo "
    ''' <summary>
    ''' SelectInfo
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>見つかったデータ</returns>
    Public Overloads Function SelectInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet _
        Implements ShzDacInterface.SelectInfo

        Dim pc As ParameterCollection

        '取得パラメータを作成
        pc = New ParameterCollection()
        ' Both key parameters are required; no optional filter exists in this select.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'DB取得
        Dim sql As String = GetSelectSQL(New Shz8perFudosanKazeiData(), pc, TableName)

        ' Choose between the framework's own connection and the caller's connection with trans.
        If con Is Nothing Then
            '自動でコネクションを開き関数を抜ける場合に自動的に閉じられます
            Return Me.ExecSelect(sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        Else
            '引数のコネクションを使用します
            Return Me.ExecSelect(con, trans, sql, _
            pc, _
            AddressOf Me.GetResultDataSet, _
            DataVersion)
        End If

    End Function
#End Region

#Region " データセットオブジェクトを新規作成取得 "
    ''' <summary>
    ''' データセットオブジェクトを新規作成取得
    ''' </summary>
    Private Function GetResultDataSet() As DataSet
        '項目定義体生成
        Dim ds As New Shz8perFudosanKazeiData
        ' A fresh, case-sensitive Shz8perFudosanKazeiData is returned on each call.
        ds.CaseSensitive = True

        Return ds
    End Function
#End Region

#Region " InsertInfo "
    ''' <summary>
    ''' InsertInfo
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="ds">追加対象のDataSet</param>
    ''' <param name="con">
    ''' 省略可能 Nothingのときは自動でコネクションを開きます
    ''' </param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <returns>追加レコード数</returns>
    Public Overloads Function InsertInfo( _
            ByVal jimushoID As String, _
            ByVal naibuID As Integer, _
            ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal dataVersion As Integer = 0) As Integer _
            Implements ShzDacInterface.InsertInfo

        Dim pc As New ParameterCollection
        Dim sql As String
        Dim cols As ArrayList
        Dim colName As String
        Dim row As DataRow
        Dim colPrpty As String

        ' The INSERT text comes from the caller's dataset and is shared by every row below.
        sql = GetInsertSQL(ds, TableName)

        '項目名ArrayList取得
        cols = GetColumnInfos(ds, False, TableName)
        For Each colName In cols
            pc.Add(colName)
        Next

        Dim recCnt As Integer = 0
        '追加された行数分ループする
        For Each row In ds.Tables(TableName).Rows

            For Each colPrpty In cols
                Select Case colPrpty
                    Case "@JimushoID"
                        ' Key columns always take the caller's jimushoID and naibuID, regardless
                        ' of the row contents.
                        pc("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        pc("@NaibuID").Value = naibuID
                    Case Else
                        ' Every non-key column is read from the current row by its name without
                        ' "@".
                        pc(colPrpty).Value = row(colPrpty.Replace("@", ""))
                End Select
            Next

            'SQL文を実行
            If con Is Nothing Then
                ' With two rows each reporting 1, the method returns 2.
                recCnt += Me.ExecInsert(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecInsert(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function
#End Region

#Region " DeleteInfo "
    ''' <summary>
    ''' dataTableの各行の主キーにより削除する
    ''' </summary>
    ''' <param name="ds">削除対象</param>
    Public Overloads Function DeleteInfo( _
    ByVal ds As DataSet, _
    Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) _
        As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim pc As New ParameterCollection

        ' The parameters are registered without values; the loop fills them from each row.
        pc.Add("@JimushoID")
        pc.Add("@NaibuID")
        Dim sql As String = GetDeleteSQL(TableName, pc)

        Dim recCnt As Integer = 0
        'データセット内の行数分ループする
        Dim row As DataRow
        For Each row In ds.Tables(TableName).Rows
            '主キー
            pc("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
            ' The key read through NullReplace.NInt from the row is bound as the NaibuID for this
            ' row's DELETE.
            pc("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))

            'SQL文を実行
            If con Is Nothing Then
                ' The counts from each row's DELETE are summed and returned after the loop.
                recCnt += Me.ExecDelete(sql, pc, dataVersion)
            Else
                recCnt += Me.ExecDelete(con, trans, sql, pc, dataVersion)
            End If
        Next

        Return recCnt
    End Function

    ''' <summary>
    ''' 主キーにより削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">必要に応じて</param>
    ''' <param name="trans">必要に応じて</param>
    ''' <returns>Integer</returns>
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
         ) As Integer _
         Implements ShzDacInterface.DeleteInfo

        Dim pc As ParameterCollection

        '削除パラメータを作成
        pc = New ParameterCollection()
        ' The arguments are bound directly as the key to delete.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        'SQLを作成
        Dim sql As String = GetDeleteSQL(TableName, pc)

        '削除
        If con Is Nothing Then
            ' Single DELETE; its count is the method's result.
            Return Me.ExecDelete(sql, pc, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function
#End Region

End Class

#End Region
