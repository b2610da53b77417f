' Converts consumer-tax return data held in the shared dataResultDs dataset from one return layout
' (申告書様式区分) and schedule layout (付表様式区分) to another. GetDBConvertSourceData loads dataResultDs
' from the database. The Convert routines then copy data between the per-version tables of that
' dataset in stages. SaveDBConvertedData runs the general or simplified calculation and writes the
' merged result back with a delete-then-insert. The IsSame functions report whether the before and
' after settings match, and the Clear routines swap the first row of a schedule table for a blank
' one whose listed flags start at False.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "メンバ"

#End Region

#Region "変換処理(private)"

    ''' <summary>
    ''' (特別)課税仕入れ算定方式の変換処理
    ''' </summary>
    ''' <param name="beforeShinkokushoYoshikiKbn">変換前申告書様式</param>
    ''' <param name="afterShinkokushoYoshikiKbn">変換後申告書様式</param>
    ''' <param name="beforeTokuKazeiShiireYoshikiSelectKbn">変換選択設定(変換前)</param>
    ''' <param name="afterTokuKazeiShiireYoshikiSelectKbn">変換選択設定(変換後)</param>
    ''' <remarks></remarks>
    Private Sub ConvertTokuKazeiShiire(ByVal beforeShinkokushoYoshikiKbn As String, ByVal afterShinkokushoYoshikiKbn As String, ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String, ByVal afterTokuKazeiShiireYoshikiSelectKbn As String)
        '変換前：３（IFEx4045) 変換後：３（簡易除く）で変換前・変換後の(特別)課税仕入れ算定方式設定が異なる場合
        If beforeShinkokushoYoshikiKbn.Equals("3") AndAlso afterShinkokushoYoshikiKbn.Equals("3") _
            AndAlso beforeTokuKazeiShiireYoshikiSelectKbn.Equals("0") AndAlso afterTokuKazeiShiireYoshikiSelectKbn.Equals("1") Then
            'V27Shz　一般用申告書から七表と八表（特別控除割合を使用しない方式）を作成
            SetV272TokuKazeiShiireDataFromV272ShinkokuIppan()
        End If

    End Sub

    ''' <summary>
    ''' 計算処理（税抜・税込 または その他消費税額または5%消費税額のみ）を行う
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <param name="kazeiKbn">課税区分(0=一般、1=簡易、2=その他消費税額のみ、3=5%消費税額のみ)</param>
    ''' <remarks></remarks>
    Private Function Calculate(ByVal usercontext As UserContextData, ByVal kazeiKbn As String) As DataSet
        ' Calculate picks ShzCalcLogic.IppanAll for kubun 0, 2 and 3 and KaniAll for kubun 1, and
        ' gives either one the whole of dataResultDs through GetAllDataSet. For example, kubun "3"
        ' (5%消費税額のみ) takes the general path. SaveDBConvertedData passes the returned DataSet on to
        ' the merge.
        Dim calcDs As DataSet = Nothing
        ' Equals is called on kazeiKbn itself, so a Nothing kubun raises NullReferenceException
        ' instead of falling through to the Nothing result.
        If kazeiKbn.Equals("0") OrElse kazeiKbn.Equals("2") OrElse kazeiKbn.Equals("3") Then
            '一般（税抜・税込 または その他消費税額）
            calcDs = New ShzCalcLogic().IppanAll(usercontext, dataResultDs.GetAllDataSet())
        ElseIf kazeiKbn.Equals("1") Then
            '簡易
            calcDs = New ShzCalcLogic().KaniAll(usercontext, dataResultDs.GetAllDataSet())
        End If

        ' For any other kubun, no calculation runs and the function returns
        ' Nothing.
        Return calcDs
    End Function

    ''' <summary>
    ''' 八表１（一般用）を初期化する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub Clear8PerFuhyo1Data(ByVal userContext As UserContextData)

        '既存のデータテーブル削除（フラグを立てているため）
        If dataResultDs.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan.Rows.Count > 0 Then dataResultDs.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan.Rows.RemoveAt(0)

        ' The old row was removed with RemoveAt, not marked Deleted, so it leaves the
        ' collection entirely. An empty table has nothing removed, and
        ' only its first row is replaced. Columns not set below keep their column default.
        Dim addRow = dataResultDs.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan.NewT_Shz8perFhyo1IppanRow
        ' The key columns come from the user context: JimushoID directly and NaibuID through
        ' Komonsaki. The blank row therefore carries the same keys that the loaded data was
        ' selected under.
        With addRow
            .JimushoID = userContext.JimushoID
            .NaibuID = userContext.Komonsaki.NaibuID
            .Fhyo1Kingaku1AKbn = False
            .Fhyo1Kingaku1BKbn = False
            .Fhyo1Kingaku1CKbn = False
            .Fhyo1Kingaku2AKbn = False
            .Fhyo1Kingaku2BKbn = False
            .Fhyo1Kingaku2CKbn = False
            .Fhyo1Kingaku3AKbn = False
            .Fhyo1Kingaku3BKbn = False
            .Fhyo1Kingaku3CKbn = False
            .Fhyo1Kingaku4AKbn = False
            .Fhyo1Kingaku4BKbn = False
            .Fhyo1Kingaku4CKbn = False
            .Fhyo1Kingaku11BKbn = False
            .Fhyo1Kingaku11CKbn = False
            .Fhyo1Kingaku12BKbn = False
            .Fhyo1Kingaku12CKbn = False
            ' The acting user is stamped here as well, just as CopyRowData stamps every copied
            ' row.
            .LastUpdateUserID = userContext.User.UserID
        End With

        'データセットに行追加
        dataResultDs.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan.AddT_Shz8perFhyo1IppanRow(addRow)
    End Sub

    ''' <summary>
    ''' (V27Shz)一般用申告書(付表一)を初期化する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub ClearV272Fhyo1IppanData(ByVal userContext As UserContextData)

        '既存のデータテーブル削除（フラグを立てているため）
        If dataResultDs.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan.Rows.Count > 0 Then dataResultDs.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan.Rows.RemoveAt(0)

        ' Same replacement rule as the 八表１ reset: the first row, if any, is removed
        ' outright, and every N付表1 flag starts as False in the new row.
        Dim addRow = dataResultDs.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan.NewT_ShzV272Fhyo1IppanRow
        With addRow
            .JimushoID = userContext.JimushoID
            .NaibuID = userContext.Komonsaki.NaibuID
            .NFhyo1Kingaku1AKbn = False
            .NFhyo1Kingaku1BKbn = False
            .NFhyo1Kingaku1CKbn = False
            .NFhyo1Kingaku1_1AKbn = False
            .NFhyo1Kingaku1_1BKbn = False
            .NFhyo1Kingaku1_1CKbn = False
            .NFhyo1Kingaku1_2CKbn = False
            .NFhyo1Kingaku2AKbn = False
            .NFhyo1Kingaku2BKbn = False
            .NFhyo1Kingaku2CKbn = False
            .NFhyo1Kingaku3AKbn = False
            .NFhyo1Kingaku3BKbn = False
            .NFhyo1Kingaku3CKbn = False
            .NFhyo1Kingaku4AKbn = False
            .NFhyo1Kingaku4BKbn = False
            .NFhyo1Kingaku4CKbn = False
            .NFhyo1Kingaku5AKbn = False
            .NFhyo1Kingaku5BKbn = False
            .NFhyo1Kingaku5CKbn = False
            .NFhyo1Kingaku11BKbn = False
            .NFhyo1Kingaku11CKbn = False
            .NFhyo1Kingaku12BKbn = False
            .NFhyo1Kingaku12CKbn = False
            ' The keys and the LastUpdateUserID stamp follow the same rule as the 八表１ reset, so
            ' the replacement row keeps the current user and client keys.
            .LastUpdateUserID = userContext.User.UserID
        End With

        'データセットに行追加
        dataResultDs.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan.AddT_ShzV272Fhyo1IppanRow(addRow)
    End Sub

    ''' <summary>
    ''' 八表四（簡易用）を初期化する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub Clear8PerFuhyo4Data(ByVal userContext As UserContextData)

        '既存のデータテーブル削除（フラグを立てているため）
        If dataResultDs.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani.Rows.Count > 0 Then dataResultDs.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani.Rows.RemoveAt(0)

        ' This uses the same first-row replacement as the other Clear routines. Any row after the
        ' first is left untouched, and an empty table simply gains the new row.
        Dim addRow = dataResultDs.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani.NewT_Shz8perFhyo4KaniRow
        With addRow
            .JimushoID = userContext.JimushoID
            .NaibuID = userContext.Komonsaki.NaibuID
            .Fhyo4Kingaku1AKbn = False
            .Fhyo4Kingaku1BKbn = False
            .Fhyo4Kingaku1CKbn = False
            .Fhyo4Kingaku1DKbn = False
            .Fhyo4Kingaku2AKbn = False
            .Fhyo4Kingaku2BKbn = False
            .Fhyo4Kingaku2CKbn = False
            .Fhyo4Kingaku4AKbn = False
            .Fhyo4Kingaku4BKbn = False
            .Fhyo4Kingaku4CKbn = False
            .Fhyo4Kingaku5AKbn = False
            .Fhyo4Kingaku5BKbn = False
            .Fhyo4Kingaku5CKbn = False
            .Fhyo4Kingaku11BKbn = False
            .Fhyo4Kingaku11CKbn = False
            .Fhyo4Kingaku12BKbn = False
            .Fhyo4Kingaku12CKbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        'データセットに行追加
        dataResultDs.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani.AddT_Shz8perFhyo4KaniRow(addRow)
    End Sub

    ''' <summary>
    ''' DBから取得したデータを別の行にコピーする
    ''' </summary>
    ''' <param name="destRow">コピー先の行</param>
    ''' <param name="srcRow">コピー元の行</param>
    ''' <param name="destSrcColumnMappingList">コピーする際のコピー先DBカラム名とコピー元DBカラム名の対応リスト</param>
    ''' <param name="lastUpdateUserID">最終更新ユーザIDの設定値</param>
    ''' <remarks></remarks>
    Private Sub CopyRowData( _
        ByVal destRow As DataRow, _
        ByVal srcRow As DataRow, _
        ByVal destSrcColumnMappingList As Dictionary(Of String, String), _
        ByVal lastUpdateUserID As String)

        ' CopyRowData walks the mapping keys as destination column names. Each value is either
        ' read from the named source column or, when the source name is Nothing or empty, replaced
        ' by a default chosen from the destination column type.
        Dim destColumnName As String
        Dim srcColumnName As String
        Dim srcValue As Object
        Dim destColType As Type

        ' Every key must name a column of destRow's table, or the lookup or assignment for it
        ' throws.
        For Each destColumnName In destSrcColumnMappingList.Keys
            srcColumnName = destSrcColumnMappingList.Item(destColumnName)
            ' The value is reset to DBNull on each pass, so nothing from the previous column
            ' carries over.
            srcValue = DBNull.Value

            If String.IsNullOrEmpty(srcColumnName) Then
                'コピーする際のコピー元DBカラム名の指定がない場合、カラムタイプにより初期値を設定
                destColType = destRow.Table.Columns(destColumnName).DataType
                ' Example: an entry with an empty source name writes False into a Boolean
                ' destination column, and DBNull into a Decimal or any other type.
                If destColType Is GetType(Boolean) Then
                    srcValue = False
                ElseIf destColType Is GetType(Decimal) Then
                    srcValue = DBNull.Value
                Else
                    srcValue = DBNull.Value
                End If
            Else
                ' A source name that is not a column of srcRow's table throws here. A DBNull
                ' source value is copied across as DBNull.
                srcValue = srcRow.Item(srcColumnName)
            End If

            ' The DataRow setter converts the value to the column type and throws if it cannot, so
            ' the mapped source and destination columns need compatible types.
            destRow.Item(destColumnName) = srcValue
        Next

        ' This is written after the loop, so it overrides any LastUpdateUserID entry in the
        ' mapping. destRow's table must have this column.
        destRow.Item("LastUpdateUserID") = lastUpdateUserID
    End Sub

    ''' <summary>
    ''' 指定列の改行コードを削除します
    ''' </summary>
    ''' <param name="srcRow">改行を削除する対象行</param>
    ''' <param name="targetColumnNameArray">対象列</param>
    ''' <remarks></remarks>
    Private Sub RemoveColumnValueCrLf(ByVal srcRow As DataRow, ByVal ParamArray targetColumnNameArray As String())
        ' Each named column is rewritten in place on srcRow. An empty name list does nothing, and
        ' every name given must exist in the row's table.
        Dim colName As String
        For Each colName In targetColumnNameArray
            ' DBNull columns are skipped so they stay DBNull. Other values are turned into a
            ' string by NStr before ShzCommonLogic.RemoveCrLf strips the line breaks, and the
            ' string result is assigned back.
            If Not srcRow.IsNull(colName) Then
                '改行を削除
                srcRow.Item(colName) = ShzCommonLogic.RemoveCrLf(Framework.Library.NullReplace.NStr(srcRow.Item(colName)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Form表示時に呼び出される
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub GetDBConvertSourceData(ByVal userContext As UserContextData)
        ' The whole of dataResultDs is replaced with the dataset SelectConvertData returns for
        ' this user context. The Clear, Convert and Calculate steps in this class then read and
        ' write that dataset.
        Dim daoVR051 As New ShzVR051YoshikiSelectResultDac

        ' DBよりデータ取得
        dataResultDs = daoVR051.SelectConvertData(userContext)
    End Sub

    ''' <summary>
    ''' DBに処理後のデータを保存する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kazeiKubun">課税区分</param>
    ''' <remarks></remarks>
    Private Sub SaveDBConvertedData(ByVal userContext As UserContextData, ByVal kazeiKubun As String)
        ' Calculate runs on the converted dataResultDs, and its result is merged back through
        ' MergeToShzVR051YoshikiSelectResultData before DeleteInsertConvertData writes it. A kubun
        ' outside 0 to 3 gives a Nothing calculation result, and that Nothing goes into the merge
        ' unchanged.
        Dim daoVR051 As New ShzVR051YoshikiSelectResultDac

        ' 計算ロジックコール

        Dim calculateDs = Calculate(userContext, kazeiKubun)

        ' DELETE INSERT
        daoVR051.DeleteInsertConvertData(userContext, dataResultDs.MergeToShzVR051YoshikiSelectResultData(calculateDs))
    End Sub

    ''' <summary>
    ''' 変換前と変換後の申告書様式が同じならTrueを返す(VR030用)
    ''' </summary>
    ''' <param name="beforeShinkokushoYoshikiKubun">変換前申告書様式</param>
    ''' <param name="afterShinkokushoYoshikiKubun">変換後申告書様式</param>
    ''' <param name="beforeFuhyoYoshikiKubun">変換前付表用様式</param>
    ''' <param name="afterFuhyoYoshikiKubun">変換後付表用様式</param>
    ''' <param name="beforeTokuKazeiShiireYoshikiSelectKubun">設定変換選択区分</param>
    ''' <param name="afterTokuKazeiShiireYoshikiSelectKubun">設定変換選択区分</param>
    ''' <param name="beforeKeigenTokurei5_1Kubun">5%税率適用分に係る消費税額の表示選択(変換前)</param>
    ''' <param name="afterKeigenTokurei5_1Kubun">5%税率適用分に係る消費税額の表示選択(変換後)</param>
    ''' <param name="beforeKeigenTokurei5_2Kubun">地方消費税額を控除税額とする経過措置を適用分に係る消費税額の表示選択(変換前)</param>
    ''' <param name="afterKeigenTokurei5_2Kubun">地方消費税額を控除税額とする経過措置を適用分に係る消費税額の表示選択(変換後)</param>
    ''' <param name="beforeKeigenTokurei5_3Kubun">8%税率適用分に係る消費税額の表示選択(変換前)</param>
    ''' <param name="afterKeigenTokurei5_3Kubun">8%税率適用分に係る消費税額の表示選択(変換後)</param>
    Private Function IsSameShikokushoYoshikiVR030(ByVal beforeShinkokushoYoshikiKubun As String, ByVal afterShinkokushoYoshikiKubun As String _
                                              , ByVal beforeFuhyoYoshikiKubun As String, ByVal afterFuhyoYoshikiKubun As String _
                                              , ByVal beforeTokuKazeiShiireYoshikiSelectKubun As String, ByVal afterTokuKazeiShiireYoshikiSelectKubun As String _
                                              , ByVal beforeKeigenTokurei5_1Kubun As Boolean, ByVal afterKeigenTokurei5_1Kubun As Boolean _
                                              , ByVal beforeKeigenTokurei5_2Kubun As Boolean, ByVal afterKeigenTokurei5_2Kubun As Boolean _
                                              , ByVal beforeKeigenTokurei5_3Kubun As Boolean, ByVal afterKeigenTokurei5_3Kubun As Boolean _
                                              ) As Boolean

        ' The result starts False, and the Select Case has no Case Else. So a 申告書様式区分 not listed
        ' below, such as "6", returns False even when the before and after values are equal.
        Dim isSame As Boolean = False

        ' This Equals is called on the before value, so a Nothing before-kubun throws. Any
        ' difference in the return layout settles the result at once.
        If Not beforeShinkokushoYoshikiKubun.Equals(afterShinkokushoYoshikiKubun) Then
            'さかのぼっていない時同じデータがある
            Return False
        End If

        ' Which other settings must also match depends on the layout. Example: both values are "3"
        ' with 付表様式 "1" on each side, but the TokuKazeiShiire selection goes from "0" to "1", so
        ' the result is False.
        Select Case beforeShinkokushoYoshikiKubun
            ' Layout 5 compares the 付表様式 and all three 経減特例5 display flags. The TokuKazeiShiire
            ' selection is not looked at.
            Case "5"
                If beforeFuhyoYoshikiKubun.Equals(afterFuhyoYoshikiKubun) _
                    AndAlso beforeKeigenTokurei5_1Kubun = afterKeigenTokurei5_1Kubun _
                    AndAlso beforeKeigenTokurei5_2Kubun = afterKeigenTokurei5_2Kubun _
                    AndAlso beforeKeigenTokurei5_3Kubun = afterKeigenTokurei5_3Kubun Then
                    isSame = True
                End If
            ' Layout 4 ignores the 付表様式 and compares only the three display flags. Example: 付表様式
            ' "0" against "1" with equal flags returns True.
            Case "4"
                If beforeKeigenTokurei5_1Kubun = afterKeigenTokurei5_1Kubun _
                    AndAlso beforeKeigenTokurei5_2Kubun = afterKeigenTokurei5_2Kubun _
                    AndAlso beforeKeigenTokurei5_3Kubun = afterKeigenTokurei5_3Kubun Then
                    isSame = True
                End If
            ' Layout 3 compares the 付表様式 and the (特別)課税仕入れ selection. The display flags do not
            ' affect the result.
            Case "3"
                If beforeFuhyoYoshikiKubun.Equals(afterFuhyoYoshikiKubun) _
                    AndAlso beforeTokuKazeiShiireYoshikiSelectKubun.Equals(afterTokuKazeiShiireYoshikiSelectKubun) Then
                    isSame = True
                End If
            ' Layouts 1 and 2 depend on the 付表様式 alone.
            Case "2", "1"
                If beforeFuhyoYoshikiKubun.Equals(afterFuhyoYoshikiKubun) Then
                    isSame = True
                End If
            ' Layout 0 counts as the same whenever the return layout matches, whatever the other
            ' arguments hold.
            Case "0"
                isSame = True
        End Select

        Return isSame

    End Function

    ''' <summary>
    ''' 変換前と変換後の申告書様式が同じならTrueを返す(VR051用(3%5%コンバート用))
    ''' </summary>
    ''' <param name="beforeShinkokushoYoshikiKubun">変換前申告書様式</param>
    ''' <param name="afterShinkokushoYoshikiKubun">変換後申告書様式</param>
    ''' <param name="beforeFuhyoYoshikiKubun">変換前付表用様式</param>
    ''' <param name="afterFuhyoYoshikiKubun">変換後付表用様式</param>
    ''' <param name="beforeTokuKazeiShiireYoshikiSelectKubun">設定変換選択区分</param>
    ''' <param name="afterTokuKazeiShiireYoshikiSelectKubun">設定変換選択区分</param>
    ''' <param name="beforeKeigenTokurei5_1Kubun">5%税率適用分に係る消費税額の表示選択(変換前)</param>
    ''' <param name="afterKeigenTokurei5_1Kubun">5%税率適用分に係る消費税額の表示選択(変換後)</param>
    ''' <param name="beforeKeigenTokurei5_2Kubun">地方消費税額を控除税額とする経過措置を適用分に係る消費税額の表示選択(変換前)</param>
    ''' <param name="afterKeigenTokurei5_2Kubun">地方消費税額を控除税額とする経過措置を適用分に係る消費税額の表示選択(変換後)</param>
    ''' <param name="beforeKeigenTokurei5_3Kubun">8%税率適用分に係る消費税額の表示選択(変換前)</param>
    ''' <param name="afterKeigenTokurei5_3Kubun">8%税率適用分に係る消費税額の表示選択(変換後)</param>
    ''' <param name="beforeNiwaritokureiKbn">二割特例適用有無(変換前)</param>
    ''' <param name="afterNiwaritokureiKbn">二割特例適用有無(変換後)</param>
    Private Function IsSameShikokushoYoshikiVR051(ByVal beforeShinkokushoYoshikiKubun As String, ByVal afterShinkokushoYoshikiKubun As String _
                                              , ByVal beforeFuhyoYoshikiKubun As String, ByVal afterFuhyoYoshikiKubun As String _
                                              , ByVal beforeTokuKazeiShiireYoshikiSelectKubun As String, ByVal afterTokuKazeiShiireYoshikiSelectKubun As String _
                                              , ByVal beforeKeigenTokurei5_1Kubun As Boolean, ByVal afterKeigenTokurei5_1Kubun As Boolean _
                                              , ByVal beforeKeigenTokurei5_2Kubun As Boolean, ByVal afterKeigenTokurei5_2Kubun As Boolean _
                                              , ByVal beforeKeigenTokurei5_3Kubun As Boolean, ByVal afterKeigenTokurei5_3Kubun As Boolean _
                                              , ByVal beforeNiwaritokureiKbn As Boolean, ByVal afterNiwaritokureiKbn As Boolean _
                                               ) As Boolean

        ' The result starts False. The early exit for differing return layouts mirrors the VR030
        ' check, so the delegated path never sees unequal layouts.
        Dim isSame As Boolean = False

        If Not beforeShinkokushoYoshikiKubun.Equals(afterShinkokushoYoshikiKubun) Then
            'さかのぼっていない時同じデータがある
            Return False
        End If

        ' Layout 6 needs the 付表様式, all three display flags and the 二割特例 flag to match. Every other
        ' layout is handed to the VR030 rules, which take no 二割特例 argument.
        If beforeShinkokushoYoshikiKubun = "6" Then
            If beforeFuhyoYoshikiKubun.Equals(afterFuhyoYoshikiKubun) _
                AndAlso beforeKeigenTokurei5_1Kubun = afterKeigenTokurei5_1Kubun _
                AndAlso beforeKeigenTokurei5_2Kubun = afterKeigenTokurei5_2Kubun _
                AndAlso beforeKeigenTokurei5_3Kubun = afterKeigenTokurei5_3Kubun _
                AndAlso beforeNiwaritokureiKbn = afterNiwaritokureiKbn Then
                isSame = True
            End If
        Else
            ' Example: both layouts are "5" with equal 付表様式 and display flags, but 二割特例 goes from
            ' True to False. The result is still True, because the 二割特例 flag is only compared for
            ' layout 6.
            isSame = IsSameShikokushoYoshikiVR030(beforeShinkokushoYoshikiKubun, afterShinkokushoYoshikiKubun _
                                                  , beforeFuhyoYoshikiKubun, afterFuhyoYoshikiKubun _
                                                  , beforeTokuKazeiShiireYoshikiSelectKubun, afterTokuKazeiShiireYoshikiSelectKubun _
                                                  , beforeKeigenTokurei5_1Kubun, afterKeigenTokurei5_1Kubun _
                                                  , beforeKeigenTokurei5_2Kubun, afterKeigenTokurei5_2Kubun _
                                                  , beforeKeigenTokurei5_3Kubun, afterKeigenTokurei5_3Kubun _
                                                    )
        End If

        Return isSame

    End Function

    '付表の変換を行う（手計算様式での表示だったときの動き)
    ''' <summary>
    ''' 申告書の以前の様式から変換をする
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="beforeShinkokushoYoshikiKubun">変換前申告書様式区分</param>
    ''' <param name="afterShinkokushoYoshikiKubun">変換後申告書様式区分</param>
    ''' <param name="beforeFuhyoYoshikiKubun">変換前付表申告書様式区分</param>
    ''' <param name="afterFuhyoYoshikiKubun">変換後付表申告書様式区分</param>
    ''' <remarks></remarks>
    Private Sub ConvertKazeiTorihikiKeisanhyo(ByVal userContext As UserContextData _
                                , ByVal beforeShinkokushoYoshikiKubun As String, ByVal afterShinkokushoYoshikiKubun As String _
                                , ByVal beforeFuhyoYoshikiKubun As String, ByVal afterFuhyoYoshikiKubun As String _
                                )

        '課税取引金額計算表が表示される(個人の場合)
        If dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True Then
            'いずれかの手計算様式申告書 → いずれかの様式申告書(IPPANとKANIの両方に存在するもの)
            If beforeShinkokushoYoshikiKubun.Equals("0") AndAlso (afterShinkokushoYoshikiKubun.Equals("1") OrElse afterShinkokushoYoshikiKubun.Equals("2")) Then
                '課税取引データ(事業)から八表一(一般)を作成（2行目）
                Set8PerJigyoKazeiDataFromJigyoKazei(userContext)
                ' The rest of the 課税取引 sources (農業, 不動産, 課税売上, 課税仕入) follow the same 事業 step. This
                ' block and the one for the reverse direction are exclusive, so each source moves
                ' one way only.
                Set8PerNogyoKazeiDataFromNogyoKazei(userContext)
                Set8PerFudosanKazeiDataFromFudosanKazei(userContext)
                Set8PerKazeiUriageDataFromKazeiUriage(userContext)
                Set8PerKazeiShiireDataFromKazeiShiire(userContext)
            ElseIf (beforeShinkokushoYoshikiKubun.Equals("1") OrElse beforeShinkokushoYoshikiKubun.Equals("2")) AndAlso afterShinkokushoYoshikiKubun.Equals("0") Then
                '八表一(一般)(事業)から課税取引データを作成（2行目）
                SetJigyoKazeiDataFrom8PerJigyoKazei(userContext)
                ' The reverse case (layout 1 or 2 back to 0) writes the same five sources from the
                ' 8% tables back into the older 課税取引 tables.
                SetNogyoKazeiDataFrom8PerNogyoKazei(userContext)
                SetFudosanKazeiDataFrom8PerFudosanKazei(userContext)
                SetKazeiUriageDataFrom8PerKazeiUriage(userContext)
                SetKazeiShiireDataFrom8PerKazeiShiire(userContext)
            End If

            'すでにVR030の変換が行われている場合（手計算書式の七表を作成する）
            If beforeShinkokushoYoshikiKubun.Equals("1") OrElse beforeShinkokushoYoshikiKubun.Equals("2") OrElse beforeShinkokushoYoshikiKubun.Equals("3") Then
                ' Both layouts must lie in 1 to 3. Only a 付表様式 switch between "0" and "1" then
                ' moves data, and an unchanged 付表様式 copies nothing here.
                If afterShinkokushoYoshikiKubun.Equals("1") OrElse afterShinkokushoYoshikiKubun.Equals("2") OrElse afterShinkokushoYoshikiKubun.Equals("3") Then
                    ' 付表様式 "0" to "1" fills the 8% tables from the V272 tables. The branch below
                    ' copies the other way for "1" to "0".
                    If beforeFuhyoYoshikiKubun.Equals("0") AndAlso afterFuhyoYoshikiKubun.Equals("1") Then
                        '課税取引データ(事業)から一般八表一を作成する（1行目)
                        '手計算様式に使う八表を作成しない様式変更
                        Set8PerJigyoKazeiDataFromV272JigyoKazei(userContext)
                        ' The V272 source tables must already hold the data for 農業, 不動産, 課税売上 and
                        ' 課税仕入, as they do for 事業 above.
                        Set8PerNogyoKazeiDataFromV272NogyoKazei(userContext)
                        Set8PerFudosanKazeiDataFromV272FudosanKazei(userContext)
                        Set8PerKazeiUriageDataFromV272KazeiUriage(userContext)
                        Set8PerKazeiShiireDataFromV272KazeiShiire(userContext)
                    ElseIf beforeFuhyoYoshikiKubun.Equals("1") AndAlso afterFuhyoYoshikiKubun.Equals("0") Then
                        'さかのぼっていない時V272課税取引データを作成する
                        '手計算様式に使う八表を作成しない様式変更
                        SetV272JigyoKazeiDataFrom8PerJigyoKazei(userContext)
                        ' This mirrors the block above: the same five sources are written into the
                        ' V272 tables from the 8% tables.
                        SetV272NogyoKazeiDataFrom8PerNogyoKazei(userContext)
                        SetV272FudosanKazeiDataFrom8PerFudosanKazei(userContext)
                        SetV272KazeiUriageDataFrom8PerKazeiUriage(userContext)
                        SetV272KazeiShiireDataFrom8PerKazeiShiire(userContext)
                    End If
                End If
            End If

            'すでにVR030の変換が行われている場合
            If {"3", "2"}.Contains(beforeShinkokushoYoshikiKubun) AndAlso
               {"4", "5"}.Contains(afterShinkokushoYoshikiKubun) Then
                ' Moving from layout 2 or 3 to 4 or 5, the old 付表様式 selects the source: "0" reads
                ' the V272 tables and "1" reads the 8% tables. Any other value copies nothing.
                If "0".Equals(beforeFuhyoYoshikiKubun) Then
                    Set10PerKazeiJigyoDataFromV272JigyoKazei(userContext)
                    Set10PerKazeiNogyoDataFromV272NogyoKazei(userContext)
                    Set10PerKazeiFudosanDataFromV272FudosanKazei(userContext)
                    Set10PerKazeiUriageDataFromV272KazeiUriage(userContext)
                    Set10PerKazeiShiireDataFromV272KazeiShiire(userContext)
                ElseIf "1".Equals(beforeFuhyoYoshikiKubun) Then
                    ' The five 10% 課税取引 tables are filled here from the 8% tables, in the same
                    ' source order as the V272 branch.
                    Set10PerKazeiJigyoDataFrom8PerJigyoKazei(userContext)
                    Set10PerKazeiNogyoDataFrom8PerNogyoKazei(userContext)
                    Set10PerKazeiFudosanDataFrom8PerFudosanKazei(userContext)
                    Set10PerKazeiUriageDataFrom8PerKazeiUriage(userContext)
                    Set10PerKazeiShiireDataFrom8PerKazeiShiire(userContext)
                End If
            End If
            ' The move from 4 or 5 back to 2 or 3 selects its target by the new 付表様式, mirroring
            ' the block above. Example: "5" to "3" with 付表様式 "1" rewrites the five 8% tables from
            ' the 10% data.
            If {"4", "5"}.Contains(beforeShinkokushoYoshikiKubun) AndAlso
               {"3", "2"}.Contains(afterShinkokushoYoshikiKubun) Then
                If "0".Equals(afterFuhyoYoshikiKubun) Then
                    'V27形式のデータを更新
                    SetV272JigyoKazeiDataFrom10PerKazeiJigyo(userContext)
                    SetV272NogyoKazeiDataFrom10PerKazeiNogyo(userContext)
                    SetV272FudosanKazeiDataFrom10PerKazeiFudosan(userContext)
                    SetV272KazeiUriageDataFrom10PerKazeiUriage(userContext)
                    SetV272KazeiShiireDataFrom10PerKazeiShiire(userContext)
                ElseIf "1".Equals(afterFuhyoYoshikiKubun) Then
                    'Ippan形式のデータを更新
                    Set8PerJigyoKazeiDataFrom10PerKazeiJigyo(userContext)
                    Set8PerNogyoKazeiDataFrom10PerKazeiNogyo(userContext)
                    Set8PerFudosanKazeiDataFrom10PerKazeiFudosan(userContext)
                    Set8PerKazeiUriageDataFrom10PerKazeiUriage(userContext)
                    Set8PerKazeiShiireDataFrom10PerKazeiShiire(userContext)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 申告書の変換をする(令和2年4月改正後ー新)
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="beforeShinkokushoYoshikiKubun">変換前申告書様式区分</param>
    ''' <param name="afterShinkokushoYoshikiKubun">変換後申告書様式区分</param>
    ''' <param name="beforeFuhyoYoshikiKubun">変換前付表申告書様式区分</param>
    ''' <param name="afterFuhyoYoshikiKubun">変換後付表申告書様式区分</param>
    ''' <param name="afterTokuKazeiShiireYoshikiSelectKubun">変換後設定（特例）</param>
    ''' <remarks></remarks>
    Private Sub ConvertUpShinkokushoYoshikiHonsoku(ByVal userContext As UserContextData, ByVal beforeShinkokushoYoshikiKubun As String, ByVal afterShinkokushoYoshikiKubun As String _
                                 , ByVal beforeFuhyoYoshikiKubun As String, ByVal afterFuhyoYoshikiKubun As String _
                                 , ByVal afterTokuKazeiShiireYoshikiSelectKubun As String _
                                )

        ' Kubun codes are compared as strings with <, which orders single-digit codes as numbers.
        ' An after value of "4" throws here, while "5" or "6" passes.
        If afterShinkokushoYoshikiKubun < "5" Then
            Throw New ArgumentException("本メソッドは「令和2年4月改正様式」以降の申告書様式区分への変換を想定しています。")
        End If

        ' The stages are cumulative: each If below tests the old layout against a higher
        ' threshold. Example: "0" to "6" runs the 0, below-3, below-4, below-5 and 6-or-more
        ' stages in that order, each reading what the one before it wrote, while "4" to "5" runs
        ' only the below-5 stage.
        If "0".Equals(beforeShinkokushoYoshikiKubun) Then
            Set8PerFuhyo22DataFromFuhyo2(userContext)
            Set8PerShinkokuIppanDataFromShinkokuIppan()
        End If

        If beforeShinkokushoYoshikiKubun < "2" Then

        End If

        ' Layouts below 3 get V272 data built from the 8% tables. Old 付表様式 "0" copies 付表2 only,
        ' and "1" copies 付表2-2 and then 付表1, with 付表1 using the after-side 特例 selection.
        If beforeShinkokushoYoshikiKubun < "3" Then
            'V27形式のデータを更新
            SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()
            If "0".Equals(beforeFuhyoYoshikiKubun) Then
                SetV272Fuhyo2DataFrom8PerFhyo2()
            ElseIf "1".Equals(beforeFuhyoYoshikiKubun) Then

                '付表2-2を作成
                SetV272Fuhyo22DataFrom8PerFhyo22()
                '付表1
                SetV272Fuhyo1DataFrom8PerFhyo1(afterTokuKazeiShiireYoshikiSelectKubun)
            End If
        End If

        ' Below layout 4, the V272 付表2 and 付表2-2 are first aligned to the target 付表様式. With string
        ' order, "0" to "1" builds 付表2-2 from 付表2, and an equal 付表様式 leaves both untouched. The
        ' 10% Ippan tables are then filled from V272.
        If beforeShinkokushoYoshikiKubun < "4" Then
            'V27形式のデータを更新
            If beforeFuhyoYoshikiKubun < afterFuhyoYoshikiKubun Then
                'V27形式の付表2.2のデータ作成（付表2のデータを編集して作成する）
                SetV272Fhyo22DataFromV272Fhyo2(userContext)
            ElseIf afterFuhyoYoshikiKubun < beforeFuhyoYoshikiKubun Then
                'V27形式の付表2のデータ作成（付表2.2のデータを編集して作成する）
                SetV272Fhyo2DataFromV272Fhyo22()
            End If

            If "0".Equals(afterFuhyoYoshikiKubun) Then
                'Ippanレイアウト用(付表二2-2)データを更新
                Set10PerFhyo2_2IppanDataFromV272Fhyo2Ippan()
            ElseIf "1".Equals(afterFuhyoYoshikiKubun) Then
                'Ippanレイアウト用(付表一2, 付表二2-2)データを更新
                Set10PerFhyo1_2IppanDataFromV272Fhyo1Ippan()
                ' With 付表様式 "1", 付表一2 is filled before 付表二2-2. Both come from the V272 tables
                ' aligned just above.
                Set10PerFhyo2_2IppanDataFromV272Fhyo2_2Ippan()
            End If
            ' The 10% 申告書 copy runs whatever the 付表様式 is, after the schedule copies.
            Set10PerShinkokuIppanDataFromV272ShinkokuIppan()
        End If

        ' Below layout 5, the VR030 tables are filled from the 10% data. A 付表様式 other than "0" or
        ' "1" copies nothing.
        If beforeShinkokushoYoshikiKubun < "5" Then
            '変換先が手計算様式
            If "0".Equals(afterFuhyoYoshikiKubun) Then
                'IPPAN
                SetVR030Fhyo1_3IppanDataFrom10PerFhyo1_1Ippan(userContext)
                SetVR030Fhyo2_1IppanDataFrom10PerFhyo2_1Ippan(userContext)
                ' This reads the VR030 付表2-1 written on the line above, so the two calls must stay
                ' in this order.
                SetVR030Fhyo2_3IppanDataFromVR030Fhyo2_1Ippan(userContext)
            ElseIf "1".Equals(afterFuhyoYoshikiKubun) Then
                'IPPAN
                SetVR030Fhyo2_1IppanDataFrom10PerFhyo2_1Ippan(userContext)
                SetVR030Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan(userContext)
            End If
        End If

        '変換先が様式14～
        If "6" <= afterShinkokushoYoshikiKubun Then
            ' This runs only for a target layout of "6" or higher. It reads the 10% 申告書 data that
            ' the earlier stages produced or that was already loaded.
            SetVR051ShinkokushoIppanDataFrom10PerShinkokushoIppan(userContext)
            '個人
            If dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True Then
                ' The five VR060 課税取引 copies run only when the first M_CmmKomonsakiInfo row has
                ' HojinKojinKbn True. That check reads row 0, so the table must hold at least one
                ' row.
                SetVR060KazeiJigyoDataFrom10PerKazeiJigyo(userContext)
                SetVR060KazeiNogyoDataFrom10PerKazeiNogyo(userContext)
                SetVR060KazeiFudosanDataFrom10PerKazeiFudosan(userContext)
                SetVR060KazeiUriageDataFrom10PerKazeiUriage(userContext)
                SetVR060KazeiShiireDataFrom10PerKazeiShiire(userContext)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 申告書簡易様式への変換(令和2年4月改正様式)
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="beforeShinkokushoYoshikiKubun">変換前申告書様式区分</param>
    ''' <param name="afterShinkokushoYoshikiKubun">変換後申告書様式区分</param>
    ''' <param name="beforeFuhyoYoshikiKubun">変換前付表申告書様式区分</param>
    ''' <param name="afterFuhyoYoshikiKubun">変換後付表申告書様式区分</param>
    ''' <remarks></remarks>
    Private Sub ConvertUpShinkokushoYoshikiKani(ByVal userContext As UserContextData, ByVal beforeShinkokushoYoshikiKubun As String, ByVal afterShinkokushoYoshikiKubun As String _
                                 , ByVal beforeFuhyoYoshikiKubun As String, ByVal afterFuhyoYoshikiKubun As String _
                                )

        ' This has the same guard and cumulative stage order as the general conversion, using 付表5,
        ' 付表4 and the 6Shu tables in place of 付表2, 付表1 and V272. Example: "4" to "6" runs the
        ' below-5 and 6-or-more stages.
        If afterShinkokushoYoshikiKubun < "5" Then
            Throw New ArgumentException("本メソッドは「令和2年4月改正様式」以降の申告書様式区分への変換を想定しています。")
        End If

        ' Layout 0 data first moves into the 8% 付表5-2 and 8% 簡易申告書 tables, which the below-2 stage
        ' then reads.
        If "0".Equals(beforeShinkokushoYoshikiKubun) Then
            Set8PerFuhyo52DataFromFuhyo5(userContext)
            Set8PerShinkokuKaniDataFromShinkokuKani()
        End If

        If beforeShinkokushoYoshikiKubun < "2" Then

            ' The old 付表様式 chooses between a 付表5 copy ("0") and a 付表5-2 copy ("1") into the 6Shu
            ' tables. Any other value skips both.
            If "0".Equals(beforeFuhyoYoshikiKubun) Then
                'V27形式のデータを更新
                Set6ShuFuhyo5DataFrom8PerFuhyo5()
            ElseIf "1".Equals(beforeFuhyoYoshikiKubun) Then
                'V27形式のデータを更新
                Set6ShuFuhyo52DataFrom8PerFuhyo52()
            End If
            ' The 簡易申告書 copy into 6Shu runs for every old 付表様式 below layout 2.
            Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
        End If

        If beforeShinkokushoYoshikiKubun < "3" Then
        End If

        ' Below layout 4, the 6Shu 付表5 and 付表5-2 are aligned to the target 付表様式 by string order
        ' before the 10% 簡易 tables are filled from them.
        If beforeShinkokushoYoshikiKubun < "4" Then
            '※本パターンでは変換後付表様式が「手計算様式」である場合は存在しない
            'V27形式のデータを更新
            If beforeFuhyoYoshikiKubun < afterFuhyoYoshikiKubun Then
                'V27形式の付表5_2のデータ作成（付表5のデータを編集して作成する）
                Set6ShuFuhyo52DataFrom6ShuFuhyo5(userContext)
            ElseIf afterFuhyoYoshikiKubun < beforeFuhyoYoshikiKubun Then
                'V27形式の付表5のデータ作成（付表5_2のデータを編集して作成する）
                Set6ShuFuhyo5DataFrom6ShuFuhyo52()
            End If

            ' Target 付表様式 "0" fills only the 10% 付表5-2 from the 6Shu 付表5 data.
            If "0".Equals(afterFuhyoYoshikiKubun) Then
                Set10PerFhyo5_2KaniDataFrom6ShuFhyo5Kani()
            ElseIf "1".Equals(afterFuhyoYoshikiKubun) Then
                ' Target "1" also fills the 10% 付表4-2, reading the 8% 付表4 table rather than a 6Shu
                ' table.
                Set10PerFhyo4_2KaniDataFrom8perFhyo4Kani()
                Set10PerFhyo5_2KaniDataFrom6ShuFhyo5_2Kani()
            End If
            ' The 10% 簡易申告書 copy runs for any target 付表様式, after the schedule copies.
            Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()

        End If

        ' Below layout 5 with target 付表様式 "0", the VR030 付表4-3 and 付表5-3 come from the 10% 付表4-1
        ' and 付表5-1 tables. Target "1" copies nothing in this stage.
        If beforeShinkokushoYoshikiKubun < "5" Then
            '変換先が手計算様式
            If "0".Equals(afterFuhyoYoshikiKubun) Then
                SetVR030Fhyo4_3KaniDataFrom10PerFhyo4_1Kani(userContext)
                SetVR030Fhyo5_3KaniDataFrom10PerFhyo5_1Kani(userContext)
            ElseIf "1".Equals(afterFuhyoYoshikiKubun) Then
                '※本パターンでは変換後付表様式が「手計算様式」である場合は存在しない
            End If
        End If

        '変換先が様式14～
        If "6" <= afterShinkokushoYoshikiKubun Then
            ' From layout "6" on, the VR051 簡易 data is filled from the 10% 簡易申告書 tables. The same
            ' five VR060 copies as the general conversion follow, under the same row-0
            ' HojinKojinKbn check.
            SetVR051ShinkokushoKaniDataFrom10PerShinkokushoKani(userContext)
            '個人
            If dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True Then
                ' These calls are identical to the general conversion's VR060 block. The 課税取引
                ' tables are therefore filled by the same steps whichever return type is the
                ' target.
                SetVR060KazeiJigyoDataFrom10PerKazeiJigyo(userContext)
                SetVR060KazeiNogyoDataFrom10PerKazeiNogyo(userContext)
                SetVR060KazeiFudosanDataFrom10PerKazeiFudosan(userContext)
                SetVR060KazeiUriageDataFrom10PerKazeiUriage(userContext)
                SetVR060KazeiShiireDataFrom10PerKazeiShiire(userContext)
            End If
        End If

    End Sub

#End Region

End Class
