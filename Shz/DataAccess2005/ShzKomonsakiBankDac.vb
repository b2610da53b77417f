' Data access for the client bank table named by TableName. It implements ShzDacInterface so it
' can be driven the same way as the other table DACs. Only SelectInfo does work: it builds the
' select SQL from the typed ShzKomonsakiBankData, the office and internal ID parameters, and the
' table name. It then runs the query either on its own or on the caller's connection and
' transaction. The delete and insert members return 0 without touching data.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 顧問先銀行テーブル(Shz_KomonsakiBank)アクセスクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.7.0")> _
Public Class ShzKomonsakiBankDac
    Inherits DacBase
    Implements ShzDacInterface

#Region "メンバー定数宣言"
    ''' <summary>
    ''' Table name handed to GetSelectSQL when the select statement is built.
    ''' </summary>
    Private Const TableName As String = "M_CmmKomonsakiBank"
#End Region

#Region "メンバー変数宣言"

#End Region

#Region "コンストラクタ"
    Public Sub New()

    End Sub
#End Region

#Region "実装関数"

    ''' <summary>
    ''' Key that result containers use in FindDataset to locate this DAC's sub-dataset, as
    ''' ShzKentouInputDac does with its DACs.
    ''' </summary>
    Public Overloads ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzKomonsakiBankData"
        End Get
    End Property

    ''' <summary>
    ''' 顧問先銀行データのデータセットの形を取得する
    ''' </summary>
    ''' <returns>顧問先銀行データセット</returns>
    ''' <remarks></remarks>
    Private Function GetShzKomonsakiBank() As DataSet
        ' Passed to ExecSelect as a delegate, so each query fills a new typed dataset.
        ' CaseSensitive = True makes string comparisons in the dataset's filters, sorts and
        ' constraints case-sensitive.
        Dim ds As New ShzKomonsakiBankData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    '''　検索
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>Select結果</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal jimushoID As String, _
                                         ByVal naibuID As Integer, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal dataVersion As Integer = 0) As DataSet _
                                         Implements ShzDacInterface.SelectInfo
        Try
            Dim param As New ParameterCollection
            With param
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            Dim sql As String = GetSelectSQL(New ShzKomonsakiBankData, param, TableName)
            'ver9バージョン対応
            dataVersion = 0
            ' dataVersion was just reset to 0, so the version a caller passes is ignored and both
            ' branches run with 0. Without a connection, ExecSelect runs the query by itself; with
            ' one, the query runs inside the caller's transaction and sees changes already made in
            ' it.
            If con Is Nothing Then
                Return ExecSelect(sql, param, AddressOf GetShzKomonsakiBank, dataVersion)
            Else
                Return ExecSelect(con, trans, sql, param, AddressOf GetShzKomonsakiBank, dataVersion)
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Meets the interface only: no row is deleted and 0 is returned, so a caller looping over
    ''' interface DACs leaves the bank table unchanged.
    ''' </summary>
    Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Return 0
    End Function

    ''' <summary>
    ''' Dataset-based delete overload; it also deletes nothing and returns 0.
    ''' </summary>
    Function DeleteInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Return 0
    End Function

    ''' <summary>
    ''' The passed dataset is not read; nothing is inserted and 0 is returned.
    ''' </summary>
    Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        Return 0
    End Function

#End Region

End Class
