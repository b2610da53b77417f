' Reads the accounting-contact rows of one client, identified by office ID and internal ID, from
' M_CmmKomonsakiKeiriTantosha and returns them as a DataSet, as one implementation of
' ShzDacInterface. SelectInfo builds a parameterized query and hands it to the inherited
' ExecSelect together with GetCmmKomonsakiKeiriTantosha, which supplies the empty DataSet that the
' result goes into. The caller chooses where the read runs: passing con uses that connection and
' trans, while leaving con Nothing lets the connection-free ExecSelect overload run it.
' TypeDataSetId gives the fixed name under which this data is known to ShzDacInterface users.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' M_CmmKomonsakiKeiriTantoshaへのアクセスを表すシムクラス
''' </summary>
''' <remarks>
''' 作成日 : 2005/11/16
''' <para>履歴   </para>
''' <para>
''' </para>
''' </remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ShzKomonsakiKeiriTantoshaDac
    Inherits DacBase
    Implements ShzDacInterface

    'TypeList作成用TypeDataSetId
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Fixed identifier exposed through ShzDacInterface.TypeDataSetId; the property has no
            ' setter and always yields this same string.
            Return "ShzKomonsakiKeiriTantoshaData"
        End Get
    End Property
    ''' <summary>
    ''' Select処理の実装
    ''' </summary>
    ''' <param name="JimushoID">IN:選択された税務所ID</param>
    ''' <param name="NaibuID">pkey</param>
    ''' <param name="con">IN:DBコネクション</param>
    ''' <param name="trans">IN:DBトランザクション</param>
    ''' <param name="DataVersion">IN:データバージョン</param>
    ''' <returns>DataSet</returns>
    ''' <remarks>
    ''' 作成日 : 2005/11/16
    ''' <para>履歴   </para>
    ''' </remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                              Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo

        ' Both key values are bound as parameters rather than concatenated into the SQL text, and
        ' the same text is used whichever ExecSelect overload runs it.
        Try

            '変数設定
            Dim SQL As StringBuilder '(SQL文)
            Dim param As ParameterCollection = New ParameterCollection
            SQL = New StringBuilder
            ' SQL文生成
            SQL.Append("SELECT ")
            SQL.Append("	JimushoID, ")
            SQL.Append("	NaibuID, ")
            SQL.Append("	KeiriTantoshaID, ")
            SQL.Append("	KeiriTantoshaName, ")
            SQL.Append("	BushoSection, ")
            SQL.Append("	BushoSubSection, ")
            SQL.Append("	Tel, ")
            SQL.Append("	NaisenNumber, ")
            SQL.Append("	RowVersion, ")
            SQL.Append("	LastUpdateUserID, ")
            SQL.Append("	LastUpdateTime ")
            SQL.Append("FROM   M_CmmKomonsakiKeiriTantosha ")
            ' Matching on both JimushoID and NaibuID limits the result to one client's contacts,
            ' and ORDER BY returns them in contact-ID order, e.g. IDs 003, 001, 002 come back as
            ' 001, 002, 003.
            SQL.Append("where jimushoID = @JimushoID ")
            SQL.Append("and NaibuID = @NaibuID ")
            SQL.Append("ORDER BY KeiriTantoshaID ")

            Dim sqlstring As String = SQL.ToString

            'パラメータ設定
            param.Add("@JimushoID", JimushoID)
            ' NaibuID is bound as an Integer, matching the Integer key the caller passes in.
            param.Add("@NaibuID", NaibuID)

            ' SQL実行

            If con Is Nothing Then
                ' No connection given: the overload without connection and transaction arguments
                ' is used, so trans is not passed even if the caller set it.
                Return ExecSelect(sqlstring, param, AddressOf GetCmmKomonsakiKeiriTantosha, DataVersion)
            Else
                ' The caller's connection and transaction are passed through as given; trans may
                ' still be Nothing when only a connection was supplied.
                Return ExecSelect(con, trans, sqlstring, param, AddressOf GetCmmKomonsakiKeiriTantosha, DataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Delete処理の実装
    ''' </summary>
    ''' <param name="JimushoID">IN:選択された税務所ID</param>
    ''' <param name="NaibuID">PKey</param>
    ''' <returns>Integer</returns>
    ''' <remarks>
    ''' 作成日 : 2005/11/16
    ''' <para>履歴   </para>
    ''' </remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                      Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                      Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                      Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        '未実装

        Return 0

    End Function

    ''' <summary>
    ''' Delete処理の実装
    ''' </summary>
    ''' <param name="ds">DataSet</param>
    ''' <param name="con">IN:DBコネクション</param>
    ''' <param name="trans">IN:DBトランザクション</param>
    ''' <param name="DataVersion">IN:データバージョン</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal ds As DataSet, _
                           Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                           Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                           Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo


        '未実装

        Return 0

    End Function

    ''' <summary>
    ''' Insert処理の実装
    ''' </summary>
    ''' <param name="JimushoID">IN:選択された税務所ID</param>
    ''' <param name="NaibuID">PKey</param>
    ''' <param name="ds">DataSet</param>
    ''' <param name="con">IN:DBコネクション</param>
    ''' <param name="trans">IN:DBトランザクション</param>
    ''' <param name="DataVersion">IN:データバージョン</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, _
                    Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo



        '未実装

        Return 0

    End Function

    ''' <summary>
    ''' Factory handed to ExecSelect by address: each call builds a new DataSet holding one empty
    ''' table named after the source table, so no result from an earlier call is shared with a later
    ''' one.
    ''' </summary>
    Private Function GetCmmKomonsakiKeiriTantosha() As DataSet

        Try
            Dim ds As DataSet
            ds = New DataSet
            ds.Tables.Add("M_CmmKomonsakiKeiriTantosha")

            Return ds
        Catch ex As Exception
            Throw ex
        End Try

    End Function


End Class
