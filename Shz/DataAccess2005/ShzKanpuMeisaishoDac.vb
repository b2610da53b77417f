' Reads, deletes and inserts the rows of T_ShzKanpuMeisaisho for one office and client, building
' its SQL through DacBase helpers with the typed ShzKanpuMeisaishoData dataset. When the caller
' passes a connection and transaction, each method runs on them, so a caller can group delete and
' insert into one unit. Otherwise the DacBase overload without them is used. TypeDataSetId names
' the dataset in the shared result container that this DAC reads into and inserts from.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 還付明細書（T_ShzKanpuMeisaisho）データアクセスオブジェクトクラス
''' </summary>
<ClassVersionAttribute("1.5.0")> _
Public Class ShzKanpuMeisaishoDac
    Inherits DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' 処理対象とするテーブル名
    ''' </summary>
    Private Const TableName As String = "T_ShzKanpuMeisaisho"

    ''' <summary>
    ''' このDacが取り扱うDataSet名を返す
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Callers look up this DAC's dataset in the result container by this name, so it has
            ' to match the name used there.
            Return "ShzKanpuMeisaishoData"
        End Get
    End Property

    ''' <summary>
    ''' データを検索する
    ''' </summary>
    ''' <param name="con">コネクションオブジェクト</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン（省略時には最新バージョンを使用）</param>
    ''' <returns>データセット</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet _
        Implements ShzDacInterface.SelectInfo

        ' パラメータの設定
        Dim indParam As New ParameterCollection
        ' Both keys filter the select, so only the given client's rows of the given office are
        ' returned.
        indParam.Add("@JimushoID", JimushoID)
        indParam.Add("@NaibuID", NaibuID)

        ' SQL文字列の取得
        Dim sql As String = Me.GetSelectSQL(New Shz.Data2005.ShzKanpuMeisaishoData, indParam, TableName)
        ' Without a connection the select runs on its own; with one it joins the caller's
        ' transaction.
        If con Is Nothing Then
            ' GetResultDataSet is passed as a delegate so the rows land in a typed
            ' ShzKanpuMeisaishoData rather than a plain DataSet.
            Return ExecSelect(sql, indParam, AddressOf GetResultDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, indParam, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 結果を受けるデータセットのインスタンスを返す
    ''' </summary>
    Private Function GetResultDataSet() As System.Data.DataSet
        Dim ret As New Shz.Data2005.ShzKanpuMeisaishoData
        ' Makes string comparisons inside the dataset respect case, for example in Select filters
        ' and key lookups.
        ret.CaseSensitive = True
        Return ret
    End Function

    ''' <summary>
    ''' データの登録
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクションオブジェクト</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン（省略時には最新バージョンを使用）</param>
    ''' <returns>登録した件数</returns>
    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo

        ' パラメータの設定
        Dim indParam As New ParameterCollection
        Dim sql As String = GetInsertSQL(ds, TableName)
        ' Each entry is a parameter name starting with @. The same parameter objects are reused
        ' for every row, with only their values overwritten.
        Dim arL As ArrayList = GetColumnInfos(ds, False, TableName)
        For Each str As String In arL
            indParam.Add(str)
        Next

        ' SQLの発行
        Dim r As Integer = 0
        ' One insert is issued per row; a table without rows inserts nothing and returns 0.
        For Each row As DataRow In ds.Tables(TableName).Rows
            For Each str As String In arL
                Select Case str
                    ' Both key values come from the arguments, not from the row, so rows read for
                    ' one client are stored under the office and client given here.
                    Case "@JimushoID"
                        indParam.Items("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        indParam.Items("@NaibuID").Value = naibuID
                    Case Else
                        ' Other parameters take the row column whose name is the parameter without
                        ' @; for example @X reads column X.
                        indParam.Items(str).Value = row.Item(str.Replace("@", ""))
                End Select
            Next
            If con Is Nothing Then
                ' r sums the per-row counts, so two rows inserted one each return 2.
                r = r + ExecInsert(sql, indParam, dataVersion)
            Else
                r = r + ExecInsert(con, trans, sql, indParam, dataVersion)
            End If
        Next

        Return r
    End Function

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクションオブジェクト</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン（省略時には最新バージョンを使用）</param>
    ''' <returns>削除した件数</returns>
    Public Overloads Function DeleteInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        ' パラメータの設定
        Dim indParam As New ParameterCollection
        indParam.Add("@JimushoID")
        indParam.Add("@NaibuID")

        ' SQL文の取得
        Dim sql As String = GetDeleteSQL(TableName, indParam)

        ' SQLの発行
        Dim r As Integer = 0
        For Each row As DataRow In ds.Tables(TableName).Rows
            ' Keys are taken from each row, with NStr and NInt applied to the column values before
            ' binding.
            indParam.Items("@JimushoID").Value = Framework.Library.NullReplace.NStr(row.Item("JimushoID"))
            indParam.Items("@NaibuID").Value = Framework.Library.NullReplace.NInt(row.Item("NaibuID"))
            If con Is Nothing Then
                ' The method returns with the count from the first row's delete; a table with no
                ' rows returns 0.
                Return ExecDelete(sql, indParam, dataVersion)
            Else
                Return ExecDelete(con, trans, sql, indParam, dataVersion)
            End If
        Next
        Return r
    End Function

    ''' <summary>
    ''' Key-based overload: it deletes every row of the table for the given office and client, the
    ''' same two keys SelectInfo filters on. DeleteInsert routines call ShzDacInterface.DeleteInfo
    ''' in this form.
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.DeleteInfo

        ' パラメータの設定
        Dim indParam As New ParameterCollection
        indParam.Add("@JimushoID", JimushoID)
        indParam.Add("@NaibuID", NaibuID)

        ' SQL文の取得
        Dim sql As String = GetDeleteSQL(TableName, indParam)

        ' SQLの発行
        If con Is Nothing Then
            Return ExecDelete(sql, indParam, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, indParam, DataVersion)
        End If
    End Function

End Class
