' Prepares a DataRow as a fresh record for one office and internal ID by stamping the key and
' audit columns, then clearing every other column.
Option Strict Off
Imports System.Data.SqlClient
Imports Shz.Data2005
Imports Shz.DataAccess2005
Imports Framework.Data
Imports Framework.Data.ExceptionHandling
Imports Framework.DataAccess
Partial Public Class ShzCommonLogic

    Private Sub SetDataRowInitilValue(ByVal targetRow As DataRow _
                                                        , ByVal jimushoID As String _
                                                        , ByVal komonsakiNaibuID As Integer _
                                                        , ByVal userID As String)
        ' Columns named here are not cleared by the loop; RowVersion is listed but never assigned,
        ' so it keeps its prior value.
        Dim skipColumns() As String = _
                        New String() {"JimushoID", "NaibuID", "RowVersion", "LastUpdateUserID", "LastUpdateTime"}
        targetRow("JimushoID") = jimushoID
        targetRow("NaibuID") = komonsakiNaibuID
        targetRow("LastUpdateUserID") = userID
        targetRow("LastUpdateTime") = DateTime.Now

        ' Walks the row's own table schema, so any column added to the table is cleared too.
        For Each col As DataColumn In targetRow.Table.Columns
            If Not skipColumns.Contains(col.ColumnName) Then
                Dim t As Type = col.DataType

                Dim value As Object = DBNull.Value
                ' A Boolean column ends up False, while a String or Integer column ends up DBNull.
                If t Is GetType(Boolean) Then
                    value = False
                Else
                    value = DBNull.Value
                End If

                targetRow(col.ColumnName) = value
            End If
        Next
    End Sub

End Class
