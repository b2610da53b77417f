' Reads list data from the Pap05DB database. View or table names supplied by callers are
' bracket-quoted by QuoteObjectName before they are spliced into SQL, while the fixed master-table
' queries bind their filter values as parameters. GetGuideData creates and disposes its own
' connection, command and adapter. The other public methods build SQL text and a
' ParameterCollection and hand them to the inherited ExecSelect, together with GetGuide and data
' version 0.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient

Public Class GuideDac
    Inherits DacBase

    Private Const ConstNarrowNameCulumnName As String = "NarrowName"
    Private Const ConstNarrowCodeCulumnName As String = "NarrowCode"
    Private Const ConstNameCulumnName As String = "Name"
    Private Const ConstCodeCulumnName As String = "Code"

    ''' <summary>
    ''' Fills the View table of GuideView with rows whose trailing spaces are trimmed, sorted by
    ''' NarrowCode and then Code. When IsNarrow is True, the same open connection and command run a
    ''' second query that gives one row per distinct NarrowName and NarrowCode pair; otherwise
    ''' NarrowList is disposed and left as Nothing, so callers must check it. Any SqlException is
    ''' rethrown as Pap05DBException, wrapping the original.
    ''' </summary>
    Public Function GetGuideData(ByVal GuideViewName As String, ByVal IsNarrow As Boolean) As GuideResultData
        Dim ds As New DataSet
        Dim rtn As New GuideResultData

        Dim cmd As SqlCommand
        Dim con As SqlConnection
        Dim da As SqlDataAdapter

        Try
            con = Connection.Create("Pap05DB")
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandTimeout = ServerConfiguration.Instance.CommandTimeout("Pap05DB")

            con.Open()

            ' The name is quoted once and reused by both queries, so only the bracketed form ever
            ' reaches the SQL text.
            Dim GuideViewName2 As String = QuoteObjectName(GuideViewName)

            cmd.CommandText = "SELECT" & _
                                 " RTRIM(NarrowName) As NarrowName," & _
                                 " RTRIM(NarrowCode) As NarrowCode," & _
                                 " RTRIM(Code) As Code," & _
                                 " RTRIM(Name) As Name" & _
                              " FROM " & GuideViewName2 & _
                              " ORDER BY NarrowCode, Code"

            da = New SqlDataAdapter(cmd)
            da.Fill(rtn.GuideView, "View")
            da.Dispose()
            If IsNarrow Then
                cmd.CommandText = "SELECT DISTINCT RTRIM(NarrowName) AS NarrowName, NarrowCode FROM " & GuideViewName2 & " ORDER BY NarrowCode"
                da = New SqlDataAdapter(cmd)
                da.Fill(rtn.NarrowList, "Narrow")
            Else
                rtn.NarrowList.Dispose()
                rtn.NarrowList = Nothing
            End If
            Return rtn

        Catch ex As SqlException
            'SQL例外の処理

            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' This block runs on both the normal return and the rethrow path, releasing the
            ' adapter, command and connection.
            If Not da Is Nothing Then da.Dispose()
            If Not cmd Is Nothing Then cmd.Dispose()
            If Not con Is Nothing Then con.Dispose()

        End Try

    End Function

    ''' <summary>
    ''' Selects every column of the quoted object, with no filter and no parameters.
    ''' </summary>
    Public Function GetGuideDataSet(ByVal GuideViewName As String) As DataSet

        Dim SqlText As String = "SELECT * FROM " & QuoteObjectName(GuideViewName)
        Dim Param As New ParameterCollection
        '        SQLを実行
        Return ExecSelect(SqlText, Param, AddressOf GetGuide, 0)

    End Function

    ''' <summary>
    ''' Trims the name, splits it on dots and trims each part. An existing [ ] pair is removed first
    ''' so the part is not quoted twice; SqlCommandBuilder then wraps the part in brackets and
    ''' doubles any ] inside it. For example, ' dbo.[Guide View] ' becomes [dbo].[Guide View], and
    ''' a]b becomes [a]]b]. Empty parts stay empty, so db..T becomes [db]..[T].
    ''' </summary>
    Private Shared Function QuoteObjectName(ByVal ObjectName As String) As String
        Using builder As New SqlCommandBuilder
            Dim parts As String() = Trim(ObjectName).Split("."c)
            For i As Integer = 0 To parts.Length - 1
                Dim part As String = Trim(parts(i))
                If part.Length = 0 Then
                    parts(i) = part
                    Continue For
                End If
                If part.Length >= 2 AndAlso part.StartsWith("[") AndAlso part.EndsWith("]") Then
                    part = builder.UnquoteIdentifier(part)
                End If
                parts(i) = builder.QuoteIdentifier(part)
            Next
            Return String.Join(".", parts)
        End Using
    End Function

    ''' <summary>
    ''' Used by every ExecSelect call in this class; builds a DataSet that holds one empty table
    ''' named Guide.
    ''' </summary>
    Private Function GetGuide() As DataSet
        Dim NewDs As New DataSet
        NewDs.Tables.Add("Guide")
        Return NewDs
    End Function

    ''' <summary>
    ''' 課税サーバー：地方公共団体マスタから全件取得
    ''' </summary>
    ''' <param name="jimushoID">jimushoID</param>
    ''' <param name="chihoKokyoCode">chihoKokyoCode</param>
    ''' <param name="zeimuJimushoCode">zeimuJimushoCode</param>
    ''' <param name="shozokuCode">shozokuCode</param>
    ''' <param name="yukoKigenFrom">yukoKigenFrom</param>
    ''' <returns>ガイドリスト用dataset</returns>
    Public Function GetTeishutsuZeimokuZeijimushoAll(ByVal jimushoID As String, Optional ByVal chihoKokyoCode As String = "", Optional ByVal zeimuJimushoCode As String = "", Optional ByVal shozokuCode As String = "", Optional yukoKigenFrom As String = "") As DataSet
        Dim Param As New ParameterCollection
        Dim SqlBld As New System.Text.StringBuilder

        ' Joins the three master tables on their shared codes and keeps only rows for the given
        ' JimushoID whose RPTFlg is '1' in both A and B. Each fragment ends with a space so the
        ' next one joins on cleanly.
        SqlBld.Append("SELECT A.ChihoKokyoCode, B.ZeimokuKbn, A.ZeimuJimushoCode, A.YukoKigenFrom, A.YukoKigenTo, A.ORG2Name, ")
        SqlBld.Append("B.YukoKigenFrom AS YukoKigenFromTax, B.YukoKigenTo AS YukoKigenToTax, B.ORG4Name, B.ORGName, C.ToriatsukaiShichoName ")
        SqlBld.Append("FROM M_DssELtaxTMORG2 AS A INNER JOIN ")
        SqlBld.Append("M_DssELtaxTMORGTax AS B ON A.ChihoKokyoCode = B.ChihoKokyoCode AND ")
        SqlBld.Append("A.ZeimuJimushoCode = B.ZeimuJimushoCode INNER JOIN ")
        SqlBld.Append("M_DssELtaxZeimuJimusho2 AS C ON B.ChihoKokyoCode = C.ChihoKokyoCode AND B.ZeimuJimushoCode = C.ZeimuJimushoCode AND B.ZeimokuKbn = C.ZeimokuKbn ")
        SqlBld.Append("WHERE C.JimushoID = @JimushoID ")
        SqlBld.Append("AND A.RPTFlg = '1' AND B.RPTFlg = '1' ")

        ' Each optional filter is added only when its argument is non-blank after trimming, and
        ' the untrimmed value is the one bound. For example, shozokuCode '  ' adds nothing, while
        ' '05' adds AND A.ShozokuCode = @ShozokuCode.
        If Trim(chihoKokyoCode).Length > 0 Then
            SqlBld.Append("AND A.ChihoKokyoCode = @ChihoKokyoCode ")
            Call Param.Add("@ChihoKokyoCode", chihoKokyoCode)
        End If
        If Trim(zeimuJimushoCode).Length > 0 Then
            SqlBld.Append("AND A.ZeimuJimushoCode = @ZeimuJimushoCode ")
            Call Param.Add("@ZeimuJimushoCode", zeimuJimushoCode)
        End If

        If Trim(shozokuCode).Length > 0 Then
            SqlBld.Append("AND A.ShozokuCode = @ShozokuCode ")
            Call Param.Add("@ShozokuCode", shozokuCode)
        End If
        If Trim(yukoKigenFrom).Length > 0 Then
            SqlBld.Append("AND A.YukoKigenFrom = @YukoKigenFrom ")
            Call Param.Add("@YukoKigenFrom", yukoKigenFrom)
        End If

        ' ORDER BY must stay after every optional WHERE fragment.
        SqlBld.Append("ORDER BY A.ChihoKokyoCode, B.ZeimokuKbn, A.ZeimuJimushoCode, A.YukoKigenFrom")

        Call Param.Add("@JimushoID", jimushoID)

        Return ExecSelect(SqlBld.ToString(), Param, AddressOf GetGuide, 0)

    End Function

    Public Function GetEltaxChihoKokyoInfo(ByVal jimushoID As String) As DataSet
        Dim param As New ParameterCollection
        Dim strSql As String

        strSql = "SELECT * FROM M_DssELtaxChihoKokyo "
        strSql &= "WHERE JimushoID = @JimushoID "
        strSql &= "ORDER BY ChihoKokyoCode"

        Call param.Add("@JimushoID", jimushoID)

        'SQLを実行
        Return ExecSelect(strSql, param, AddressOf GetGuide, 0)
    End Function
    Public Function GetKomonsakiInfo(ByVal jimushoID As String, ByVal naibuID As Integer) As DataSet
        Dim param As New ParameterCollection
        Dim strSql As String

        strSql = "SELECT * FROM M_CmmKomonsakiInfo "
        strSql &= "WHERE JimushoID = @JimushoID"
        strSql &= "  AND NaibuID = @NaibuID"

        Call param.Add("@JimushoID", jimushoID)
        Call param.Add("@NaibuID", naibuID)

        'SQLを実行
        Return ExecSelect(strSql, param, AddressOf GetGuide, 0)
    End Function
    Public Function GetJimushoInfo(ByVal jimushoID As String) As DataSet
        Dim param As New ParameterCollection
        Dim strSql As String

        strSql = "SELECT * FROM M_CmmJimushoInfo "
        strSql &= "WHERE JimushoID = @JimushoID"

        Call param.Add("@JimushoID", jimushoID)

        'SQLを実行
        Return ExecSelect(strSql, param, AddressOf GetGuide, 0)
    End Function

End Class
