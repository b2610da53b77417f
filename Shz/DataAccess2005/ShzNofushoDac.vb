' Reads, inserts and deletes T_ShzNofusho rows by the JimushoID/NaibuID key through
' ShzDacInterface, with the SQL text produced by the DacBase helpers GetSelectSQL, GetInsertSQL
' and GetDeleteSQL. Each data method fills a ParameterCollection and asks for the SQL. It then
' calls the Exec* overload without a connection when con is Nothing, or the one taking con and
' trans otherwise. The dataset-based methods read the table named like the database table,
' T_ShzNofusho.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

Public Class ShzNofushoDac
    Inherits Framework.DataAccess.DacBase
    Implements ShzDacInterface


    Private Const TableName As String = "T_ShzNofusho"

#Region "Interface"

    Public ReadOnly Property TypeDataSetId() As String _
      Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzNofushoData"
        End Get
    End Property

    Public Function SelectInfo(JimushoID As String, NaibuID As Integer,
                               Optional con As SqlConnection = Nothing,
                               Optional trans As SqlTransaction = Nothing,
                               Optional DataVersion As Integer = 0) _
                        As DataSet Implements ShzDacInterface.SelectInfo

        Dim param As New ParameterCollection
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        ' A fresh ShzNofushoData is handed to GetSelectSQL with the parameters and table name to
        ' produce the query; the result is built on GetShzNofusho's dataset.
        Dim tmpDataSet As DataSet = New ShzNofushoData
        Dim tmpStr As String = GetSelectSQL(tmpDataSet, param, TableName)
        If con Is Nothing Then
            Return ExecSelect(tmpStr, param, AddressOf GetShzNofusho, DataVersion)
        Else
            Return ExecSelect(con, trans, tmpStr, param, AddressOf GetShzNofusho,
                DataVersion)
        End If

    End Function

    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                     ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing,
                     Optional ByVal trans As SqlTransaction = Nothing,
                     Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo

        Dim sql As String = GetInsertSQL(ds, TableName)
        ' Each entry from GetColumnInfos is added as an empty parameter under that name; the row
        ' loop refills all of them for every row.
        Dim columnList As ArrayList = GetColumnInfos(ds, False, TableName)

        '***** パラメータ設定 *****
        Dim param As New ParameterCollection
        For Each column As String In columnList
            param.Add(column)
        Next

        Dim resCount As Integer = 0
        ' An empty table inserts nothing and returns 0; each row is one ExecInsert call, and the
        ' results are summed.
        For Each drow As DataRow In ds.Tables(TableName).Rows
            For Each column As String In columnList
                ' Key parameters always take the method arguments, not the row, so every inserted
                ' row lands under the caller's key; any other entry, say @X, reads column X of the
                ' row, with every @ stripped from the name.
                Select Case column
                    '主キー項目の設定
                    Case "@JimushoID"
                        param("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        param("@NaibuID").Value = naibuID

                    Case Else
                        '上記以外の項目設定
                        param(column).Value = drow(column.Replace("@", ""))
                End Select
            Next

            If con Is Nothing Then
                resCount += ExecInsert(sql, param, dataVersion)
            Else
                resCount += ExecInsert(con, trans, sql, param, dataVersion)
            End If
        Next

        Return resCount

    End Function

    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer,
                            Optional ByVal con As SqlConnection = Nothing,
                            Optional ByVal trans As SqlTransaction = Nothing,
                            Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        Dim param As New ParameterCollection
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        ' Deletes all rows for the key pair in one statement, built by GetDeleteSQL from the table
        ' name and the parameters.
        Dim retStr As String = GetDeleteSQL(TableName, param)

        If con Is Nothing Then
            Return ExecDelete(retStr, param, DataVersion)
        Else

            Return ExecDelete(con, trans, retStr, param, DataVersion)
        End If

    End Function

    Public Function DeleteInfo(ByVal ds As DataSet,
                            Optional ByVal con As SqlConnection = Nothing,
                            Optional ByVal trans As SqlTransaction = Nothing,
                            Optional ByVal dataVersion As Integer = 0) As Integer _
    Implements ShzDacInterface.DeleteInfo

        Dim param As New ParameterCollection
        param.Add("@JimushoID")
        param.Add("@NaibuID")
        ' The statement is built once from the valueless parameters; inside the loop only their
        ' values change per row.
        Dim sql As String = GetDeleteSQL(TableName, param)

        Dim resCount As Integer = 0
        For Each row As DataRow In ds.Tables(TableName).Rows
            With param
                ' Each row's key is passed through NullReplace.NStr and NInt before binding;
                ' duplicate key pairs in the dataset each run their own DELETE.
                .Item("@JimushoID").Value = NullReplace.NStr(row("JimushoID"))
                .Item("@NaibuID").Value = NullReplace.NInt(row("NaibuID"))
            End With

            If con Is Nothing Then
                resCount += ExecDelete(sql, param, dataVersion)
            Else
                resCount += ExecDelete(con, trans, sql, param, dataVersion)
            End If

        Next

        Return resCount
    End Function

#End Region

#Region "メソッド"
    Private Function GetShzNofusho() As DataSet
        Dim ds As New ShzNofushoData
        ' With CaseSensitive on, string comparisons inside the returned dataset, such as Select
        ' filters and unique constraints, distinguish upper and lower case.
        ds.CaseSensitive = True
        Return ds

    End Function

#End Region

End Class
