''' <summary>
''' 業務ロジックが画面へ返す結果データの基底クラス。
''' 派生クラスは保持する型付き DataSet を FindDataSet / GetAllDataSet で返し、Dispose で破棄する。
''' </summary>
<Serializable()> _
Public Class ResultData

    ''' <summary>
    ''' 型付き DataSet のクラス名（TypeDataSetId）で保持している DataSet を返す。基底では持たないので Nothing。
    ''' </summary>
    Public Overridable Function FindDataSet(ByVal typeDataSetId As String) As DataSet
        Return Nothing
    End Function

    ''' <summary>
    ''' 保持しているすべての DataSet をまとめた DataSet を返す。基底では空の DataSet。
    ''' </summary>
    Public Overridable Function GetAllDataSet() As DataSet
        Return New DataSet
    End Function

    ''' <summary>
    ''' 保持している DataSet を破棄する。基底では何も持たない。
    ''' </summary>
    Public Overridable Sub Dispose()
    End Sub

End Class
