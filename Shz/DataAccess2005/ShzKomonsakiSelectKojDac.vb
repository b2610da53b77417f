' Lists the corporate clients of one office that are enabled for the Koj subsystem in a given
' fiscal year, and attaches to each its Genka and Fudosan values from the yearly T_KojBase table.
' GetKomonsakiList runs in three stages. First, one query reads client master rows joined to their
' processing rows. Next, rows repeating a client ID are dropped so that the first one is kept.
' Then one more query per remaining client fetches its detail row through GetKojRowConverter into
' KojResultData. Detail values are copied onto the same ShzKomonsakiKojListData objects that are
' returned, so the de-duplicated array is both the working list and the result. Each detail query
' runs with the DataVersion read from that client's own processing row.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' SelectでのKoj対象先情報を取得するDac
''' </summary>
''' <remarks>
''' <para>作成日 : 2008/01/23</para>
''' <para>履歴   : 1.1.3 2008/02/12</para>
''' <para></para>
''' </remarks>
<ClassVersionAttribute("1.1.3")> _
Public Class ShzKomonsakiSelectKojDac
    Inherits DacBase
#Region "Public処理"

    ''' <summary>
    ''' Koj対象先情報を取得する処理
    ''' </summary>
    ''' <param name="ArgStrJimushoID">事務所ID(IN)</param>
    ''' <param name="ArgJigyoNendo">事業年度(IN)</param>
    ''' <param name="ArgObjConnection">Connectionオブジェクト(IN)</param>
    ''' <param name="ArgObjTransaction">Transactionオブジェクト(IN)</param>
    ''' <param name="ArgIntDataVersion">データバージョン(IN)</param>
    ''' <returns>対象情報群</returns>
    ''' <remarks>
    ''' <para>作成日 : 2008/01/23</para>
    ''' <para>履歴   : 1.1.0 2008/01/25 対象先表項目追加、順番変更</para>
    ''' <para>　　　 : 1.1.1 2008/02/08 メソッド名変更</para>
    ''' <para>　　　 : 1.1.2 2008/02/08 課税区分追加</para>
    ''' </remarks>
    Public Function GetKomonsakiList( _
            ByVal ArgStrJimushoID As String, _
            ByVal ArgJigyoNendo As Date, _
            Optional ByVal ArgObjConnection As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal ArgObjTransaction As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal ArgIntDataVersion As Integer = Nothing _
        ) As ShzKomonsakiKojListData()

        ' Unlike the Shz listing, the first query has no DataVersion filter, so a client can
        ' appear once per processing-row version; the de-duplication further down reduces this to
        ' one row per client ID.
        Dim strSQL As String
        Dim paramsRet As ParameterCollection
        Dim RetArrayList As ArrayList

        '1.SQL組み立て
        '基本情報での対象先抽出
        strSQL = "SELECT "
        strSQL += "      M_CmmKomonsakiInfo.JimushoID, M_CmmKomonsakiInfo.NaibuID, "
        strSQL += "       M_CmmKomonsakiInfo.KomonsakiID, M_CmmKomonsakiInfo.KomonsakiName, "
        strSQL += "       M_CmmKomonsakiInfo.HojinKojinKbn, M_CmmKomonsakiInfo.FukusuJigyoKbn, "
        strSQL += "       M_CmmKomonsakiInfo.ParentKbn, "
        strSQL += "       M_CmmKomonsakiInfo.ParentNaibuID, M_CmmKomonsakiInfo.GroupID, "
        strSQL += "       M_CmmKomonsakiInfo.FromJigyoNendo AS FromBasicJigyoNendo, "
        strSQL += "       M_CmmKomonsakiInfo.ToJigyoNendo AS ToBasicJigyoNendo, "
        strSQL += "       M_CmmKomonsakiShoriKbn.FromJigyoNendo, M_CmmKomonsakiShoriKbn.ToJigyoNendo, "
        ' DataVersion is selected so that each client's detail query can use the version of its
        ' own processing row.
        strSQL += "       M_CmmKomonsakiShoriKbn.DataVersion, "
        strSQL += "       M_CmmKomonsakiInfo.TeishutsusakiZeimushoName,"
        strSQL += "      M_CmmKomonsakiInfo.ShinkokushoShuruiKbn "
        '2007/04/17
        strSQL += "FROM "
        strSQL += "      M_CmmKomonsakiInfo INNER JOIN M_CmmKomonsakiShoriKbn ON "
        strSQL += "        M_CmmKomonsakiInfo.JimushoID = M_CmmKomonsakiShoriKbn.JimushoID AND "
        strSQL += "        M_CmmKomonsakiInfo.NaibuID = M_CmmKomonsakiShoriKbn.NaibuID "
        strSQL += "WHERE "
        strSQL += "      (M_CmmKomonsakiInfo.JimushoID = @JimushoID) AND "
        strSQL += "       (M_CmmKomonsakiShoriKbn.SubSystemID = @SubSystemID) AND "
        strSQL += "       (M_CmmKomonsakiShoriKbn.SubSystemUseFlg = @SubSystemUseFlg) AND "
        strSQL += "       (M_CmmKomonsakiInfo.HojinKojinKbn = @HojinKojinKbn) AND "
        ' Only calendar years are compared, e.g. a requested 2008-03-31 matches processing rows
        ' starting anywhere in 2008.
        strSQL += "        (YEAR(M_CmmKomonsakiShoriKbn.FromJigyoNendo) = @FromJigyoNendo) "
        strSQL += "ORDER BY "
        ' The sort by KomonsakiID then NaibuID decides which row survives de-duplication: for K001
        ' with NaibuID 7 and 3, the row with NaibuID 3 comes first and is kept.
        strSQL += "      M_CmmKomonsakiInfo.KomonsakiID ,M_CmmKomonsakiInfo.NaibuID  ASC "
        '2.パラメータの組み立て(基本の対象先抽出用)
        paramsRet = New ParameterCollection()
        paramsRet.Add("@JimushoID", ArgStrJimushoID)
        ' The subsystem is fixed to Koj, only enabled rows are taken, and HojinKojinKbn is fixed
        ' to True, so only corporations are listed and callers have no way to request individuals.
        paramsRet.Add("@SubSystemID", "Koj")
        paramsRet.Add("@SubSystemUseFlg", True)
        paramsRet.Add("@HojinKojinKbn", True)
        paramsRet.Add("@FromJigyoNendo", ArgJigyoNendo.Year)
        '3.SQLの実行(基本情報より対象先を抽出)
        If ArgObjConnection Is Nothing Then
            'Trans未指定Connection未指定
            RetArrayList = ExecSelect(strSQL.ToString, paramsRet, AddressOf GetKomonsakiListRowConverter, ArgIntDataVersion)
        Else
            'Trans指定Connection指定
            RetArrayList = ExecSelect(ArgObjConnection, ArgObjTransaction, strSQL.ToString, paramsRet, AddressOf GetKomonsakiListRowConverter, ArgIntDataVersion)
        End If

        '4.対象先ごとのKoj情報取得
        '-- パラメータの編集(NaibuID, ArgIntDataVersion は実行毎に設定変更)
        paramsRet = New ParameterCollection()
        paramsRet.Add("@JimushoID", ArgStrJimushoID)
        ' @NaibuID is added without a value; the loop sets it for each client before its query,
        ' and this one collection, with its fixed @JimushoID, is reused for every client.
        paramsRet.Add("@NaibuID")

        ' Converting to a typed array works because GetKomonsakiListRowConverter creates only
        ' ShzKomonsakiKojListData objects.
        Dim source() As ShzKomonsakiKojListData = _
        CType(RetArrayList.ToArray(GetType(ShzKomonsakiKojListData)), ShzKomonsakiKojListData())

        '対象先の重複を避ける
        '-- 同じ対象先IDが複数行ある場合は最初の行のみ残す

        '行ごとに重複チェック
        Dim CheckHash As New Hashtable
        ' Holds the KomonsakiID values seen so far, and only key presence matters. Keys are
        ' compared as exact strings, so IDs that differ only in letter case count as different
        ' clients.
        Dim TmpList As New ArrayList
        For Each element As ShzKomonsakiKojListData In source
            ' The first occurrence wins: rows (K001, NaibuID 3), (K001, NaibuID 7), (K002, NaibuID
            ' 5) become (K001, 3), (K002, 5).
            If Not CheckHash.Contains(element.KomonsakiID) Then
                TmpList.Add(element)
                CheckHash.Add(element.KomonsakiID, "")
            End If
        Next
        ' source now holds only the kept objects; these same instances are updated in the loop
        ' below and returned.
        source = CType(TmpList.ToArray(GetType(ShzKomonsakiKojListData)), ShzKomonsakiKojListData())

        '対象先ごとのKojデータの取得
        Dim KojResults As ArrayList
        ' One detail query per client, so a list of N clients makes N+1 ExecSelect calls including
        ' the first query.
        For Each kmk As ShzKomonsakiKojListData In source
            'データ取得用SQL
            strSQL = "SELECT GenkaBesshikbn, GenkaSu, FudosanBesshiKbn, FudosanSu "
            strSQL += "FROM "
            ' The table name keeps the literal %NENDO% token; no replacement of it happens in this
            ' class.
            strSQL += "T_KojBase%NENDO% "
            strSQL += "WHERE "
            strSQL += "JimushoID = @JimushoID "
            strSQL += "AND "
            strSQL += "NaibuID = @NaibuID "

            ' Rebinding the value each time is what points the shared collection at the current
            ' client.
            paramsRet.Items("@NaibuID").Value = kmk.NaibuID
            ' ArgIntDataVersion is overwritten with this client's own DataVersion before each
            ' call, so the caller's value affects only the first query.
            ArgIntDataVersion = kmk.DataVersion
            If ArgObjConnection Is Nothing Then
                KojResults = ExecSelect(strSQL.ToString, paramsRet, AddressOf GetKojRowConverter, ArgIntDataVersion)
            Else
                KojResults = ExecSelect(ArgObjConnection, ArgObjTransaction, strSQL.ToString, _
                     paramsRet, AddressOf GetKojRowConverter, ArgIntDataVersion)
            End If

            ' When no detail row exists, the four Genka/Fudosan properties keep whatever they held
            ' after the first row converter, which never sets them; when several rows match, only
            ' the first is used.
            If Not KojResults Is Nothing AndAlso KojResults.Count <> 0 Then
                '-- 情報を統合させる。
                Dim KojResult As KojResultData = CType(KojResults(0), KojResultData)
                kmk.GenkaBesshikbn = KojResult.GenkaBesshikbn
                kmk.GenkaSu = KojResult.GenkaSu
                kmk.FudosanBesshiKbn = KojResult.FudosanBesshiKbn
                kmk.FudosanSu = KojResult.FudosanSu
            End If
        Next

        ' Returns the de-duplicated array in KomonsakiID order with the detail values merged in.
        Return source

    End Function

#End Region

#Region "SQL組み立て関連処理"
    Private Function FuncStrSetSQL() As String
        Dim strSQL As String

        '===== 基本情報SubShori ==================================================================
        strSQL = "SELECT "
        strSQL += "      M_CmmKomonsakiInfo.JimushoID, M_CmmKomonsakiInfo.NaibuID, "
        strSQL += "       M_CmmKomonsakiInfo.KomonsakiID, M_CmmKomonsakiInfo.KomonsakiName, "
        strSQL += "       M_CmmKomonsakiInfo.HojinKojinKbn, M_CmmKomonsakiInfo.FukusuJigyoKbn, "
        strSQL += "       M_CmmKomonsakiInfo.ParentKbn, "
        strSQL += "       M_CmmKomonsakiInfo.ParentNaibuID, M_CmmKomonsakiInfo.GroupID, "
        strSQL += "       M_CmmKomonsakiInfo.FromJigyoNendo AS FromBasicJigyoNendo, "
        strSQL += "       M_CmmKomonsakiInfo.ToJigyoNendo AS ToBasicJigyoNendo, "
        strSQL += "       M_CmmKomonsakiShoriKbn.FromJigyoNendo, M_CmmKomonsakiShoriKbn.ToJigyoNendo, "
        strSQL += "       M_CmmKomonsakiInfo.TeishutsusakiZeimushoName,"
        strSQL += "      M_CmmKomonsakiInfo.ShinkokushoShuruiKbn, "

        strSQL += "       T_KojBase%NENDO%.GenkaBesshikbn, T_KojBase%NENDO%.GenkaSu, "
        strSQL += "       T_KojBase%NENDO%.FudosanBesshiKbn, T_KojBase%NENDO%.FudosanSu "

        strSQL += "FROM "
        strSQL += "      M_CmmKomonsakiInfo INNER JOIN M_CmmKomonsakiShoriKbn ON "
        strSQL += "        M_CmmKomonsakiInfo.JimushoID = M_CmmKomonsakiShoriKbn.JimushoID AND "
        strSQL += "        M_CmmKomonsakiInfo.NaibuID = M_CmmKomonsakiShoriKbn.NaibuID "
        strSQL += "       LEFT OUTER JOIN T_KojBase%NENDO% ON "
        strSQL += "        M_CmmKomonsakiInfo.NaibuID = T_KojBase%NENDO%.NaibuID AND "
        strSQL += "        M_CmmKomonsakiInfo.JimushoID = T_KojBase%NENDO%.JimushoID "
        strSQL += "       COLLATE Japanese_BIN "

        strSQL += "WHERE "
        strSQL += "      (M_CmmKomonsakiInfo.JimushoID = @JimushoID) AND "
        strSQL += "       (M_CmmKomonsakiShoriKbn.SubSystemID = @SubSystemID) AND "
        strSQL += "       (M_CmmKomonsakiShoriKbn.SubSystemUseFlg = @SubSystemUseFlg) AND "
        strSQL += "       (M_CmmKomonsakiInfo.HojinKojinKbn = @HojinKojinKbn) AND "
        strSQL += "       (YEAR(M_CmmKomonsakiShoriKbn.FromJigyoNendo) = @FromJigyoNendo) "
        strSQL += "ORDER BY "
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
    ''' <returns>パラメータ群</returns>
    ''' <remarks>
    ''' <para>作成日 : 2008/01/23</para>
    ''' </remarks>
    Public Function FuncSetParameters( _
                    ByVal ArgStrJimushoID As String, _
                    ByVal ArgJigyoNendo As Date, _
                    ByVal ArgIntDataVersion As Integer _
                            )
        ' Produces the same five values GetKomonsakiList binds for its first query: the office ID,
        ' the Koj subsystem, the enabled flag, the corporation flag and the year of ArgJigyoNendo.
        ' The result is typed Object because the function has no As clause.
        Dim paramsRet As New ParameterCollection

        paramsRet.Add("@JimushoID", ArgStrJimushoID)
        paramsRet.Add("@SubSystemID", "Koj")
        paramsRet.Add("@SubSystemUseFlg", True)
        paramsRet.Add("@HojinKojinKbn", True)
        paramsRet.Add("@FromJigyoNendo", ArgJigyoNendo.Year)

        Return paramsRet

    End Function
#End Region

#Region "戻り値RowConverter群"
    ''' <summary>
    ''' 対象先情報を返すRowConverter
    ''' </summary>
    ''' <param name="ArgObjReader">レコードデータ</param>
    ''' <returns>対象先オブジェクト</returns>
    ''' <remarks>
    ''' <para>作成日 : 2008/01/23</para>
    ''' <para>履歴   : 1.1.0 2008/01/25 対象先表項目追加、順番変更</para>
    ''' </remarks>
    Private Function GetKomonsakiListRowConverter(ByVal ArgObjReader As SqlClient.SqlDataReader) As Object
        ' Maps one row of the first query; unlike the Shz converter, it reads the
        ' ShinkokushoShuruiKbn column itself, and it also keeps DataVersion for the detail
        ' queries.
        Dim RetData As New ShzKomonsakiKojListData

        RetData.JimushoID = NStr(ArgObjReader.Item("JimushoID")).Trim
        RetData.NaibuID = NInt(ArgObjReader.Item("NaibuID"))
        RetData.KomonsakiID = NStr(ArgObjReader.Item("KomonsakiID")).Trim
        RetData.KomonsakiName = NStr(ArgObjReader.Item("KomonsakiName")).Trim
        RetData.HojinKojinKbn = NBool(ArgObjReader.Item("HojinKojinKbn"))
        RetData.FukusuJigyoKbn = NBool(ArgObjReader.Item("FukusuJigyoKbn"))
        RetData.ParentKbn = NBool(ArgObjReader.Item("ParentKbn"))
        RetData.ParentNaibuID = NInt(ArgObjReader.Item("ParentNaibuID"))
        RetData.GroupID = NInt(ArgObjReader.Item("GroupID"))
        ' Date columns are copied only when not DBNull; for a null, the property keeps its initial
        ' value.
        If Not IsDBNull(ArgObjReader.Item("FromBasicJigyoNendo")) Then _
            RetData.FromBasicJigyoNendo = CDate(ArgObjReader.Item("FromBasicJigyoNendo"))
        If Not IsDBNull(ArgObjReader.Item("ToBasicJigyoNendo")) Then _
            RetData.ToBasicJigyoNendo = CDate(ArgObjReader.Item("ToBasicJigyoNendo"))
        RetData.ShinkokushoShuruiKbn = NInt(ArgObjReader.Item("ShinkokushoShuruiKbn"))
        RetData.TeishutsusakiZeimushoName = NStr(ArgObjReader.Item("TeishutsusakiZeimushoName")).Trim

        '2007/04/18
        '順番変更
        If Not IsDBNull(ArgObjReader.Item("FromJigyoNendo")) Then _
            RetData.FromJigyoNendo = CDate(ArgObjReader.Item("FromJigyoNendo"))
        If Not IsDBNull(ArgObjReader.Item("ToJigyoNendo")) Then _
            RetData.ToJigyoNendo = CDate(ArgObjReader.Item("ToJigyoNendo"))
        ' The DataVersion read here is what the loop in GetKomonsakiList passes to ExecSelect for
        ' this client's detail query.
        RetData.DataVersion = NInt(ArgObjReader.Item("DataVersion"))

        Return RetData
    End Function
    ''' <summary>
    ''' Nullを0に置き換える
    ''' </summary>
    ''' <param name="ArgObjNum">置き換え対象</param>
    ''' <returns>置き換えられた結果オブジェクト</returns>
    ''' <remarks>
    ''' <para>作成日 : 2008/01/23</para>
    ''' </remarks>
    Private Function FuncCHGNull(ByVal ArgObjNum As Object) As Object
        If IsDBNull(ArgObjNum) Then
            Return 0
        ElseIf Trim(CStr(ArgObjNum)) = "" Then
            Return 0
        Else
            Return ArgObjNum
        End If
    End Function
    ''' <summary>
    ''' Koj情報の取得結果
    ''' </summary>
    ''' <remarks>
    ''' <para>作成日 : 2008/01/23</para>
    ''' </remarks>
    Private Class KojResultData
        ''' <summary>
        ''' Private holder for one T_KojBase row; it lives only between GetKojRowConverter and the
        ''' merge in GetKomonsakiList, which copies its four values onto the client object.
        ''' </summary>
        Dim m_GenkaBesshikbn As Boolean
        Public Property GenkaBesshikbn() As Boolean
            Get
                Return Me.m_GenkaBesshikbn
            End Get
            Set(ByVal Value As Boolean)
                Me.m_GenkaBesshikbn = Value
            End Set
        End Property
        Dim m_GenkaSu As Integer
        Public Property GenkaSu() As Integer
            Get
                Return Me.m_GenkaSu
            End Get
            Set(ByVal Value As Integer)
                Me.m_GenkaSu = Value
            End Set
        End Property

        Dim m_FudosanBesshiKbn As Boolean
        Public Property FudosanBesshiKbn() As Boolean
            Get
                Return Me.m_FudosanBesshiKbn
            End Get
            Set(ByVal Value As Boolean)
                Me.m_FudosanBesshiKbn = Value
            End Set
        End Property
        Dim m_FudosanSu As Integer
        Public Property FudosanSu() As Integer
            Get
                Return Me.m_FudosanSu
            End Get
            Set(ByVal Value As Integer)
                Me.m_FudosanSu = Value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' 行オブジェクトを払い出すRowConverter
    ''' </summary>
    ''' <param name="Reader">対象データ</param>
    ''' <returns>行オブジェクト</returns>
    ''' <remarks>
    ''' <para>作成日 : 2008/01/23</para>
    ''' </remarks>
    Private Function GetKojRowConverter(ByVal Reader As SqlClient.SqlDataReader) As Object

        ' Reads the four columns of the detail query by name, so the SELECT list there and these
        ' names must match; each value passes through NBool or NInt before assignment.
        Dim item As New KojResultData

        item.GenkaBesshikbn = NBool(Reader.Item("GenkaBesshikbn"))
        item.GenkaSu = NInt(Reader.Item("GenkaSu"))
        item.FudosanBesshiKbn = NBool(Reader.Item("FudosanBesshiKbn"))
        item.FudosanSu = NInt(Reader.Item("FudosanSu"))

        Return item

    End Function

#End Region

End Class
