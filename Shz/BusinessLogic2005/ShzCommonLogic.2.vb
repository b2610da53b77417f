' These methods prepare the data for a new tax period when the business year changes. Each one
' builds a fresh single-row typed table for one form and appends a copy of that table to the
' caller's newDs. The order is always the same: merge the prior-period DataSet into a typed
' instance, take its first row or a blank one, fill a new row, add that row, then copy the table
' into newDs. The form methods take over no values from the prior period; they set the IDs, clear
' every listed flag and record the user. TransferShz8PerShinkokushoIppan also copies the prior
' period's N-prefixed header, bank and note columns. Several methods can share one newDs, but each
' table name may be added to it only once.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.Const
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.BusinessLogic2005.Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data.DataSetExtended

Partial Public Class ShzCommonLogic
    Inherits BusinessLogicBase

#Region "事業年度期間を変更する "
#Region "内部関数"
#Region "新課税期間に取り込む（以降）"
    ''' <summary>
    ''' 新課税期間へ転記を行うメソッド集（以降）
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="newNaibuID">新しい内部ID</param>
    ''' <param name="oldDs">TransferDsから渡される今回のDataSet型にキャスト済の課税期間をキーとした過年度データセット</param>
    ''' <param name="newDs">転記先のデータセット</param>
    ''' <returns>転記済データセット</returns>
    ''' <remarks>T_Shz8perFhyo1Ippan</remarks>
    Private Function TransferShz8perFhyo1Ippan(ByVal userContext As UserContextData, _
                                               ByVal newNaibuID As Integer, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet

        '【一般】付表１の取り込み
        '前期から金額のみの取り込みではないメソッド。

        '新DataSet定義
        Dim newShz8perFhyo1IppanTable As Shz8perFhyo1IppanData.T_Shz8perFhyo1IppanRow
        ' This typed DataSet holds only the newly built row. The caller gets a copy of its table,
        ' so this local instance is dropped once the method returns.
        Dim newShz8perFhyo1IppanDs As Shz8perFhyo1IppanData
        ''旧dataset定義
        Dim oldShz8perFhyo1IppanTable As Shz8perFhyo1IppanData.T_Shz8perFhyo1IppanRow

        '過年度データセットを型付きデータセットにキャストし直す
        Dim oldShz8perFhyo1IppanDs As New Shz8perFhyo1IppanData
        ' Merge matches tables by name. Only a table in oldDs with the typed table's name fills
        ' it; any other table is merged alongside it, and the typed table then stays empty.
        oldShz8perFhyo1IppanDs.Merge(oldDs)

        '行は必ず1件しかないため、count=0なら行新規追加、1件あるなら１行目を取得
        If oldShz8perFhyo1IppanDs.T_Shz8perFhyo1Ippan.Count = 0 Then
            ' NewRow creates a row that is not attached to the table. An empty prior period
            ' therefore yields a blank detached row rather than an out-of-range error from
            ' Item(0).
            oldShz8perFhyo1IppanTable = oldShz8perFhyo1IppanDs.T_Shz8perFhyo1Ippan.NewT_Shz8perFhyo1IppanRow()
        Else
            ' If the merged table holds two or more rows, only the first is taken and the rest are
            ' ignored.
            oldShz8perFhyo1IppanTable = oldShz8perFhyo1IppanDs.T_Shz8perFhyo1Ippan.Item(0)
        End If

        '新行データセットをインスタンス化
        newShz8perFhyo1IppanDs = New Shz8perFhyo1IppanData()
        '新行データセットに新行追加する
        newShz8perFhyo1IppanTable = newShz8perFhyo1IppanDs.T_Shz8perFhyo1Ippan.NewT_Shz8perFhyo1IppanRow
        ' The row begins with the typed table's column defaults. Only the ID, flag and user
        ' columns are set here, so no amount from the prior period is carried into the new period.
        With newShz8perFhyo1IppanTable
            ' The office ID comes from the logged-in context, while NaibuID comes from the
            ' caller's new ID. That ID ties the row to the new period rather than the old one.
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID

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

            ' The logged-in user is recorded as the last updater of the new row.
            .LastUpdateUserID = userContext.User.UserID
        End With

        '行追加
        newShz8perFhyo1IppanDs.T_Shz8perFhyo1Ippan.AddT_Shz8perFhyo1IppanRow(newShz8perFhyo1IppanTable)
        ' Copy is needed because a DataTable can belong to only one DataSet, and adding the
        ' original would throw. Tables.Add also throws if newDs already holds a table of that
        ' name, so this call can succeed only once per newDs.
        newDs.Tables.Add(newShz8perFhyo1IppanDs.Tables(0).Copy())

        ' The returned value is the same newDs instance that was passed in, now holding one more
        ' table, so the caller can pass it on to the next transfer.
        Return newDs
    End Function

    ''' <summary>
    ''' 新課税期間へ転記を行うメソッド集（以降）
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="newNaibuID">新しい内部ID</param>
    ''' <param name="oldDs">TransferDsから渡される今回のDataSet型にキャスト済の課税期間をキーとした過年度データセット</param>
    ''' <param name="newDs">転記先のデータセット</param>
    ''' <returns>転記済データセット</returns>
    ''' <remarks>T_Shz8perFhyo2Ippan</remarks>
    Private Function TransferShz8perFhyo2Ippan(ByVal userContext As UserContextData, _
                                               ByVal newNaibuID As Integer, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet

        '【一般】付表２の取り込み
        '前期から金額のみの取り込みではないメソッド。

        '新DataSet定義
        Dim newShz8perFhyo2IppanTable As Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow
        ' This holds the single new form 2 row; only a copy of its table leaves the method.
        Dim newShz8perFhyo2IppanDs As Shz8perFhyo2IppanData
        ''旧dataset定義
        Dim oldShz8perFhyo2IppanTable As Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow

        '過年度データセットを型付きデータセットにキャストし直す
        Dim oldShz8perFhyo2IppanDs As New Shz8perFhyo2IppanData
        ' If oldDs has no table with this typed table's name, the typed table stays empty and the
        ' zero-count branch below runs.
        oldShz8perFhyo2IppanDs.Merge(oldDs)

        '行は必ず1件しかないため、count=0なら行新規追加、1件あるなら１行目を取得
        If oldShz8perFhyo2IppanDs.T_Shz8perFhyo2Ippan.Count = 0 Then
            ' This blank row is never added to its table, so it stays detached.
            oldShz8perFhyo2IppanTable = oldShz8perFhyo2IppanDs.T_Shz8perFhyo2Ippan.NewT_Shz8perFhyo2IppanRow()
        Else
            ' Only the first row is taken, even if the merged table holds more.
            oldShz8perFhyo2IppanTable = oldShz8perFhyo2IppanDs.T_Shz8perFhyo2Ippan.Item(0)
        End If

        '新行データセットをインスタンス化
        newShz8perFhyo2IppanDs = New Shz8perFhyo2IppanData()
        '新行データセットに新行追加する
        newShz8perFhyo2IppanTable = newShz8perFhyo2IppanDs.T_Shz8perFhyo2Ippan.NewT_Shz8perFhyo2IppanRow
        ' The new row keeps its column defaults apart from the IDs, the six flags and the user set
        ' below.
        With newShz8perFhyo2IppanTable
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID

            ' These six flags are cleared, including the KazeiUriageRateKbn flag that sits between
            ' the numbered ones.
            .Fhyo2Kingaku1Kbn = False
            .KazeiUriageRateKbn = False
            .Fhyo2Kingaku8Kbn = False
            .Fhyo2Kingaku9Kbn = False
            .Fhyo2Kingaku20Kbn = False
            .Fhyo2Kingaku21Kbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        '行追加
        newShz8perFhyo2IppanDs.T_Shz8perFhyo2Ippan.AddT_Shz8perFhyo2IppanRow(newShz8perFhyo2IppanTable)
        ' A copy is added because the original table stays owned by the local DataSet. A second
        ' call with the same newDs would fail on the duplicate table name.
        newDs.Tables.Add(newShz8perFhyo2IppanDs.Tables(0).Copy())

        ' The caller receives its own newDs back, with the form 2 table appended.
        Return newDs
    End Function

    ''' <summary>
    ''' 新課税期間へ転記を行うメソッド集（以降）
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="newNaibuID">新しい内部ID</param>
    ''' <param name="oldDs">TransferDsから渡される今回のDataSet型にキャスト済の課税期間をキーとした過年度データセット</param>
    ''' <param name="newDs">転記先のデータセット</param>
    ''' <returns>転記済データセット</returns>
    ''' <remarks>T_Shz8perFhyo2_2Ippan</remarks>
    Private Function TransferShz8perFhyo2_2Ippan(ByVal userContext As UserContextData, _
                                               ByVal newNaibuID As Integer, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet

        '【一般】付表２－２の取り込み
        '前期から金額のみの取り込みではないメソッド。

        '新DataSet定義
        Dim newShz8perFhyo2_2IppanTable As Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow
        ' This local typed DataSet exists only to build the new row before its table is copied
        ' out.
        Dim newShz8perFhyo2_2IppanDs As Shz8perFhyo2_2IppanData
        ''旧dataset定義
        Dim oldShz8perFhyo2_2IppanTable As Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow

        '過年度データセットを型付きデータセットにキャストし直す
        Dim oldShz8perFhyo2_2IppanDs As New Shz8perFhyo2_2IppanData
        ' Tables are matched by name during the merge, so a missing table in oldDs leaves the
        ' typed table empty.
        oldShz8perFhyo2_2IppanDs.Merge(oldDs)

        '行は必ず1件しかないため、count=0なら行新規追加、1件あるなら１行目を取得
        If oldShz8perFhyo2_2IppanDs.T_Shz8perFhyo2_2Ippan.Count = 0 Then
            ' This is a detached blank row for the case where no prior row exists.
            oldShz8perFhyo2_2IppanTable = oldShz8perFhyo2_2IppanDs.T_Shz8perFhyo2_2Ippan.NewT_Shz8perFhyo2_2IppanRow()
        Else
            oldShz8perFhyo2_2IppanTable = oldShz8perFhyo2_2IppanDs.T_Shz8perFhyo2_2Ippan.Item(0)
        End If

        '新行データセットをインスタンス化
        newShz8perFhyo2_2IppanDs = New Shz8perFhyo2_2IppanData()
        '新行データセットに新行追加する
        newShz8perFhyo2_2IppanTable = newShz8perFhyo2_2IppanDs.T_Shz8perFhyo2_2Ippan.NewT_Shz8perFhyo2_2IppanRow
        ' Only the IDs, the flags and the updater are assigned; every other column keeps its
        ' default.
        With newShz8perFhyo2_2IppanTable
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID

            .Fhyo2_2Kingaku1AKbn = False
            .Fhyo2_2Kingaku1BKbn = False
            .Fhyo2_2Kingaku1CKbn = False
            .KazeiUriageRateKbn = False
            .Fhyo2_2Kingaku8AKbn = False
            .Fhyo2_2Kingaku8BKbn = False
            .Fhyo2_2Kingaku8CKbn = False
            .Fhyo2_2Kingaku9AKbn = False
            .Fhyo2_2Kingaku9BKbn = False
            .Fhyo2_2Kingaku9CKbn = False
            .Fhyo2_2Kingaku20AKbn = False
            .Fhyo2_2Kingaku20BKbn = False
            .Fhyo2_2Kingaku20CKbn = False
            .Fhyo2_2Kingaku21AKbn = False
            .Fhyo2_2Kingaku21BKbn = False
            .Fhyo2_2Kingaku21CKbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        '行追加
        newShz8perFhyo2_2IppanDs.T_Shz8perFhyo2_2Ippan.AddT_Shz8perFhyo2_2IppanRow(newShz8perFhyo2_2IppanTable)
        ' The copied table joins newDs under the same name as the typed table, so newDs must not
        ' already contain it.
        newDs.Tables.Add(newShz8perFhyo2_2IppanDs.Tables(0).Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' 新課税期間へ転記を行うメソッド集（以降）
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="newNaibuID">新しい内部ID</param>
    ''' <param name="oldDs">TransferDsから渡される今回のDataSet型にキャスト済の課税期間をキーとした過年度データセット</param>
    ''' <param name="newDs">転記先のデータセット</param>
    ''' <returns>転記済データセット</returns>
    ''' <remarks>T_Shz8perFhyo4Kani</remarks>
    Private Function TransferShz8perFhyo4Kani(ByVal userContext As UserContextData, _
                                               ByVal newNaibuID As Integer, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet

        '【簡易】付表４の取り込み
        '前期から金額のみの取り込みではないメソッド。

        '新DataSet定義
        Dim newShz8perFhyo4KaniTable As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow
        ' This is the typed container for the single new form 4 row.
        Dim newShz8perFhyo4KaniDs As Shz8perFhyo4KaniData
        ''旧dataset定義
        Dim oldShz8perFhyo4KaniTable As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow

        '過年度データセットを型付きデータセットにキャストし直す
        Dim oldShz8perFhyo4KaniDs As New Shz8perFhyo4KaniData
        ' The merge brings in prior-period rows only when oldDs carries a table with the matching
        ' name.
        oldShz8perFhyo4KaniDs.Merge(oldDs)

        '行は必ず1件しかないため、count=0なら行新規追加、1件あるなら１行目を取得
        If oldShz8perFhyo4KaniDs.T_Shz8perFhyo4Kani.Count = 0 Then
            ' A detached row stands in for the case where no prior row exists.
            oldShz8perFhyo4KaniTable = oldShz8perFhyo4KaniDs.T_Shz8perFhyo4Kani.NewT_Shz8perFhyo4KaniRow()
        Else
            oldShz8perFhyo4KaniTable = oldShz8perFhyo4KaniDs.T_Shz8perFhyo4Kani.Item(0)
        End If

        '新行データセットをインスタンス化
        newShz8perFhyo4KaniDs = New Shz8perFhyo4KaniData()
        '新行データセットに新行追加する
        newShz8perFhyo4KaniTable = newShz8perFhyo4KaniDs.T_Shz8perFhyo4Kani.NewT_Shz8perFhyo4KaniRow
        With newShz8perFhyo4KaniTable
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID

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

        '行追加
        newShz8perFhyo4KaniDs.T_Shz8perFhyo4Kani.AddT_Shz8perFhyo4KaniRow(newShz8perFhyo4KaniTable)
        ' Because a DataTable can belong to only one DataSet, a copy is what joins newDs.
        newDs.Tables.Add(newShz8perFhyo4KaniDs.Tables(0).Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' 新課税期間へ取り込みを行うメソッド集
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="newNaibuID">新しい内部ID</param>
    ''' <param name="oldDs">TransferDsから渡される今回のDataSet型にキャスト済の課税期間をキーとした過年度データセット</param>
    ''' <param name="newDs">転記先のデータセット</param>
    ''' <returns>転記済データセット</returns>
    ''' <remarks>T_Shz8perFhyo5Kani</remarks>
    Private Function TransferShz8perFhyo5Kani(ByVal userContext As UserContextData, _
                                               ByVal newNaibuID As Integer, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet

        '【簡易】付表５の取り込み
        '前期から金額のみの取り込みではないメソッド。

        '新DataSet定義
        Dim newShz8perFhyo5KaniTable As Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow
        ' This holds the new form 5 row until its table is copied into newDs.
        Dim newShz8perFhyo5KaniDs As Shz8perFhyo5KaniData
        ''旧dataset定義
        Dim oldShz8perFhyo5KaniTable As Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow

        '過年度データセットを型付きデータセットにキャストし直す
        Dim oldShz8perFhyo5KaniDs As New Shz8perFhyo5KaniData
        ' When oldDs lacks a table with this name, the typed table stays empty.
        oldShz8perFhyo5KaniDs.Merge(oldDs)

        '行は必ず1件しかないため、count=0なら行新規追加、1件あるなら１行目を取得
        If oldShz8perFhyo5KaniDs.T_Shz8perFhyo5Kani.Count = 0 Then
            oldShz8perFhyo5KaniTable = oldShz8perFhyo5KaniDs.T_Shz8perFhyo5Kani.NewT_Shz8perFhyo5KaniRow()
        Else
            ' Only the first prior row is used.
            oldShz8perFhyo5KaniTable = oldShz8perFhyo5KaniDs.T_Shz8perFhyo5Kani.Item(0)
        End If

        '新行データセットをインスタンス化
        newShz8perFhyo5KaniDs = New Shz8perFhyo5KaniData()
        '新行データセットに新行追加する
        newShz8perFhyo5KaniTable = newShz8perFhyo5KaniDs.T_Shz8perFhyo5Kani.NewT_Shz8perFhyo5KaniRow
        With newShz8perFhyo5KaniTable
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID


            ' The 26 flags from here to 352 are cleared, including the separate
            ' Sanshutsu30SelectKbn alongside Sanshutsu30Kbn.
            .Fhyo5Kingaku1Kbn = False
            .Fhyo5KazeiUriage6Kbn = False
            .Fhyo5UriageRate7Kbn = False
            .Fhyo5UriageRate8Kbn = False
            .Fhyo5UriageRate9Kbn = False
            .Fhyo5UriageRate10Kbn = False
            .Fhyo5UriageRate11Kbn = False
            .Fhyo5Shouhizei13Kbn = False
            .Fhyo5Shouhizei14Kbn = False
            .Fhyo5Shouhizei15Kbn = False
            .Fhyo5Shouhizei16Kbn = False
            .Fhyo5Shouhizei17Kbn = False
            .Fhyo5Sanshutsu18Kbn = False
            .Fhyo5Sanshutsu19Kbn = False
            .Fhyo5Sanshutsu20Kbn = False
            .Fhyo5Sanshutsu21Kbn = False
            .Fhyo5Sanshutsu22Kbn = False
            .Fhyo5Sanshutsu23Kbn = False
            .Fhyo5Sanshutsu24Kbn = False
            .Fhyo5Sanshutsu25Kbn = False
            .Fhyo5Sanshutsu26Kbn = False
            .Fhyo5Sanshutsu27Kbn = False
            .Fhyo5Sanshutsu28Kbn = False
            .Fhyo5Sanshutsu29Kbn = False
            .Fhyo5Sanshutsu30SelectKbn = False
            .Fhyo5Sanshutsu30Kbn = False

            .LastUpdateUserID = userContext.User.UserID
        End With

        '行追加
        newShz8perFhyo5KaniDs.T_Shz8perFhyo5Kani.AddT_Shz8perFhyo5KaniRow(newShz8perFhyo5KaniTable)
        ' This adds a copy of the form 5 table. Calling this method twice with the same newDs
        ' would hit a duplicate table name.
        newDs.Tables.Add(newShz8perFhyo5KaniDs.Tables(0).Copy())

        ' The caller's newDs is returned with one more table in it.
        Return newDs
    End Function

    ''' <summary>
    ''' 新課税期間へ取り込みを行うメソッド集
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="newNaibuID">新しい内部ID</param>
    ''' <param name="oldDs">TransferDsから渡される今回のDataSet型にキャスト済の課税期間をキーとした過年度データセット</param>
    ''' <param name="newDs">転記先のデータセット</param>
    ''' <returns>転記済データセット</returns>
    ''' <remarks>T_Shz8perFhyo5_2Kani</remarks>
    Private Function TransferShz8perFhyo5_2Kani(ByVal userContext As UserContextData, _
                                               ByVal newNaibuID As Integer, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet

        '【簡易】付表５－２の取り込み
        '前期から金額のみの取り込みではないメソッド。

        '新DataSet定義
        Dim newShz8perFhyo5_2KaniTable As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow
        ' This is the typed container for the one new form 5-2 row.
        Dim newShz8perFhyo5_2KaniDs As Shz8perFhyo5_2KaniData
        ''旧dataset定義
        Dim oldShz8perFhyo5_2KaniTable As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow

        '過年度データセットを型付きデータセットにキャストし直す
        Dim oldShz8perFhyo5_2KaniDs As New Shz8perFhyo5_2KaniData
        ' The typed table fills only from an identically named table in oldDs.
        oldShz8perFhyo5_2KaniDs.Merge(oldDs)

        '行は必ず1件しかないため、count=0なら行新規追加、1件あるなら１行目を取得
        If oldShz8perFhyo5_2KaniDs.T_Shz8perFhyo5_2Kani.Count = 0 Then
            oldShz8perFhyo5_2KaniTable = oldShz8perFhyo5_2KaniDs.T_Shz8perFhyo5_2Kani.NewT_Shz8perFhyo5_2KaniRow()
        Else
            ' Rows after the first are ignored.
            oldShz8perFhyo5_2KaniTable = oldShz8perFhyo5_2KaniDs.T_Shz8perFhyo5_2Kani.Item(0)
        End If

        '新行データセットをインスタンス化
        newShz8perFhyo5_2KaniDs = New Shz8perFhyo5_2KaniData()
        '新行データセットに新行追加する
        newShz8perFhyo5_2KaniTable = newShz8perFhyo5_2KaniDs.T_Shz8perFhyo5_2Kani.NewT_Shz8perFhyo5_2KaniRow
        With newShz8perFhyo5_2KaniTable
            .JimushoID = userContext.JimushoID
            .NaibuID = newNaibuID

            .Fhyo5_2Kingaku1AKbn = False
            .Fhyo5_2Kingaku1BKbn = False
            .Fhyo5_2Kingaku1CKbn = False
            .Fhyo5_2Kingaku6AKbn = False
            .Fhyo5_2Kingaku6BKbn = False
            .Fhyo5_2Kingaku6CKbn = False
            .Fhyo5_2Kingaku7DWariaiKbn = False
            .Fhyo5_2Kingaku8DWariaiKbn = False
            .Fhyo5_2Kingaku9DWariaiKbn = False
            .Fhyo5_2Kingaku10DWariaiKbn = False
            .Fhyo5_2Kingaku11DWariaiKbn = False
            .Fhyo5_2Kingaku13AKbn = False
            .Fhyo5_2Kingaku13BKbn = False
            .Fhyo5_2Kingaku13CKbn = False
            .Fhyo5_2Kingaku14AKbn = False
            .Fhyo5_2Kingaku14BKbn = False
            .Fhyo5_2Kingaku14CKbn = False
            .Fhyo5_2Kingaku15AKbn = False
            .Fhyo5_2Kingaku15BKbn = False
            .Fhyo5_2Kingaku15CKbn = False
            .Fhyo5_2Kingaku16AKbn = False
            .Fhyo5_2Kingaku16BKbn = False
            .Fhyo5_2Kingaku16CKbn = False
            .Fhyo5_2Kingaku17AKbn = False
            .Fhyo5_2Kingaku17BKbn = False
            .Fhyo5_2Kingaku17CKbn = False
            .Fhyo5_2Kingaku18AKbn = False
            .Fhyo5_2Kingaku18BKbn = False
            .Fhyo5_2Kingaku18CKbn = False
            .Fhyo5_2Kingaku19AKbn = False
            .Fhyo5_2Kingaku19BKbn = False
            .Fhyo5_2Kingaku19CKbn = False
            .Fhyo5_2Kingaku20AKbn = False
            .Fhyo5_2Kingaku20BKbn = False
            .Fhyo5_2Kingaku20CKbn = False
            .Fhyo5_2Kingaku21AKbn = False
            .Fhyo5_2Kingaku21BKbn = False
            .Fhyo5_2Kingaku21CKbn = False
            .Fhyo5_2Kingaku22AKbn = False
            .Fhyo5_2Kingaku22BKbn = False
            .Fhyo5_2Kingaku22CKbn = False
            .Fhyo5_2Kingaku23AKbn = False
            .Fhyo5_2Kingaku23BKbn = False
            .Fhyo5_2Kingaku23CKbn = False
            .Fhyo5_2Kingaku24AKbn = False
            .Fhyo5_2Kingaku24BKbn = False
            .Fhyo5_2Kingaku24CKbn = False
            .Fhyo5_2Kingaku25AKbn = False
            .Fhyo5_2Kingaku25BKbn = False
            .Fhyo5_2Kingaku25CKbn = False
            .Fhyo5_2Kingaku26AKbn = False
            .Fhyo5_2Kingaku26BKbn = False
            .Fhyo5_2Kingaku26CKbn = False
            .Fhyo5_2Kingaku27AKbn = False
            .Fhyo5_2Kingaku27BKbn = False
            .Fhyo5_2Kingaku27CKbn = False
            .Fhyo5_2Kingaku28AKbn = False
            .Fhyo5_2Kingaku28BKbn = False
            .Fhyo5_2Kingaku28CKbn = False
            .Fhyo5_2Kingaku29AKbn = False
            .Fhyo5_2Kingaku29BKbn = False
            .Fhyo5_2Kingaku29CKbn = False
            .Fhyo5_2Keisanshiki30AKbn = False
            .Fhyo5_2Kingaku30AKbn = False
            .Fhyo5_2Keisanshiki30BKbn = False
            .Fhyo5_2Kingaku30BKbn = False
            .Fhyo5_2Keisanshiki30CKbn = False
            .Fhyo5_2Kingaku30CKbn = False
            .Fhyo5_2Keisanshiki30DKbn = False
            .Fhyo5_2Kingaku30DKbn = False
            .LastUpdateUserID = userContext.User.UserID
        End With

        '行追加
        newShz8perFhyo5_2KaniDs.T_Shz8perFhyo5_2Kani.AddT_Shz8perFhyo5_2KaniRow(newShz8perFhyo5_2KaniTable)
        ' A copy joins newDs because the original table stays owned by the local DataSet.
        newDs.Tables.Add(newShz8perFhyo5_2KaniDs.Tables(0).Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' 新課税期間へ取り込みを行う
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="newUserContext">処理対象となる新課税期間情報</param>
    ''' <param name="oldDs">事業年度キーの課税期間キーをキーとした過年度データセット</param>
    ''' <param name="newDs">転記先のデータセット</param>
    ''' <returns>転記済データセット</returns>
    ''' <remarks>T_Shz8perShinkokushoIppan</remarks>
    Private Function TransferShz8PerShinkokushoIppan(ByVal userContext As UserContextData, _
                                               ByVal newUserContext As UserContextData, _
                                               ByVal oldDs As DataSet, _
                                               ByVal newDs As DataSet) As DataSet
        '新行追加
        Dim newShz8perShinkokushoIppanTable As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow
        ' This holds only the new return row; unlike the form methods, that row is filled partly
        ' from the prior row.
        Dim newShz8perShinkokushoIppanDs As Shz8perShinkokushoIppanData
        ' This is the prior-period row whose N-prefixed columns are copied into the new row.
        Dim oldShz8perShinkokushoIppanTable As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow

        '過年度データセットを型付きデータセットにキャストし直す
        Dim oldShz8perShinkokushoIppanDs As New Shz8perShinkokushoIppanData
        ' The merge matches tables by name, so without a matching table in oldDs the typed table
        ' stays empty and nothing real is carried over.
        oldShz8perShinkokushoIppanDs.Merge(oldDs)

        '行は必ず1件しかないため、count=0なら行新規追加、1件あるなら１行目を取得
        If oldShz8perShinkokushoIppanDs.T_Shz8perShinkokushoIppan.Count = 0 Then
            ' When no prior row exists, this detached blank row becomes the source, and every
            ' copied column takes that blank row's default.
            oldShz8perShinkokushoIppanTable = oldShz8perShinkokushoIppanDs.T_Shz8perShinkokushoIppan.NewT_Shz8perShinkokushoIppanRow()
        Else
            ' Only the first prior row supplies the copied values.
            oldShz8perShinkokushoIppanTable = oldShz8perShinkokushoIppanDs.T_Shz8perShinkokushoIppan.Item(0)
        End If

        '新行データセットをインスタンス化
        newShz8perShinkokushoIppanDs = New Shz8perShinkokushoIppanData()
        '新行データセットに新行追加する
        newShz8perShinkokushoIppanTable = newShz8perShinkokushoIppanDs.T_Shz8perShinkokushoIppan.NewT_Shz8perShinkokushoIppanRow
        ' Columns with an N prefix are copied from the prior row, while the listed flags without
        ' that prefix are forced to False. Amount columns are not set and keep their defaults.
        With newShz8perShinkokushoIppanTable
            ' The office ID and the updater come from the logged-in context, while the internal ID
            ' and the period come from newUserContext. Mixing the two contexts up would attach the
            ' row to the wrong period.
            .JimushoID = userContext.JimushoID
            ' Unlike the form methods, this method reads the new internal ID from
            ' newUserContext.Komonsaki rather than from a parameter.
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' These reads go through typed properties. A typed getter on a DBNull column throws
            ' StrongTypingException unless the schema supplies a null value.
            .NShinkokushoSofuKbn = oldShz8perShinkokushoIppanTable.NShinkokushoSofuKbn
            .NShokan = oldShz8perShinkokushoIppanTable.NShokan
            .NYohi = oldShz8perShinkokushoIppanTable.NYohi
            .NZeimuShochoName = oldShz8perShinkokushoIppanTable.NZeimuShochoName
            .NZeimuShochoNameKbn = oldShz8perShinkokushoIppanTable.NZeimuShochoNameKbn
            .NNozeichiAddressInyoMotoKbn = oldShz8perShinkokushoIppanTable.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = oldShz8perShinkokushoIppanTable.NNozeichiAddress1
            .NNozeichiAddress2 = oldShz8perShinkokushoIppanTable.NNozeichiAddress2
            .NNozeichiAddressKbn = oldShz8perShinkokushoIppanTable.NNozeichiAddressKbn
            .NNozeichiTel = oldShz8perShinkokushoIppanTable.NNozeichiTel
            .NNozeichiTelKbn = oldShz8perShinkokushoIppanTable.NNozeichiTelKbn
            .NYagoFurigana = oldShz8perShinkokushoIppanTable.NYagoFurigana
            .NYagoFuriganaKbn = oldShz8perShinkokushoIppanTable.NYagoFuriganaKbn
            .NYago = oldShz8perShinkokushoIppanTable.NYago
            .NYagoKbn = oldShz8perShinkokushoIppanTable.NYagoKbn
            .NDaihyoshaFurigana = oldShz8perShinkokushoIppanTable.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = oldShz8perShinkokushoIppanTable.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = oldShz8perShinkokushoIppanTable.NDaihyoshaName
            .NDaihyoshaNameKbn = oldShz8perShinkokushoIppanTable.NDaihyoshaNameKbn
            .NKeiriTantoshaName = oldShz8perShinkokushoIppanTable.NKeiriTantoshaName
            .NKeiriTantoshaNameKbn = oldShz8perShinkokushoIppanTable.NKeiriTantoshaNameKbn
            ' The taxable period is taken from the new context's business-year bounds, so the new
            ' return spans the whole new business year.
            .FromKazeiKikan = newUserContext.Komonsaki.FromJigyoNendo
            .ToKazeiKikan = newUserContext.Komonsaki.ToJigyoNendo

            ' This is always written as the string "1"; the prior row's value is never consulted.
            .ShinkokushoKbn = "1"

            '金額区分は初期化
            .IppanKingaku1Kbn = False
            .IppanKingaku2Kbn = False
            .IppanKingaku3Kbn = False
            .IppanKingaku4Kbn = False
            .IppanKingaku5Kbn = False
            .IppanKingaku6Kbn = False
            .IppanKingaku15Kbn = False
            .IppanKingaku16Kbn = False
            .IppanKingaku17Kbn = False
            .IppanKingaku18Kbn = False

            ' The basis and method columns, from Kappu through KoujoZeigakuCalc, are copied
            ' unchanged from the prior row.
            .NKappuKijunYuko = oldShz8perShinkokushoIppanTable.NKappuKijunYuko
            .NKappuKijunMuko = oldShz8perShinkokushoIppanTable.NKappuKijunMuko
            .NNobebaraiKijunYuko = oldShz8perShinkokushoIppanTable.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = oldShz8perShinkokushoIppanTable.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = oldShz8perShinkokushoIppanTable.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = oldShz8perShinkokushoIppanTable.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = oldShz8perShinkokushoIppanTable.NGenkinShugiYuko
            .NGenkinShugiMuko = oldShz8perShinkokushoIppanTable.NGenkinShugiMuko
            .NTokureiYuko = oldShz8perShinkokushoIppanTable.NTokureiYuko
            .NTokureiMuko = oldShz8perShinkokushoIppanTable.NTokureiMuko
            .NKoujoZeigakuCalc = oldShz8perShinkokushoIppanTable.NKoujoZeigakuCalc


            .KazeiHyojun3PKingakuKbn = False
            .KazeiHyojun4PKingakuKbn = False
            .KazeiHyojun6_3PKingakuKbn = False
            .NKazeiHyojunBlankKbn = oldShz8perShinkokushoIppanTable.NKazeiHyojunBlankKbn

            .Shohizei3PKingakuKbn = False
            .Shohizei4PKingakuKbn = False
            .Shohizei6_3PKingakuKbn = False

            ' Only the 4% and 6.3% local tax flags are cleared here, while the national tax block
            ' above also clears a 3% flag.
            .ChihoShohizei4PKingakuKbn = False
            .ChihoShohizei6_3PKingakuKbn = False
            .NChihoShohizeiBlankKbn = oldShz8perShinkokushoIppanTable.NChihoShohizeiBlankKbn

            ' The bank and account details are carried over, so the refund account stays as it was
            ' in the prior period.
            .NBankName = oldShz8perShinkokushoIppanTable.NBankName
            .NBankKbn = oldShz8perShinkokushoIppanTable.NBankKbn
            .NShitenName = oldShz8perShinkokushoIppanTable.NShitenName
            ' ShitenNameKbn has no N prefix and is reset, while NShitenKbn on the next line is
            ' copied.
            .ShitenNameKbn = False
            .NShitenKbn = oldShz8perShinkokushoIppanTable.NShitenKbn
            .NYokinName = oldShz8perShinkokushoIppanTable.NYokinName
            .NKozaBango = oldShz8perShinkokushoIppanTable.NKozaBango
            ' KozaBangoKbn is reset in the same way, even though the account number itself is
            ' copied.
            .KozaBangoKbn = False
            .NYubinkyokuName = oldShz8perShinkokushoIppanTable.NYubinkyokuName
            .NYokinNo1 = oldShz8perShinkokushoIppanTable.NYokinNo1
            .NYokinNo2 = oldShz8perShinkokushoIppanTable.NYokinNo2
            ' The four upper and lower note columns are copied unchanged.
            .NRangaiUpper1 = oldShz8perShinkokushoIppanTable.NRangaiUpper1
            .NRangaiUpper2 = oldShz8perShinkokushoIppanTable.NRangaiUpper2
            .NRangaiLower1 = oldShz8perShinkokushoIppanTable.NRangaiLower1
            .NRangaiLower2 = oldShz8perShinkokushoIppanTable.NRangaiLower2
            .LastUpdateUserID = userContext.User.UserID

        End With

        '行追加
        newShz8perShinkokushoIppanDs.T_Shz8perShinkokushoIppan.AddT_Shz8perShinkokushoIppanRow(newShz8perShinkokushoIppanTable)
        ' Adding a copy keeps the local DataSet's ownership intact. A second call with the same
        ' newDs would fail on the duplicate table name.
        newDs.Tables.Add(newShz8perShinkokushoIppanDs.Tables(0).Copy())

        ' This returns the caller's newDs with the new return table appended.
        Return newDs
    End Function
#End Region
#End Region

#End Region


End Class
