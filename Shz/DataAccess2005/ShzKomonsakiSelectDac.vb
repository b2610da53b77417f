' Lists the clients of one office that are enabled for the Shz subsystem in a given fiscal year
' and returns them as an array of ShzKomonsakiListData. GetKomonsakiList takes the SQL text from
' FuncStrSetSQL and the bound values from FuncSetParameters, runs them through the inherited
' ExecSelect, and has each result row turned into a data object by GetKomonsakiListRowConverter.
' The query joins the client master to its per-subsystem processing rows and keeps a client only
' when a matching row exists in the yearly T_ShzJigyoKazei table. The parameter names in
' FuncSetParameters must stay in step with the @ placeholders in FuncStrSetSQL.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Selectでの対象先情報を取得するDac
''' </summary>
''' <remarks>
''' <para>作成日 : 2006/08/17</para>
''' <para>履歴   : 1.1.0 2006/08/17</para>
''' <para>　　　 : 2.0.0 2007/04/17</para>
''' <para>　　　 : 2.1.0 2007/05/18</para>
''' <para>　　　 : 2.0.1 2007/08/30</para>
''' <para>　　　 : 1.2.0 2008/10/15 共通対象先表変更対応</para>
''' <para>　　　 : 1.2.1 2009/01/05 選択条件に事業年度を加える</para>
''' <para>　　　 : 1.3.0 2010/01/04 法人税額計上額一致選択条件追加</para>
''' <para>　　　 : 1.4.0 2010/06/04 更正保済課税額をシステム毎取得に変更</para>
''' <para></para>
''' </remarks>
<ClassVersionAttribute("1.4.0")> _
Public Class ShzKomonsakiSelectDac
    Inherits DacBase
#Region "Public処理"

    ''' <summary>
    ''' 対象先情報を取得する処理
    ''' </summary>
    ''' <param name="ArgStrJimushoID">事務所ID(IN)</param>
    ''' <param name="ArgJigyoNendo">事業年度(IN)</param>
    ''' <param name="GetKojin">個人法人区分（True：法人、False：個人）</param>
    ''' <param name="ArgObjConnection">Connectionオブジェクト(IN)</param>
    ''' <param name="ArgObjTransaction">Transactionオブジェクト(IN)</param>
    ''' <param name="ArgIntDataVersion">IN:データバージョン</param>
    ''' <returns>対象情報群</returns>
    ''' <remarks>
    ''' <para>作成日 : 2006/08/17</para>
    ''' <para>履歴   : 1.1.0 2006/08/17</para>
    ''' <para>　　　 : 2.0.0 2007/04/17</para>
    ''' <para>　　　 : 1.1.0 2008/10/15</para>
    ''' <para>　　　 : 1.2.0 2009/01/05</para>
    ''' </remarks>
    Public Function GetKomonsakiList( _
            ByVal ArgStrJimushoID As String, _
            ByVal ArgJigyoNendo As Date, _
            ByVal GetKojin As Boolean, _
            Optional ByVal ArgObjConnection As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal ArgObjTransaction As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal ArgIntDataVersion As Integer = Nothing _
        ) As ShzKomonsakiListData()

        ' ArgIntDataVersion defaults to Nothing, which for an Integer is 0, so a caller that omits
        ' it selects only processing rows whose DataVersion is 0.
        Dim strSQL As New StringBuilder
        Dim paramsRet As ParameterCollection
        Dim RetArrayList As ArrayList

        'SQL組み立て
        strSQL.Append(FuncStrSetSQL())

        'パラメータの組み立て
        paramsRet = FuncSetParameters(ArgStrJimushoID, ArgJigyoNendo, ArgIntDataVersion, GetKojin)

        'SQLの実行
        If ArgObjConnection Is Nothing Then
            ' Without a connection, the overload that takes none is used, and ArgObjTransaction is
            ' not passed even if set.
            RetArrayList = ExecSelect(strSQL.ToString, paramsRet, AddressOf GetKomonsakiListRowConverter, ArgIntDataVersion)
        Else
            RetArrayList = ExecSelect(ArgObjConnection, ArgObjTransaction, strSQL.ToString, paramsRet, AddressOf GetKomonsakiListRowConverter, ArgIntDataVersion)
        End If

        ' ToArray with the element type copies the list into a typed array; the conversion holds
        ' because the row converter creates only ShzKomonsakiListData objects, and their order is
        ' the query's KomonsakiID order.
        Return RetArrayList.ToArray(GetType(ShzKomonsakiListData))

    End Function

#End Region

#Region "SQL組み立て関連処理"
    Private Function FuncStrSetSQL() As String
        ' Returns the whole SELECT as one string; every @ name in it is filled by
        ' FuncSetParameters.
        Dim strSQL As String = ""
        '====== 基本情報SubShori ==================================================================

        strSQL += "SELECT "
        strSQL += "      M_CmmKomonsakiInfo.JimushoID, M_CmmKomonsakiInfo.NaibuID, "
        strSQL += "       M_CmmKomonsakiInfo.KomonsakiID, M_CmmKomonsakiInfo.KomonsakiName, "
        strSQL += "       M_CmmKomonsakiInfo.HojinKojinKbn, M_CmmKomonsakiInfo.FukusuJigyoKbn, "
        strSQL += "       M_CmmKomonsakiInfo.ParentKbn, "
        strSQL += "       M_CmmKomonsakiInfo.ParentNaibuID, M_CmmKomonsakiInfo.GroupID, "
        ' The master's year range is aliased FromBasic/ToBasic so it does not clash with the
        ' same-named columns of M_CmmKomonsakiShoriKbn selected next; the row converter reads both
        ' pairs by these names.
        strSQL += "       M_CmmKomonsakiInfo.FromJigyoNendo AS FromBasicJigyoNendo, "
        strSQL += "       M_CmmKomonsakiInfo.ToJigyoNendo AS ToBasicJigyoNendo, "
        strSQL += "       M_CmmKomonsakiShoriKbn.FromJigyoNendo, M_CmmKomonsakiShoriKbn.ToJigyoNendo, "
        strSQL += "       M_CmmKomonsakiInfo.TeishutsusakiZeimushoName, M_CmmKomonsakiInfo.KazeiKbn "
        '2007/04/07
        strSQL += "FROM "
        strSQL += "      M_CmmKomonsakiInfo INNER JOIN M_CmmKomonsakiShoriKbn ON "
        strSQL += "        M_CmmKomonsakiInfo.JimushoID = M_CmmKomonsakiShoriKbn.JimushoID AND "
        strSQL += "        M_CmmKomonsakiInfo.NaibuID = M_CmmKomonsakiShoriKbn.NaibuID "
        strSQL += "WHERE "
        strSQL += "      (M_CmmKomonsakiInfo.JimushoID = @JimushoID) AND "
        ' The DataVersion filter limits the join to the processing rows of one version.
        strSQL += "       (M_CmmKomonsakiShoriKbn.DataVersion = @DataVersion) AND "
        strSQL += "       (M_CmmKomonsakiShoriKbn.SubSystemID = @SubSystemID) AND "
        strSQL += "       (M_CmmKomonsakiShoriKbn.SubSystemUseFlg = @SubSystemUseFlg) AND "
        strSQL += "       (M_CmmKomonsakiInfo.HojinKojinKbn = @HojinKojinKbn) AND "
        ' Only years are compared: a processing row starting 2009-04-01 matches a requested date
        ' of 2009-03-31 because both years are 2009.
        strSQL += "       (YEAR(M_CmmKomonsakiShoriKbn.FromJigyoNendo) = @FromJigyoNendo) AND "
        ' EXISTS keeps only clients that already have a row for the same office and internal ID in
        ' the yearly tax table; clients without one are dropped from the list. The %NENDO% token
        ' stays in the text as written, and this class does not replace it.
        strSQL += "       (EXISTS"
        strSQL += "(SELECT * FROM T_ShzJigyoKazei%NENDO% "
        strSQL += "        WHERE T_ShzJigyoKazei%NENDO%.JimushoID = M_CmmKomonsakiInfo.JimushoID AND "
        strSQL += "        T_ShzJigyoKazei%NENDO%.NaibuID = M_CmmKomonsakiInfo.NaibuID))"
        strSQL += "ORDER BY "
        ' Sorting by client ID alone fixes the order of the returned array.
        strSQL += "      M_CmmKomonsakiInfo.KomonsakiID ASC "
        '============================================================================================

        Return strSQL

    End Function

    ''' <summary>
    ''' パラメータ生成処理
    ''' </summary>
    ''' <param name="ArgStrJimushoID">事務所ID(IN)</param>
    ''' <param name="ArgJigyoNendo">事業年度(IN)</param>
    ''' <param name="ArgIntDataVersion">データバージョン(IN)</param>
    ''' <param name="GetKojin">個人法人区分（True：法人、False：個人）</param>
    ''' <returns>パラメータ群</returns>
    ''' <remarks>
    ''' <para>作成日 : 2006/08/17</para>
    ''' <para>履歴   : 1.2.0 2009/01/05</para>
    ''' </remarks>
    Public Function FuncSetParameters( _
                    ByVal ArgStrJimushoID As String, _
                    ByVal ArgJigyoNendo As Date, _
                    ByVal ArgIntDataVersion As Integer, _
                    ByVal GetKojin As Boolean _
                            )
        ' Declared without an As clause, so the caller receives the collection typed as Object.
        ' SubSystemID is fixed to "Shz" and SubSystemUseFlg to True, so only this subsystem's
        ' processing rows that are switched on are returned.
        Dim paramsRet As New ParameterCollection

        paramsRet.Add("@JimushoID", ArgStrJimushoID)
        paramsRet.Add("@DataVersion", ArgIntDataVersion)
        paramsRet.Add("@SubSystemID", "Shz")
        paramsRet.Add("@SubSystemUseFlg", True)
        ' GetKojin is bound directly to HojinKojinKbn: per the summary, True selects corporations
        ' and False individuals.
        paramsRet.Add("@HojinKojinKbn", GetKojin)
        ' Only the year of ArgJigyoNendo is sent; month and day are discarded, e.g. 2010-06-30
        ' becomes 2010.
        paramsRet.Add("@FromJigyoNendo", ArgJigyoNendo.Year)

        Return paramsRet

    End Function
#End Region

#Region "戻り値RowConverter群"

    Private Function GetKomonsakiListRowConverter(ByVal ArgObjReader As SqlClient.SqlDataReader) As Object
        ' Builds one ShzKomonsakiListData per reader row; string values are trimmed after NStr, so
        ' trailing spaces do not reach the caller.
        Dim RetData As New ShzKomonsakiListData

        RetData.JimushoID = NStr(ArgObjReader.Item("JimushoID")).Trim
        RetData.NaibuID = NInt(ArgObjReader.Item("NaibuID"))
        RetData.KomonsakiID = NStr(ArgObjReader.Item("KomonsakiID")).Trim
        RetData.KomonsakiName = NStr(ArgObjReader.Item("KomonsakiName")).Trim
        RetData.HojinKojinKbn = NBool(ArgObjReader.Item("HojinKojinKbn"))
        RetData.FukusuJigyoKbn = NBool(ArgObjReader.Item("FukusuJigyoKbn"))
        RetData.ParentKbn = NBool(ArgObjReader.Item("ParentKbn"))
        RetData.ParentNaibuID = NInt(ArgObjReader.Item("ParentNaibuID"))
        RetData.GroupID = NInt(ArgObjReader.Item("GroupID"))
        ' Date columns are copied only when not DBNull; for a null, the property keeps whatever
        ' value a new ShzKomonsakiListData starts with.
        If Not IsDBNull(ArgObjReader.Item("FromBasicJigyoNendo")) Then _
            RetData.FromBasicJigyoNendo = CDate(ArgObjReader.Item("FromBasicJigyoNendo"))
        If Not IsDBNull(ArgObjReader.Item("ToBasicJigyoNendo")) Then _
            RetData.ToBasicJigyoNendo = CDate(ArgObjReader.Item("ToBasicJigyoNendo"))
        ' The KazeiKbn column is stored in ShinkokushoShuruiKbn; the query selects KazeiKbn, not a
        ' column of that property's name.
        RetData.ShinkokushoShuruiKbn = NInt(ArgObjReader.Item("KazeiKbn"))
        RetData.TeishutsusakiZeimushoName = NStr(ArgObjReader.Item("TeishutsusakiZeimushoName")).Trim

        '1.2.0 2009/01/05 選択条件用の事業年度追加

        If Not IsDBNull(ArgObjReader.Item("FromJigyoNendo")) Then _
            RetData.FromJigyoNendo = CDate(ArgObjReader.Item("FromJigyoNendo"))
        ' The processing-table years, selected without an alias, go to FromJigyoNendo/ToJigyoNendo
        ' and stay separate from the master's FromBasic/ToBasic pair.
        If Not IsDBNull(ArgObjReader.Item("ToJigyoNendo")) Then _
            RetData.ToJigyoNendo = CDate(ArgObjReader.Item("ToJigyoNendo"))

        Return RetData
    End Function

#End Region

End Class
