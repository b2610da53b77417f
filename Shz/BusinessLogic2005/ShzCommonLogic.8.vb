' Carries a client's previous-year consumption-tax form settings into the new year's data. There
' is one private function per typed table, and all follow the same steps. Each function merges the
' previous year's untyped DataSet oldDs into a fresh typed data set, then takes its first merged
' row, or a detached blank row when none merged. It then builds one new row in a second, separate
' typed data set. That row gets JimushoID and LastUpdateUserID from userContext, NaibuID from
' newUserContext.Komonsaki, and False in every flag column the function names. A copy of the
' resulting table is added to newDs, which is changed in place and returned, so each function may
' run at most once per newDs.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

Partial Public Class ShzCommonLogic

#Region " 消費税10% （年度による処理違いを吸収するためDataにて行う） "
' -------------------------------------------------------------------------
' 10%T05x03xを年度間で引き継ぐ
' -------------------------------------------------------------------------
Private Function TransferShz10PerT05x03x( _
ByVal userContext As UserContextData, _
ByVal newUserContext As UserContextData, _
ByVal oldDs As DataSet, _
ByVal newDs As DataSet _
) As DataSet

' ----------
' 型宣言
' ----------
        Dim UpdateDs As Shz10PerT05x03xData
        ' Being freshly constructed, this set holds only what Merge brings in from oldDs, so the
        ' Count test below measures previous-year rows alone.
        Dim ShzDataSet As Shz10PerT05x03xData
' DefaultShzRow is read for carried-over values and ShzRow is written; they sit in different typed
' data sets, so writing to ShzRow never changes the previous-year row.
Dim DefaultShzRow, ShzRow As Shz10PerT05x03xData.T_Shz10PerT05x03xRow

' ----------
' データ取り出し
' ----------
' 元データを取得
ShzDataSet = New Shz10PerT05x03xData

' 汎用テーブルの内容をヘッダーテーブルへ移し変える
        CType(ShzDataSet, System.Data.DataSet).Merge(oldDs)

' 主キーが同じデータがある場合元のデータに移し変える
If ShzDataSet.T_Shz10PerT05x03x.Count = 0 Then
' データがない場合空データを作る
DefaultShzRow = ShzDataSet.T_Shz10PerT05x03x.NewT_Shz10PerT05x03xRow
Else
' 同じデータがある場合はそのデータとする
DefaultShzRow = ShzDataSet.T_Shz10PerT05x03x(0)
End If

' ----------
' 新しいデータの作成
' ----------
' 処理年度のデータを作成
UpdateDs = New Shz10PerT05x03xData
' The row stays detached until it is added to UpdateDs below; any column not assigned in the With
' block keeps the default defined in the typed schema.
ShzRow = UpdateDs.T_Shz10PerT05x03x.NewT_Shz10PerT05x03xRow

' キー情報
With ShzRow

' 事業所ID
.JimushoID = userContext.JimushoID

' 内部ID
.NaibuID = newUserContext.Komonsaki.NaibuID

            ' 各フラグ
            .NFromTaishoKikanKbn = False
            .NToTaishoKikanKbn = False

            ' 各事業名、根拠項目や様式項目
            .NJigyoName1 = DefaultShzRow.NJigyoName1
            ' Like NJigyoName1 above, this value is copied from DefaultShzRow; when oldDs gave no
            ' row, that is the blank detached row, so both names take its column defaults instead
            ' of last year's text.
            .NJigyoName2 = DefaultShzRow.NJigyoName2

            ' 各フラグ
            .NKazeiUriageRate3_1Kbn = False
            ' Every flag from here on is set to False whatever DefaultShzRow holds, so the two
            ' NJigyoName values are the only data carried over; to carry another column, read it
            ' from DefaultShzRow the same way.
            .NKazeiUriageRate3_2Kbn = False
            .NKingaku7_1Kbn = False
            .NKingaku7_2Kbn = False
            .NKingaku8_1Kbn = False
            .NKingaku8_2Kbn = False
            .NKingaku12_1Kbn = False
            .NKingaku12_2Kbn = False
            ' LastUpdateUserID below comes from userContext.User, the same context that supplies
            ' JimushoID, not from newUserContext.
            .NKingaku14_2Kbn = False

            ' 更新者ID
            .LastUpdateUserID = userContext.User.UserID

        End With

' データの作成
UpdateDs.T_Shz10PerT05x03x.AddT_Shz10PerT05x03xRow(ShzRow)

' データの追加
newDs.Tables.Add(UpdateDs.Tables(0).Copy)

' Tables.Add was given a copy because a DataTable can belong to only one DataSet and the original
' stays owned by UpdateDs; the copy keeps the new row in the Added state. Adding a second table of
' the same name to newDs raises an exception, so this must not run twice on one newDs.
Return newDs

End Function
#End Region

#Region "消費税ＶＲ機能（簡易）引継ぎ処理"

''' <summary>
    ''' ShzVR030Fhyo1_3Ippan の前年度情報を引き継ぎます。
''' </summary>
''' <param name="userContext"></param>
''' <param name="newUserContext"></param>
''' <param name="oldDs"></param>
''' <param name="newDs"></param>
''' <returns></returns>
    ''' <remarks>消費税VR機能（簡易）</remarks>
    Private Function TransferShzVR030Fhyo1_3Ippan( _
       ByVal userContext As UserContextData, _
       ByVal newUserContext As UserContextData, _
       ByVal oldDs As DataSet, _
       ByVal newDs As DataSet) As DataSet

        '------------------------------
        '型宣言
        '------------------------------
        Dim ShzVR030Fhyo1_3IppanDs As ShzVR030Fhyo1_3IppanData
        ' Built from scratch, UpdateDs gets exactly the one row added below, so the table copied
        ' into newDs never contains previous-year rows.
        Dim UpdateDs As ShzVR030Fhyo1_3IppanData
        ' Merge matches tables by name, so rows reach T_ShzVR030Fhyo1_3Ippan only when oldDs
        ' carries a table of that same name; in any other case Count stays at 0 and the blank
        ' detached row is chosen.
        Dim DefaultShzVR030Fhyo1_3IppanRow, ShzVR030Fhyo1_3IppanRow As ShzVR030Fhyo1_3IppanData.T_ShzVR030Fhyo1_3IppanRow

        '------------------------------
        'データ取り出し
        '------------------------------

        '元データを取得
        ShzVR030Fhyo1_3IppanDs = New ShzVR030Fhyo1_3IppanData

        '汎用テーブルの内容をヘッダーテーブル変える
        CType(ShzVR030Fhyo1_3IppanDs, System.Data.DataSet).Merge(oldDs)

        '主キーが同じデータがある場合元のデータに移し変える
        If ShzVR030Fhyo1_3IppanDs.T_ShzVR030Fhyo1_3Ippan.Count = 0 Then
            '前年度分に情報がない場合空データを作る
            DefaultShzVR030Fhyo1_3IppanRow = ShzVR030Fhyo1_3IppanDs.T_ShzVR030Fhyo1_3Ippan.NewT_ShzVR030Fhyo1_3IppanRow
        Else
            '主キーが同じデータがある場合はそのデータとする
            DefaultShzVR030Fhyo1_3IppanRow = ShzVR030Fhyo1_3IppanDs.T_ShzVR030Fhyo1_3Ippan(0)
        End If

        '------------------------------
        '新しいデータの作成
        '------------------------------

        '処理年度のデータを作成
        UpdateDs = New ShzVR030Fhyo1_3IppanData
        ' The new row takes the typed table's column defaults for anything the With block leaves
        ' unassigned, and is attached to UpdateDs only by the Add call after it.
        ShzVR030Fhyo1_3IppanRow = UpdateDs.T_ShzVR030Fhyo1_3Ippan.NewT_ShzVR030Fhyo1_3IppanRow

        'キー情報
        With ShzVR030Fhyo1_3IppanRow

               ' 事業所ID
            .JimushoID = userContext.JimushoID

               ' 内部ID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' 各フラグ
            .NFhyo1_3Kingaku1AKbn = False
            .NFhyo1_3Kingaku1BKbn = False
            .NFhyo1_3Kingaku1_1AKbn = False
            .NFhyo1_3Kingaku1_1BKbn = False
            .NFhyo1_3Kingaku1_2BKbn = False
            .NFhyo1_3Kingaku2AKbn = False
            .NFhyo1_3Kingaku2BKbn = False
            .NFhyo1_3Kingaku3AKbn = False
            .NFhyo1_3Kingaku3BKbn = False
            .NFhyo1_3Kingaku4AKbn = False
            .NFhyo1_3Kingaku4BKbn = False
            .NFhyo1_3Kingaku5AKbn = False
            .NFhyo1_3Kingaku5BKbn = False
            .NFhyo1_3Kingaku10CKbn = False
            ' Fifteen flags are cleared in this block; a flag column not listed here keeps its
            ' schema default in the new year's row.
            .NFhyo1_3Kingaku11CKbn = False

            ' 更新者ID
            .LastUpdateUserID = userContext.User.UserID

        End With

        '------------------------------
        'データの作成
        '------------------------------

        'データの追加
        UpdateDs.T_ShzVR030Fhyo1_3Ippan.AddT_ShzVR030Fhyo1_3IppanRow(ShzVR030Fhyo1_3IppanRow)

        'データの追加
        newDs.Tables.Add(UpdateDs.Tables(0).Copy)

        ' newDs now holds a copy of T_ShzVR030Fhyo1_3Ippan with the single Added row, and the same
        ' object is handed back so the caller can pass it to the next transfer.
        Return newDs

    End Function


    ''' <summary>
    ''' ShzVR030Fhyo2_1Ippan の前年度情報を引き継ぎます。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="newUserContext"></param>
    ''' <param name="oldDs"></param>
    ''' <param name="newDs"></param>
    ''' <returns></returns>
    ''' <remarks>消費税VR機能（簡易）</remarks>
    Private Function TransferShzVR030Fhyo2_1Ippan( _
       ByVal userContext As UserContextData, _
       ByVal newUserContext As UserContextData, _
       ByVal oldDs As DataSet, _
       ByVal newDs As DataSet) As DataSet

        '------------------------------
        '型宣言
        '------------------------------
        Dim ShzVR030Fhyo2_1IppanDs As ShzVR030Fhyo2_1IppanData
        ' Kept apart from the merged set, UpdateDs ensures that rows and row states from oldDs
        ' never reach the table added to newDs.
        Dim UpdateDs As ShzVR030Fhyo2_1IppanData
        ' If oldDs holds, say, three rows in T_ShzVR030Fhyo2_1Ippan, Count is 3 and row 0 becomes
        ' the default while the other two are ignored; with none, Count is 0 and a blank detached
        ' row is made, so the default row is never Nothing after the If.
        Dim DefaultShzVR030Fhyo2_1IppanRow, ShzVR030Fhyo2_1IppanRow As ShzVR030Fhyo2_1IppanData.T_ShzVR030Fhyo2_1IppanRow

        '------------------------------
        'データ取り出し
        '------------------------------

        '元データを取得
        ShzVR030Fhyo2_1IppanDs = New ShzVR030Fhyo2_1IppanData

        '汎用テーブルの内容をヘッダーテーブル変える
        CType(ShzVR030Fhyo2_1IppanDs, System.Data.DataSet).Merge(oldDs)

        '主キーが同じデータがある場合元のデータに移し変える
        If ShzVR030Fhyo2_1IppanDs.T_ShzVR030Fhyo2_1Ippan.Count = 0 Then
            '前年度分に情報がない場合空データを作る
            DefaultShzVR030Fhyo2_1IppanRow = ShzVR030Fhyo2_1IppanDs.T_ShzVR030Fhyo2_1Ippan.NewT_ShzVR030Fhyo2_1IppanRow
        Else
            '主キーが同じデータがある場合はそのデータとする
            DefaultShzVR030Fhyo2_1IppanRow = ShzVR030Fhyo2_1IppanDs.T_ShzVR030Fhyo2_1Ippan(0)
        End If

        '------------------------------
        '新しいデータの作成
        '------------------------------

        '処理年度のデータを作成
        UpdateDs = New ShzVR030Fhyo2_1IppanData
        ' The keys of this row come from two contexts, so userContext and newUserContext must both
        ' be set, with newUserContext.Komonsaki not Nothing, before the call; otherwise the With
        ' block fails on the NaibuID assignment.
        ShzVR030Fhyo2_1IppanRow = UpdateDs.T_ShzVR030Fhyo2_1Ippan.NewT_ShzVR030Fhyo2_1IppanRow

        'キー情報
        With ShzVR030Fhyo2_1IppanRow

            ' 事業所ID
            .JimushoID = userContext.JimushoID

            ' 内部ID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' 各フラグ
            .NFhyo2_1Kingaku1DKbn = False
            .NFhyo2_1Kingaku1EKbn = False
            .NKazeiUriageRateKbn = False
            .NFhyo2_1Kingaku9DKbn = False
            .NFhyo2_1Kingaku9EKbn = False
            .NFhyo2_1Kingaku10DKbn = False
            .NFhyo2_1Kingaku10EKbn = False
            .NFhyo2_1Kingaku12EKbn = False
            .NFhyo2_1Kingaku24DKbn = False
            .NFhyo2_1Kingaku24EKbn = False
            .NFhyo2_1Kingaku25DKbn = False
            ' Twelve flags are cleared in all, NKazeiUriageRateKbn among them; the Fhyo2_3
            ' transfer clears a column of the same name in its own table.
            .NFhyo2_1Kingaku25EKbn = False
            
            ' 更新者ID
            .LastUpdateUserID = userContext.User.UserID

        End With

        '------------------------------
        'データの作成
        '------------------------------

        'データの追加
        UpdateDs.T_ShzVR030Fhyo2_1Ippan.AddT_ShzVR030Fhyo2_1IppanRow(ShzVR030Fhyo2_1IppanRow)

        'データの追加
        newDs.Tables.Add(UpdateDs.Tables(0).Copy)

        ' Tables(0) is what gets copied, which relies on T_ShzVR030Fhyo2_1Ippan being the first
        ' table of the typed data set; the copy carries that table's name into newDs.
        Return newDs

    End Function


    ''' <summary>
    ''' ShzVR030Fhyo2_2Ippan の前年度情報を引き継ぎます。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="newUserContext"></param>
    ''' <param name="oldDs"></param>
    ''' <param name="newDs"></param>
    ''' <returns></returns>
    ''' <remarks>消費税VR機能（簡易）</remarks>
    Private Function TransferShzVR030Fhyo2_2Ippan( _
       ByVal userContext As UserContextData, _
       ByVal newUserContext As UserContextData, _
       ByVal oldDs As DataSet, _
       ByVal newDs As DataSet) As DataSet

        '------------------------------
        '型宣言
        '------------------------------
        Dim ShzVR030Fhyo2_2IppanDs As ShzVR030Fhyo2_2IppanData
        ' As in the other transfers, this second typed set is the only source of the table added
        ' to newDs; the merged set is dropped when the function returns.
        Dim UpdateDs As ShzVR030Fhyo2_2IppanData
        ' One row variable is taken from the merged previous-year data and one is newly created;
        ' neither is shared with the other transfer functions.
        Dim DefaultShzVR030Fhyo2_2IppanRow, ShzVR030Fhyo2_2IppanRow As ShzVR030Fhyo2_2IppanData.T_ShzVR030Fhyo2_2IppanRow

        '------------------------------
        'データ取り出し
        '------------------------------

        '元データを取得
        ShzVR030Fhyo2_2IppanDs = New ShzVR030Fhyo2_2IppanData

        '汎用テーブルの内容をヘッダーテーブル変える
        CType(ShzVR030Fhyo2_2IppanDs, System.Data.DataSet).Merge(oldDs)

        '主キーが同じデータがある場合元のデータに移し変える
        If ShzVR030Fhyo2_2IppanDs.T_ShzVR030Fhyo2_2Ippan.Count = 0 Then
            '前年度分に情報がない場合空データを作る
            DefaultShzVR030Fhyo2_2IppanRow = ShzVR030Fhyo2_2IppanDs.T_ShzVR030Fhyo2_2Ippan.NewT_ShzVR030Fhyo2_2IppanRow
        Else
            '主キーが同じデータがある場合はそのデータとする
            DefaultShzVR030Fhyo2_2IppanRow = ShzVR030Fhyo2_2IppanDs.T_ShzVR030Fhyo2_2Ippan(0)
        End If

        '------------------------------
        '新しいデータの作成
        '------------------------------

        '処理年度のデータを作成
        UpdateDs = New ShzVR030Fhyo2_2IppanData
        ' Created from the table of UpdateDs, this row has that table's columns and defaults; a
        ' row made by the merged set's table instead would be rejected by the Add call below,
        ' since it belongs to another table.
        ShzVR030Fhyo2_2IppanRow = UpdateDs.T_ShzVR030Fhyo2_2Ippan.NewT_ShzVR030Fhyo2_2IppanRow

        'キー情報
        With ShzVR030Fhyo2_2IppanRow

            ' 事業所ID
            .JimushoID = userContext.JimushoID

            ' 内部ID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' 各フラグ
            .NFhyo2_2Kingaku1CKbn = False
            .NFhyo2_2Kingaku9CKbn = False
            .NFhyo2_2Kingaku10AKbn = False
            .NFhyo2_2Kingaku10BKbn = False
            .NFhyo2_2Kingaku10CKbn = False
            .NFhyo2_2Kingaku12CKbn = False
            .NFhyo2_2Kingaku24AKbn = False
            .NFhyo2_2Kingaku24BKbn = False
            .NFhyo2_2Kingaku24CKbn = False
            .NFhyo2_2Kingaku25AKbn = False
            .NFhyo2_2Kingaku25BKbn = False
            ' Twelve flags are reset to False, so the new year starts with each of them cleared
            ' whatever the previous year stored.
            .NFhyo2_2Kingaku25CKbn = False
            
            ' 更新者ID
            .LastUpdateUserID = userContext.User.UserID

        End With

        '------------------------------
        'データの作成
        '------------------------------

        'データの追加
        UpdateDs.T_ShzVR030Fhyo2_2Ippan.AddT_ShzVR030Fhyo2_2IppanRow(ShzVR030Fhyo2_2IppanRow)

        'データの追加
        newDs.Tables.Add(UpdateDs.Tables(0).Copy)

        ' The copy preserves the Added row state, which a DataAdapter update would treat as an
        ' insert.
        Return newDs

    End Function


    ''' <summary>
    ''' ShzVR030Fhyo2_3Ippan の前年度情報を引き継ぎます。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="newUserContext"></param>
    ''' <param name="oldDs"></param>
    ''' <param name="newDs"></param>
    ''' <returns></returns>
    ''' <remarks>消費税VR機能（簡易）</remarks>
    Private Function TransferShzVR030Fhyo2_3Ippan( _
       ByVal userContext As UserContextData, _
       ByVal newUserContext As UserContextData, _
       ByVal oldDs As DataSet, _
       ByVal newDs As DataSet) As DataSet

        '------------------------------
        '型宣言
        '------------------------------
        Dim ShzVR030Fhyo2_3IppanDs As ShzVR030Fhyo2_3IppanData
        ' Rows merged from oldDs stay in the first typed set; only this set's table, holding the
        ' one new row, goes to newDs.
        Dim UpdateDs As ShzVR030Fhyo2_3IppanData
        ' Merge is called on oldDs directly, so an absent previous year must be passed as an empty
        ' DataSet rather than Nothing to reach the blank-row branch.
        Dim DefaultShzVR030Fhyo2_3IppanRow, ShzVR030Fhyo2_3IppanRow As ShzVR030Fhyo2_3IppanData.T_ShzVR030Fhyo2_3IppanRow

        '------------------------------
        'データ取り出し
        '------------------------------

        '元データを取得
        ShzVR030Fhyo2_3IppanDs = New ShzVR030Fhyo2_3IppanData

        '汎用テーブルの内容をヘッダーテーブル変える
        CType(ShzVR030Fhyo2_3IppanDs, System.Data.DataSet).Merge(oldDs)

        '主キーが同じデータがある場合元のデータに移し変える
        If ShzVR030Fhyo2_3IppanDs.T_ShzVR030Fhyo2_3Ippan.Count = 0 Then
            '前年度分に情報がない場合空データを作る
            DefaultShzVR030Fhyo2_3IppanRow = ShzVR030Fhyo2_3IppanDs.T_ShzVR030Fhyo2_3Ippan.NewT_ShzVR030Fhyo2_3IppanRow
        Else
            '主キーが同じデータがある場合はそのデータとする
            DefaultShzVR030Fhyo2_3IppanRow = ShzVR030Fhyo2_3IppanDs.T_ShzVR030Fhyo2_3Ippan(0)
        End If

        '------------------------------
        '新しいデータの作成
        '------------------------------

        '処理年度のデータを作成
        UpdateDs = New ShzVR030Fhyo2_3IppanData
        ' The row gets JimushoID, NaibuID and LastUpdateUserID from the two contexts, and all
        ' listed flags are cleared before it is added.
        ShzVR030Fhyo2_3IppanRow = UpdateDs.T_ShzVR030Fhyo2_3Ippan.NewT_ShzVR030Fhyo2_3IppanRow

        'キー情報
        With ShzVR030Fhyo2_3IppanRow

            ' 事業所ID
            .JimushoID = userContext.JimushoID

            ' 内部ID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' 各フラグ
            .NFhyo2_3Kingaku1AKbn = False
            .NFhyo2_3Kingaku1BKbn = False
            .NKazeiUriageRateKbn = False
            .NFhyo2_3Kingaku9AKbn = False
            .NFhyo2_3Kingaku9BKbn = False
            .NFhyo2_3Kingaku10AKbn = False
            .NFhyo2_3Kingaku10BKbn = False
            .NFhyo2_3Kingaku12BKbn = False
            .NFhyo2_3Kingaku24AKbn = False
            .NFhyo2_3Kingaku24BKbn = False
            .NFhyo2_3Kingaku25AKbn = False
            ' The twelve flags end here; LastUpdateUserID is then stamped with the user of
            ' userContext, not a user from newUserContext.
            .NFhyo2_3Kingaku25BKbn = False

            ' 更新者ID
            .LastUpdateUserID = userContext.User.UserID

        End With

        '------------------------------
        'データの作成
        '------------------------------

        'データの追加
        UpdateDs.T_ShzVR030Fhyo2_3Ippan.AddT_ShzVR030Fhyo2_3IppanRow(ShzVR030Fhyo2_3IppanRow)

        'データの追加
        newDs.Tables.Add(UpdateDs.Tables(0).Copy)

        ' Returning newDs rather than a new set lets the caller apply each transfer to the same
        ' object in turn, each adding one differently named table.
        Return newDs

    End Function


    ''' <summary>
    ''' ShzVR030Fhyo4_3Kani の前年度情報を引き継ぎます。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="newUserContext"></param>
    ''' <param name="oldDs"></param>
    ''' <param name="newDs"></param>
    ''' <returns></returns>
    ''' <remarks>消費税VR機能（簡易）</remarks>
    Private Function TransferShzVR030Fhyo4_3Kani( _
       ByVal userContext As UserContextData, _
       ByVal newUserContext As UserContextData, _
       ByVal oldDs As DataSet, _
       ByVal newDs As DataSet) As DataSet

        '------------------------------
        '型宣言
        '------------------------------
        Dim ShzVR030Fhyo4_3KaniDs As ShzVR030Fhyo4_3KaniData
        ' This typed set and the merged one are separate, so clearing flags on the new row cannot
        ' alter values loaded from oldDs.
        Dim UpdateDs As ShzVR030Fhyo4_3KaniData
        ' With an oldDs that has no table named T_ShzVR030Fhyo4_3Kani, Merge still succeeds,
        ' adding oldDs's other tables to the typed set; Count is 0 and the blank-row branch is
        ' taken.
        Dim DefaultShzVR030Fhyo4_3KaniRow, ShzVR030Fhyo4_3KaniRow As ShzVR030Fhyo4_3KaniData.T_ShzVR030Fhyo4_3KaniRow

        '------------------------------
        'データ取り出し
        '------------------------------

        '元データを取得
        ShzVR030Fhyo4_3KaniDs = New ShzVR030Fhyo4_3KaniData

        '汎用テーブルの内容をヘッダーテーブル変える
        CType(ShzVR030Fhyo4_3KaniDs, System.Data.DataSet).Merge(oldDs)

        '主キーが同じデータがある場合元のデータに移し変える
        If ShzVR030Fhyo4_3KaniDs.T_ShzVR030Fhyo4_3Kani.Count = 0 Then
            '前年度分に情報がない場合空データを作る
            DefaultShzVR030Fhyo4_3KaniRow = ShzVR030Fhyo4_3KaniDs.T_ShzVR030Fhyo4_3Kani.NewT_ShzVR030Fhyo4_3KaniRow
        Else
            '主キーが同じデータがある場合はそのデータとする
            DefaultShzVR030Fhyo4_3KaniRow = ShzVR030Fhyo4_3KaniDs.T_ShzVR030Fhyo4_3Kani(0)
        End If

        '------------------------------
        '新しいデータの作成
        '------------------------------

        '処理年度のデータを作成
        UpdateDs = New ShzVR030Fhyo4_3KaniData
        ' Columns that the With block skips keep their typed-schema defaults, since no column is
        ' copied from the previous year's row.
        ShzVR030Fhyo4_3KaniRow = UpdateDs.T_ShzVR030Fhyo4_3Kani.NewT_ShzVR030Fhyo4_3KaniRow

        'キー情報
        With ShzVR030Fhyo4_3KaniRow

            ' 事業所ID
            .JimushoID = userContext.JimushoID

            ' 内部ID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' 各フラグ
            .NFhyo4_3Kingaku1AKbn = False
            .NFhyo4_3Kingaku1BKbn = False
            .NFhyo4_3Kingaku1_1AKbn = False
            .NFhyo4_3Kingaku1_1BKbn = False
            .NFhyo4_3Kingaku4AKbn = False
            .NFhyo4_3Kingaku4BKbn = False
            .NFhyo4_3Kingaku5AKbn = False
            .NFhyo4_3Kingaku5BKbn = False
            .NFhyo4_3Kingaku10CKbn = False
            ' Ten flags are cleared in this table, the fewest of the VR transfers here.
            .NFhyo4_3Kingaku11CKbn = False

            ' 更新者ID
            .LastUpdateUserID = userContext.User.UserID

        End With

        '------------------------------
        'データの作成
        '------------------------------

        'データの追加
        UpdateDs.T_ShzVR030Fhyo4_3Kani.AddT_ShzVR030Fhyo4_3KaniRow(ShzVR030Fhyo4_3KaniRow)

        'データの追加
        newDs.Tables.Add(UpdateDs.Tables(0).Copy)

        ' As with the other transfers, a second call with the same newDs would fail on the
        ' duplicate table name, so callers add each table once.
        Return newDs

    End Function


    ''' <summary>
    ''' ShzVR030Fhyo5_3Kani の前年度情報を引き継ぎます。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="newUserContext"></param>
    ''' <param name="oldDs"></param>
    ''' <param name="newDs"></param>
    ''' <returns></returns>
    ''' <remarks>消費税VR機能（簡易）</remarks>
    Private Function TransferShzVR030Fhyo5_3Kani( _
       ByVal userContext As UserContextData, _
       ByVal newUserContext As UserContextData, _
       ByVal oldDs As DataSet, _
       ByVal newDs As DataSet) As DataSet

        '------------------------------
        '型宣言
        '------------------------------
        Dim ShzVR030Fhyo5_3KaniDs As ShzVR030Fhyo5_3KaniData
        ' This new typed set holds the row going to newDs; it never receives merged rows.
        Dim UpdateDs As ShzVR030Fhyo5_3KaniData
        ' Count is 0 when oldDs has no rows in a table named T_ShzVR030Fhyo5_3Kani, and the blank
        ' row is then made; with one or more, index 0 wins, so two rows give Count 2 and the first
        ' is taken.
        Dim DefaultShzVR030Fhyo5_3KaniRow, ShzVR030Fhyo5_3KaniRow As ShzVR030Fhyo5_3KaniData.T_ShzVR030Fhyo5_3KaniRow

        '------------------------------
        'データ取り出し
        '------------------------------

        '元データを取得
        ShzVR030Fhyo5_3KaniDs = New ShzVR030Fhyo5_3KaniData

        '汎用テーブルの内容をヘッダーテーブル変える
        CType(ShzVR030Fhyo5_3KaniDs, System.Data.DataSet).Merge(oldDs)

        '主キーが同じデータがある場合元のデータに移し変える
        If ShzVR030Fhyo5_3KaniDs.T_ShzVR030Fhyo5_3Kani.Count = 0 Then
            '前年度分に情報がない場合空データを作る
            DefaultShzVR030Fhyo5_3KaniRow = ShzVR030Fhyo5_3KaniDs.T_ShzVR030Fhyo5_3Kani.NewT_ShzVR030Fhyo5_3KaniRow
        Else
            '主キーが同じデータがある場合はそのデータとする
            DefaultShzVR030Fhyo5_3KaniRow = ShzVR030Fhyo5_3KaniDs.T_ShzVR030Fhyo5_3Kani(0)
        End If

        '------------------------------
        '新しいデータの作成
        '------------------------------

        '処理年度のデータを作成
        UpdateDs = New ShzVR030Fhyo5_3KaniData
        ' This row is the only one added to UpdateDs, so Tables(0).Copy below yields a one-row
        ' table.
        ShzVR030Fhyo5_3KaniRow = UpdateDs.T_ShzVR030Fhyo5_3Kani.NewT_ShzVR030Fhyo5_3KaniRow

        'キー情報
        With ShzVR030Fhyo5_3KaniRow

            ' 事業所ID
            .JimushoID = userContext.JimushoID

            ' 内部ID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            ' 各フラグ
            .NFhyo5_3Kingaku1AKbn = False
            .NFhyo5_3Kingaku1BKbn = False
            .NFhyo5_3Kingaku6AKbn = False
            .NFhyo5_3Kingaku6BKbn = False
            .NFhyo5_3Kingaku7CWariaiKbn = False
            .NFhyo5_3Kingaku8CWariaiKbn = False
            .NFhyo5_3Kingaku9CWariaiKbn = False
            .NFhyo5_3Kingaku10CWariaiKbn = False
            .NFhyo5_3Kingaku11CWariaiKbn = False
            .NFhyo5_3Kingaku12CWariaiKbn = False
            .NFhyo5_3Kingaku14AKbn = False
            .NFhyo5_3Kingaku14BKbn = False
            .NFhyo5_3Kingaku15AKbn = False
            .NFhyo5_3Kingaku15BKbn = False
            .NFhyo5_3Kingaku16AKbn = False
            .NFhyo5_3Kingaku16BKbn = False
            .NFhyo5_3Kingaku17AKbn = False
            .NFhyo5_3Kingaku17BKbn = False
            .NFhyo5_3Kingaku18AKbn = False
            .NFhyo5_3Kingaku18BKbn = False
            .NFhyo5_3Kingaku19AKbn = False
            .NFhyo5_3Kingaku19BKbn = False
            .NFhyo5_3Kingaku20AKbn = False
            .NFhyo5_3Kingaku20BKbn = False
            .NFhyo5_3Kingaku21AKbn = False
            .NFhyo5_3Kingaku21BKbn = False
            .NFhyo5_3Kingaku22AKbn = False
            .NFhyo5_3Kingaku22BKbn = False
            .NFhyo5_3Kingaku23AKbn = False
            .NFhyo5_3Kingaku23BKbn = False
            .NFhyo5_3Kingaku24AKbn = False
            .NFhyo5_3Kingaku24BKbn = False
            .NFhyo5_3Kingaku25AKbn = False
            .NFhyo5_3Kingaku25BKbn = False
            .NFhyo5_3Kingaku26AKbn = False
            .NFhyo5_3Kingaku26BKbn = False
            .NFhyo5_3Kingaku27AKbn = False
            .NFhyo5_3Kingaku27BKbn = False
            .NFhyo5_3Kingaku28AKbn = False
            .NFhyo5_3Kingaku28BKbn = False
            .NFhyo5_3Kingaku29AKbn = False
            .NFhyo5_3Kingaku29BKbn = False
            .NFhyo5_3Kingaku30AKbn = False
            .NFhyo5_3Kingaku30BKbn = False
            .NFhyo5_3Kingaku31AKbn = False
            .NFhyo5_3Kingaku31BKbn = False
            .NFhyo5_3Kingaku32AKbn = False
            .NFhyo5_3Kingaku32BKbn = False
            .NFhyo5_3Kingaku33AKbn = False
            .NFhyo5_3Kingaku33BKbn = False
            .NFhyo5_3Kingaku34AKbn = False
            .NFhyo5_3Kingaku34BKbn = False
            .NFhyo5_3Kingaku35AKbn = False
            .NFhyo5_3Kingaku35BKbn = False
            .NFhyo5_3Kingaku36AKbn = False
            .NFhyo5_3Kingaku36BKbn = False
            .NFhyo5_3Kingaku37AKbn = False
            .NFhyo5_3Kingaku37BKbn = False
            ' Fifty-nine flags are cleared in this table, from NFhyo5_3Kingaku1AKbn through
            ' NFhyo5_3Keisanshiki37CKbn, the longest list of the transfers here; a column left out
            ' of it keeps its schema default.
            .NFhyo5_3Keisanshiki37CKbn = False

            ' 更新者ID
            .LastUpdateUserID = userContext.User.UserID

        End With

        '------------------------------
        'データの作成
        '------------------------------

        'データの追加
        UpdateDs.T_ShzVR030Fhyo5_3Kani.AddT_ShzVR030Fhyo5_3KaniRow(ShzVR030Fhyo5_3KaniRow)

        'データの追加
        newDs.Tables.Add(UpdateDs.Tables(0).Copy)

        ' newDs leaves with one more table, a copy of T_ShzVR030Fhyo5_3Kani holding the single
        ' Added row keyed by JimushoID and NaibuID.
        Return newDs

    End Function
#End Region

End Class    ' ShzCommonLogic
