' Rewrites a client's consumption-tax return data in place when the client switches between
' corporation and individual. It reads the base record and uses its form-style code to pick a set
' of form DACs. It loads all their rows into one DataSet, converts the simplified-tax appendix
' tables and rebuilds the purchase-amount table. For general-tax codes it then reruns
' ShzCalcLogic.IppanAll. Every DAC in the list then deletes its stored rows and reinserts them
' from the merged DataSet, all on the caller's connection and transaction. The private helpers
' reset the purchase-amount rows and set the Kbn flags of non-zero amount columns for the 10% form
' styles.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports System.Data.SqlClient

''' <summary>
''' Declares no fields of its own beyond one constant, so each call to Change works only on its
''' arguments and the database.
''' </summary>
Public Class ShzHojinKojinChangeLogic : Inherits BusinessLogicBase

    ''' <summary>
    ''' Name of the client-info table inside the komonsakiInfo DataSet; Change reads HojinKojinKbn
    ''' and KazeiKbn from its first row, so that table must exist and hold at least one row.
    ''' </summary>
    Private Const TBL_KomonsakiInfo As String = "M_CmmKomonsakiInfo"
    ''' <summary>
    ''' 法人個人変更
    ''' </summary>
    ''' <param name="userContext">使用者情報</param>
    ''' <param name="komonsakiInfo">顧問先情報</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="tran">トランザクション</param>
    ''' <remarks></remarks>
    Public Sub Change( _
        ByVal userContext As UserContextData, _
        ByVal komonsakiInfo As DataSet, _
        ByVal con As SqlClient.SqlConnection, _
        ByVal tran As SqlClient.SqlTransaction)

        ' The office ID and internal client ID key every select, delete and insert below;
        ' SetKanpuShiireKingku reads the same two values from userContext again when it builds new
        ' rows.
        Dim jimushoID As String = userContext.JimushoID
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID
        Dim zeirishiKaigyoDac As New ShzBaseDac
        ' YY→YYYY対応
        Dim yy As Integer = 2005
        ' yy is fixed at 2005 and passed to every DAC call, so all reads, deletes and inserts here
        ' use the same year value. This base read only decides the form set; a separate ShzBaseDac
        ' in the list below reloads and rewrites the base row.
        Dim zeirishi As ShzBaseData = _
            zeirishiKaigyoDac.SelectInfo(jimushoID, naibuID, con, tran, yy)

        ' 税理士介業通知が未登録の場合終了
        If zeirishi.T_ShzBase.Rows.Count = 0 Then
            ' With no base row there is nothing to convert, so the method returns before any
            ' delete or insert and the database is left unchanged.
            Return
        End If

        ' Each entry is a DAC for one stored form. The list drives both the load loop and the
        ' final delete/insert loop, so any DAC added here is both read and rewritten.
        Dim deleteTargetDac As New ArrayList
        ' The form-style code of the first base row selects the DAC set. Codes "0" to "5" have
        ' their own lists; every other value, including "6", falls to Case Else and gets the
        ' newest set. ShzBaseDac is first in every case, so the base row itself is always deleted
        ' and reinserted.
        Select Case zeirishi.T_ShzBase(0).ShinkokushoYoshikiKbn
            Case "0"
                '一般課税
                deleteTargetDac.Add(New ShzBaseDac)
                '申告書
                deleteTargetDac.Add(New ShzShinkokushoIppanDac)
                '別表二
                deleteTargetDac.Add(New ShzFhyo2IppanDac)
                '簡易課税
                '申告書
                deleteTargetDac.Add(New ShzShinkokushoKaniDac)
                '別表五
                deleteTargetDac.Add(New ShzFhyo5KaniDac)
                '事業所得者
                deleteTargetDac.Add(New ShzJigyoKazeiDac)
                '農業所得者
                deleteTargetDac.Add(New ShzNogyoKazeiDac)
                '不動産所得者
                deleteTargetDac.Add(New ShzFudosanKazeiDac)
                '課税売上
                deleteTargetDac.Add(New ShzKazeiUriageDac)
                '課税仕入金額等の計算表
                deleteTargetDac.Add(New ShzKazeiShiireDac)
                '課税仕入に係る消費税額の明細
                deleteTargetDac.Add(New ShzShiireKojoDac)
                '課税仕入に係る消費税額の明細(法人組織の変更)
                deleteTargetDac.Add(New ShzShiireKojoHojinDac)
            ' Code "1" combines the 8% general and simplified form DACs with the 27-2 DACs for the
            ' income-type and purchase tables.
            Case "1"
                '8%一般課税
                deleteTargetDac.Add(New ShzBaseDac)
                '8%申告書
                deleteTargetDac.Add(New Shz8perShinkokushoIppanDac)
                '8%別表二
                deleteTargetDac.Add(New Shz8perFhyo2IppanDac)
                '8%別表一
                deleteTargetDac.Add(New Shz8perFhyo1IppanDac)
                '8%別表二付表二
                deleteTargetDac.Add(New Shz8perFhyo2_2IppanDac)
                '8%簡易課税
                '8%申告書
                deleteTargetDac.Add(New Shz8perShinkokushoKaniDac)
                '8%別表五
                deleteTargetDac.Add(New Shz8perFhyo5KaniDac)
                '8%別表四
                deleteTargetDac.Add(New Shz8perFhyo4KaniDac)
                '8%別表五付表二
                deleteTargetDac.Add(New Shz8perFhyo5_2KaniDac)
                '8%事業所得者
                deleteTargetDac.Add(New Shz8perJigyoKazeiDac)
                '8%農業所得者
                deleteTargetDac.Add(New Shz8perNogyoKazeiDac)
                '8%不動産所得者
                deleteTargetDac.Add(New Shz8perFudosanKazeiDac)
                '8%課税売上
                deleteTargetDac.Add(New Shz8perKazeiUriageDac)
                '8%課税仕入金額等の計算表
                deleteTargetDac.Add(New Shz8perKazeiShiireDac)
                ' 2020 第33号改正
                '27-2%事業所得者用
                deleteTargetDac.Add(New ShzV272JigyoKazeiDac)
                '27-2%農業所得者用 
                deleteTargetDac.Add(New ShzV272NogyoKazeiDac)
                '27-2%不動産所得者
                deleteTargetDac.Add(New ShzV272FudosanKazeiDac)
                '27-2%課税売上
                deleteTargetDac.Add(New ShzV272KazeiUriageDac)
                '27-2%上記以外の業種用
                deleteTargetDac.Add(New ShzV272KazeiShiireDac)
            ' Code "2" differs from code "1" only in three simplified-tax entries, which use the
            ' Shz6Shu classes; the general-tax, income-type and 27-2 entries are the same classes.
            Case "2"
                '6.3%一般課税
                deleteTargetDac.Add(New ShzBaseDac)
                '6.3%申告書
                deleteTargetDac.Add(New Shz8perShinkokushoIppanDac)
                '6.3%別表二
                deleteTargetDac.Add(New Shz8perFhyo2IppanDac)
                '6.3%別表一
                deleteTargetDac.Add(New Shz8perFhyo1IppanDac)
                '6.3%別表二付表二
                deleteTargetDac.Add(New Shz8perFhyo2_2IppanDac)
                '6.3%簡易課税
                '6.3%申告書
                deleteTargetDac.Add(New Shz6ShuShinkokushoKaniDac)
                '6.3%別表五
                deleteTargetDac.Add(New Shz6ShuFhyo5KaniDac)
                '6.3%別表四
                deleteTargetDac.Add(New Shz8perFhyo4KaniDac)
                '6.3%別表五付表二
                deleteTargetDac.Add(New Shz6ShuFhyo5_2KaniDac)
                '6.3%事業所得者
                deleteTargetDac.Add(New Shz8perJigyoKazeiDac)
                '6.3%農業所得者
                deleteTargetDac.Add(New Shz8perNogyoKazeiDac)
                '6.3%不動産所得者
                deleteTargetDac.Add(New Shz8perFudosanKazeiDac)
                '6.3%課税売上
                deleteTargetDac.Add(New Shz8perKazeiUriageDac)
                '6.3%課税仕入金額等の計算表
                deleteTargetDac.Add(New Shz8perKazeiShiireDac)
                ' 2020 第33号改正
                '27-2%事業所得者用
                deleteTargetDac.Add(New ShzV272JigyoKazeiDac)
                '27-2%農業所得者用 
                deleteTargetDac.Add(New ShzV272NogyoKazeiDac)
                '27-2%不動産所得者用 
                deleteTargetDac.Add(New ShzV272FudosanKazeiDac)
                '27-2%課税売上
                deleteTargetDac.Add(New ShzV272KazeiUriageDac)
                '27-2%上記以外の業種用
                deleteTargetDac.Add(New ShzV272KazeiShiireDac)
            ' Code "3" replaces the general-tax forms with ShzV272 classes and adds
            ' ShzV272TokuKazeiShiireDac. Its simplified-tax, income-type and 27-2 entries match
            ' code "2".
            Case "3"
                ' 第33号改正
                '27-2%一般課税
                deleteTargetDac.Add(New ShzBaseDac)
                '27-2%申告書
                deleteTargetDac.Add(New ShzV272ShinkokushoIppanDac)
                ' 27-2%特例課税仕入れ用
                deleteTargetDac.Add(New ShzV272TokuKazeiShiireDac)
                '27-2%別表二
                deleteTargetDac.Add(New ShzV272Fhyo2IppanDac)
                '27-2%別表一
                deleteTargetDac.Add(New ShzV272Fhyo1IppanDac)
                '27-2%別表二付表二
                deleteTargetDac.Add(New ShzV272Fhyo2_2IppanDac)
                '27-2%簡易課税
                '27-2%申告書
                deleteTargetDac.Add(New Shz6ShuShinkokushoKaniDac)
                '6.3%別表五
                deleteTargetDac.Add(New Shz6ShuFhyo5KaniDac)
                '6.3%別表四
                deleteTargetDac.Add(New Shz8perFhyo4KaniDac)
                '6.3%別表五付表二
                deleteTargetDac.Add(New Shz6ShuFhyo5_2KaniDac)
                '6.3%事業所得者
                deleteTargetDac.Add(New Shz8perJigyoKazeiDac)
                '6.3%農業所得者
                deleteTargetDac.Add(New Shz8perNogyoKazeiDac)
                '6.3%不動産所得者
                deleteTargetDac.Add(New Shz8perFudosanKazeiDac)
                '6.3%課税売上
                deleteTargetDac.Add(New Shz8perKazeiUriageDac)
                '6.3%課税仕入金額等の計算表
                deleteTargetDac.Add(New Shz8perKazeiShiireDac)
                ' 2020 第33号改正
                '27-2%事業所得者用
                deleteTargetDac.Add(New ShzV272JigyoKazeiDac)
                '27-2%農業所得者用 
                deleteTargetDac.Add(New ShzV272NogyoKazeiDac)
                '27-2%不動産所得者用 
                deleteTargetDac.Add(New ShzV272FudosanKazeiDac)
                '27-2%課税売上
                deleteTargetDac.Add(New ShzV272KazeiUriageDac)
                '27-2%上記以外の業種用
                deleteTargetDac.Add(New ShzV272KazeiShiireDac)
            ' Code "4" uses only Shz10Per DACs after the base DAC. SetUwagakiKubun10PerData later
            ' looks up T_Shz10Per tables by name in the merged data.
            Case "4"
                ' 第45号改正
                '10%一般課税
                deleteTargetDac.Add(New ShzBaseDac)
                '10%申告書
                deleteTargetDac.Add(New Shz10PerShinkokushoIppanDac)
                '10%別表1-1
                deleteTargetDac.Add(New Shz10PerFhyo1_1IppanDac)
                '10%別表1-2
                deleteTargetDac.Add(New Shz10PerFhyo1_2IppanDac)
                '10%別表2-1
                deleteTargetDac.Add(New Shz10PerFhyo2_1IppanDac)
                '10%別表2-2
                deleteTargetDac.Add(New Shz10PerFhyo2_2IppanDac)
                '10%簡易課税
                '10%申告書
                deleteTargetDac.Add(New Shz10PerShinkokushoKaniDac)
                '10%別表4-1
                deleteTargetDac.Add(New Shz10PerFhyo4_1KaniDac)
                '10%別表4-2
                deleteTargetDac.Add(New Shz10PerFhyo4_2KaniDac)
                '10%別表5-1
                deleteTargetDac.Add(New Shz10PerFhyo5_1KaniDac)
                '10%別表5-2
                deleteTargetDac.Add(New Shz10PerFhyo5_2KaniDac)
                '10%課税標準額等の計算表
                deleteTargetDac.Add(New Shz10PerKazeihyojunDac)
                '10%様式5(1)
                deleteTargetDac.Add(New Shz10PerT05x01xDac)
                '10%様式5(2)
                deleteTargetDac.Add(New Shz10PerT05x02xDac)
                '10%様式5(3)
                deleteTargetDac.Add(New Shz10PerT05x03xDac)
                '10%課税事業
                deleteTargetDac.Add(New Shz10PerKazeiJigyoDac)
                '10%課税農業
                deleteTargetDac.Add(New Shz10PerKazeiNogyoDac)
                '10%課税不動産
                deleteTargetDac.Add(New Shz10PerKazeiFudosanDac)
                '10%課税売上
                deleteTargetDac.Add(New Shz10PerKazeiUriageDac)
                '10%課税仕入金額等の計算表
                deleteTargetDac.Add(New Shz10PerKazeiShiireDac)
            ' Code "5" is code "4" plus ShzVR030 DACs for forms 1-3, 2-3, 4-3 and 5-3, with
            ' ShzVR030 classes replacing the Shz10Per form 2-1 and 2-2 DACs.
            Case "5"
                ' 第75号改正
                '10%一般課税
                deleteTargetDac.Add(New ShzBaseDac)
                '10%申告書
                deleteTargetDac.Add(New Shz10PerShinkokushoIppanDac)
                '10%別表1-1
                deleteTargetDac.Add(New Shz10PerFhyo1_1IppanDac)
                '10%別表1-2
                deleteTargetDac.Add(New Shz10PerFhyo1_2IppanDac)
                '10%別表1-3
                deleteTargetDac.Add(New ShzVR030Fhyo1_3IppanDac)
                '10%別表2-1
                deleteTargetDac.Add(New ShzVR030Fhyo2_1IppanDac)
                '10%別表2-2
                deleteTargetDac.Add(New ShzVR030Fhyo2_2IppanDac)
                '10%別表2-3
                deleteTargetDac.Add(New ShzVR030Fhyo2_3IppanDac)
                '10%簡易課税
                '10%申告書
                deleteTargetDac.Add(New Shz10PerShinkokushoKaniDac)
                '10%別表4-1
                deleteTargetDac.Add(New Shz10PerFhyo4_1KaniDac)
                '10%別表4-2
                deleteTargetDac.Add(New Shz10PerFhyo4_2KaniDac)
                '10%別表4-3
                deleteTargetDac.Add(New ShzVR030Fhyo4_3KaniDac)
                '10%別表5-1
                deleteTargetDac.Add(New Shz10PerFhyo5_1KaniDac)
                '10%別表5-2
                deleteTargetDac.Add(New Shz10PerFhyo5_2KaniDac)
                '10%別表5-3
                deleteTargetDac.Add(New ShzVR030Fhyo5_3KaniDac)
                '10%課税標準額等の計算表
                deleteTargetDac.Add(New Shz10PerKazeihyojunDac)
                '10%様式5(1)
                deleteTargetDac.Add(New Shz10PerT05x01xDac)
                '10%様式5(2)
                deleteTargetDac.Add(New Shz10PerT05x02xDac)
                '10%様式5(3)
                deleteTargetDac.Add(New Shz10PerT05x03xDac)
                '10%課税事業
                deleteTargetDac.Add(New Shz10PerKazeiJigyoDac)
                '10%課税農業
                deleteTargetDac.Add(New Shz10PerKazeiNogyoDac)
                '10%課税不動産
                deleteTargetDac.Add(New Shz10PerKazeiFudosanDac)
                '10%課税売上
                deleteTargetDac.Add(New Shz10PerKazeiUriageDac)
                '10%課税仕入金額等の計算表
                deleteTargetDac.Add(New Shz10PerKazeiShiireDac)
            ' Case Else takes code "6" and any unlisted code. It mixes ShzVR051, ShzVR030,
            ' Shz10Per and ShzVR060 DACs and adds form 6. Later, only code "6" gets its flags set,
            ' by SetUwagakiKubunVR051Data.
            Case Else
                ' 第55号改正
                '10%一般課税
                deleteTargetDac.Add(New ShzBaseDac)
                '10%申告書
                deleteTargetDac.Add(New ShzVR051ShinkokushoIppanDac)
                '10%別表1-1
                deleteTargetDac.Add(New Shz10PerFhyo1_1IppanDac)
                '10%別表1-2
                deleteTargetDac.Add(New Shz10PerFhyo1_2IppanDac)
                '10%別表1-3
                deleteTargetDac.Add(New ShzVR030Fhyo1_3IppanDac)
                '10%別表2-1
                deleteTargetDac.Add(New ShzVR051Fhyo2_1IppanDac)
                '10%別表2-2
                deleteTargetDac.Add(New ShzVR051Fhyo2_2IppanDac)
                '10%別表2-3
                deleteTargetDac.Add(New ShzVR051Fhyo2_3IppanDac)
                '10%簡易課税
                '10%申告書
                deleteTargetDac.Add(New ShzVR051ShinkokushoKaniDac)
                '10%別表4-1
                deleteTargetDac.Add(New Shz10PerFhyo4_1KaniDac)
                '10%別表4-2
                deleteTargetDac.Add(New Shz10PerFhyo4_2KaniDac)
                '10%別表4-3
                deleteTargetDac.Add(New ShzVR030Fhyo4_3KaniDac)
                '10%別表5-1
                deleteTargetDac.Add(New Shz10PerFhyo5_1KaniDac)
                '10%別表5-2
                deleteTargetDac.Add(New Shz10PerFhyo5_2KaniDac)
                '10%別表5-3
                deleteTargetDac.Add(New ShzVR030Fhyo5_3KaniDac)
                '10%別表六(六)
                deleteTargetDac.Add(New ShzVR051Fhyo6xDac)
                '10%課税標準額等の計算表
                deleteTargetDac.Add(New Shz10PerKazeihyojunDac)
                '10%様式5(1)
                deleteTargetDac.Add(New Shz10PerT05x01xDac)
                '10%様式5(2)
                deleteTargetDac.Add(New Shz10PerT05x02xDac)
                '10%様式5(3)
                deleteTargetDac.Add(New Shz10PerT05x03xDac)
                '10%課税事業
                deleteTargetDac.Add(New ShzVR060KazeiJigyoDac)
                '10%課税農業
                deleteTargetDac.Add(New ShzVR060KazeiNogyoDac)
                '10%課税不動産
                deleteTargetDac.Add(New ShzVR060KazeiFudosanDac)
                '10%課税売上
                deleteTargetDac.Add(New ShzVR060KazeiUriageDac)
                '10%課税仕入金額等の計算表
                deleteTargetDac.Add(New ShzVR060KazeiShiireDac)
        End Select

        ' deleteInfo collects every listed DAC's rows into one DataSet. DataSet.Merge joins tables
        ' of the same name, and each InsertInfo call at the end receives this whole set.
        Dim deleteInfo As New DataSet
        ' Each entry is cast to ShzDacInterface here and again in the final loop, so every DAC
        ' class added above must implement it or the loop throws InvalidCastException.
        For Each delete As ShzDacInterface In deleteTargetDac
            deleteInfo.Merge(delete.SelectInfo(jimushoID, naibuID, con, tran, yy))
        Next

        '簡易課税別表五(一）
        Dim kanpuShisanDac As New ShzKanpuShisanDac
        ' The three simplified-tax appendix datasets are loaded apart from the list so they can be
        ' reshaped before merging. Their DACs join the list only at the end, for the rewrite.
        Dim kanpuShisan As ShzKanpuShisanData = _
            kanpuShisanDac.SelectInfo(jimushoID, naibuID, con, tran, yy)

        '簡易課税別表五(二）
        Dim kanpuYushutsuDac As New ShzKanpuYushutsuDac
        Dim kanpuYushutsu As ShzKanpuYushutsuData = _
            kanpuYushutsuDac.SelectInfo(jimushoID, naibuID, con, tran, yy)

        '簡易課税の簡易課税による控除対象仕入金額の計算
        Dim kanpuShiireDac As New ShzKanpuShiireKingakuDac
        Dim kanpuShiire As ShzKanpuShiireKingakuData = _
            kanpuShiireDac.SelectInfo(jimushoID, naibuID, con, tran, yy)

        ' 法人の場合
        If NullReplace.NBool(komonsakiInfo.Tables(TBL_KomonsakiInfo).Rows(0)("HojinKojinKbn")) Then

            ' 法人成り時は取引金額の単位を変更する必要がある
            kanpuShisan.EnforceConstraints = False
            ' Corporate branch (HojinKojinKbn true). For each ShisanShubetsu value 0, 1 and 2, the
            ' rows are cut to the five with the largest TorihikiKingaku, renumbered and scaled by
            ' 1000; rows with any other ShisanShubetsu stay as they are. Constraint checks are
            ' switched off just above, so removals and Renban rewrites are not validated row by
            ' row.
            For i As Integer = 0 To 2
                ' 課税仕入れの場合上記以外の業種にてレコードを5行(第33号改正)
                ' 取引金額を合計し取引金額の高い順にソート
                Dim row() As DataRow = kanpuShisan.T_ShzKanpuShisan.Select(String.Format("ShisanShubetsu='{0}'", i), "TorihikiKingaku DESC")
                ' 上位5件以外は削除する(上位5件が表示分)
                For j As Integer = row.Length - 1 To 0 Step -1
                    ' Rows are walked from the lowest amount upward, and the loop exits once j
                    ' drops below 5, so indexes 0 to 4 (the five highest) stay. With 7 rows,
                    ' indexes 6 and 5 are removed; with 5 or fewer, nothing is removed.
                    Dim kanpu As ShzKanpuShisanData.T_ShzKanpuShisanRow = CType(row(j), ShzKanpuShisanData.T_ShzKanpuShisanRow)
                    ' 5件表示なので先頭5件残して削除
                    If j < 5 Then Exit For
                    kanpuShisan.T_ShzKanpuShisan.RemoveT_ShzKanpuShisanRow(kanpu)
                Next
                ' The survivors are reselected in their old Renban order and renumbered from 1,
                ' which closes the gaps left by removed rows: old Renban 2, 5 and 9 become 1, 2
                ' and 3.
                row = kanpuShisan.T_ShzKanpuShisan.Select(String.Format("ShisanShubetsu='{0}'", i), "Renban ASC")
                ' 取引金額の単位を変更
                For j As Integer = 0 To row.Length - 1
                    Dim kanpu As ShzKanpuShisanData.T_ShzKanpuShisanRow = CType(row(j), ShzKanpuShisanData.T_ShzKanpuShisanRow)
                    kanpu.Renban = j + 1
                    If Not kanpu.IsTorihikiKingakuNull Then
                        ' Non-null amounts are multiplied by 1000 and passed to
                        ' DecimalUtil.CutDecimal with bounds of plus and minus 999999999999, so
                        ' 1,234 becomes 1,234,000. Null amounts are skipped and stay null.
                        kanpu.TorihikiKingaku = DecimalUtil.CutDecimal(kanpu.TorihikiKingaku * 1000, 999999999999D, -999999999999D)
                    End If
                Next
            Next
            ' Turning constraints back on validates the whole table at once; if the trimmed and
            ' renumbered rows break a constraint, an exception is thrown here.
            kanpuShisan.EnforceConstraints = True

            ' The second appendix table gets the same treatment over all its rows together, with
            ' no ShisanShubetsu split: the top five by TorihikiKingaku are kept, renumbered in
            ' Renban order and scaled by 1000.
            kanpuYushutsu.EnforceConstraints = False
            '課税非課税等取引金額（控除）（法人成りして免税+課税の事業者になった場合・課税事業者の場合）
            '5件表示なので先頭5件残して削除
            Dim yushutsuRow() As DataRow = kanpuYushutsu.T_ShzKanpuYushutsu.Select("", "TorihikiKingaku DESC")
            For j As Integer = yushutsuRow.Length - 1 To 0 Step -1
                Dim kanpu As ShzKanpuYushutsuData.T_ShzKanpuYushutsuRow = CType(yushutsuRow(j), ShzKanpuYushutsuData.T_ShzKanpuYushutsuRow)
                If j < 5 Then Exit For
                kanpuYushutsu.T_ShzKanpuYushutsu.RemoveT_ShzKanpuYushutsuRow(kanpu)
            Next
            yushutsuRow = kanpuYushutsu.T_ShzKanpuYushutsu.Select("", "Renban ASC")
            For j As Integer = 0 To yushutsuRow.Length - 1
                Dim kanpu As ShzKanpuYushutsuData.T_ShzKanpuYushutsuRow = CType(yushutsuRow(j), ShzKanpuYushutsuData.T_ShzKanpuYushutsuRow)
                kanpu.Renban = j + 1
                If Not kanpu.IsTorihikiKingakuNull Then
                    kanpu.TorihikiKingaku = DecimalUtil.CutDecimal(kanpu.TorihikiKingaku * 1000, 999999999999D, -999999999999D)
                End If
            Next
            ' Once constraints are re-checked, the purchase-amount table is rebuilt with 13 blank
            ' rows. Only form-style codes "4", "5" and "6" then get Kbn flags set on deleteInfo;
            ' codes "0" to "3" and any other code change no flags. The base row's two
            ' KeigenTokurei flags decide how many tables are flagged.
            kanpuYushutsu.EnforceConstraints = True
            ' 法人成り時金額項目追加に伴いMax件数は13件
            SetKanpuShiireKingku(kanpuShiire, userContext, 13)

            ' 特例あり(項目追加を反映)
            If "4".Equals(zeirishi.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
                ' 第45号改正
                SetUwagakiKubun10PerData( _
                    zeirishi.T_ShzBase(0).KeigenTokurei5_1Kbn, _
                    zeirishi.T_ShzBase(0).KeigenTokurei5_2Kbn, _
                    deleteInfo)
            ElseIf "5".Equals(zeirishi.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
                ' 第75号改正年度
                SetUwagakiKubunVR030Data( _
                    zeirishi.T_ShzBase(0).KeigenTokurei5_1Kbn, _
                    zeirishi.T_ShzBase(0).KeigenTokurei5_2Kbn, _
                    deleteInfo)

            ElseIf "6".Equals(zeirishi.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
                ' 第55号改正年度
                SetUwagakiKubunVR051Data( _
                    zeirishi.T_ShzBase(0).KeigenTokurei5_1Kbn, _
                    zeirishi.T_ShzBase(0).KeigenTokurei5_2Kbn, _
                    deleteInfo)
            End If
        Else ' 個人の場合
            '課税非課税等取引金額
            For Each kanpu As ShzKanpuShisanData.T_ShzKanpuShisanRow In kanpuShisan.T_ShzKanpuShisan
                ' Individual branch: amounts are divided by 1000 and rounded down to whole units,
                ' so 1,234,567 becomes 1,234. Unlike the corporate branch, no rows are removed or
                ' renumbered and constraints stay on. Converting the result back through the
                ' corporate branch gives 1,234,000, so the dropped remainder is lost.
                If Not kanpu.IsTorihikiKingakuNull Then
                    kanpu.TorihikiKingaku = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kanpu.TorihikiKingaku / 1000, 0)
                End If
            Next

            '課税非課税等取引金額（控除）（法人成りして免税+課税の事業者になった場合・課税事業者の場合）
            For Each kanpu As ShzKanpuYushutsuData.T_ShzKanpuYushutsuRow In kanpuYushutsu.T_ShzKanpuYushutsu
                ' The same divide-by-1000 rule applies to the second appendix table. Afterwards
                ' the purchase-amount table is rebuilt with 10 blank rows instead of the corporate
                ' 13.
                If Not kanpu.IsTorihikiKingakuNull Then
                    kanpu.TorihikiKingaku = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kanpu.TorihikiKingaku / 1000, 0)
                End If
            Next
            ' Max件数は10件
            SetKanpuShiireKingku(kanpuShiire, userContext, 10)
        End If

        ' The client info and the three reshaped appendix datasets are merged after the form data,
        ' so deleteInfo now carries the converted amounts and any flags set above; the InsertInfo
        ' calls read only from it.
        deleteInfo.Merge(komonsakiInfo)                 '顧問先情報
        deleteInfo.Merge(kanpuShisan)                   '簡易課税別表五(一）
        deleteInfo.Merge(kanpuYushutsu)                 '簡易課税別表五(二）
        deleteInfo.Merge(kanpuShiire)                   '簡易課税の簡易課税による控除対象仕入金額の計算

        ' For KazeiKbn "0" or "2", the general-tax calculation is rerun over the merged data and
        ' deleteInfo is replaced by IppanAll's result. Any other value writes the data as
        ' converted. This step comes after the merge so the calculation sees the converted
        ' amounts.
        Select Case NullReplace.NStr(komonsakiInfo.Tables(TBL_KomonsakiInfo).Rows(0)("KazeiKbn"))
            Case "0", "2"
                ' 一般課税のＰ率計算する
                Dim calc As New ShzCalcLogic
                deleteInfo = calc.IppanAll(userContext, deleteInfo)
            Case Else
        End Select

        '登録処理
        deleteTargetDac.Add(kanpuShisanDac)
        ' The appendix DACs are appended only now, so they are rewritten from deleteInfo but were
        ' not part of the earlier load loop.
        deleteTargetDac.Add(kanpuYushutsuDac)
        deleteTargetDac.Add(kanpuShiireDac)
        ' For each DAC in list order, its stored rows for this office, client and year are deleted
        ' and then reinserted from deleteInfo inside the caller's transaction. This method neither
        ' commits nor rolls back, so a failure partway through leaves the rollback to the caller.
        For Each dac As ShzDacInterface In deleteTargetDac
            dac.DeleteInfo(jimushoID, naibuID, con, tran, yy)
            dac.InsertInfo(jimushoID, naibuID, deleteInfo, con, tran, yy)
        Next

    End Sub
    ''' <summary>
    ''' Replaces every row of the purchase-amount table with maxRow new rows keyed by the user's
    ''' office and client IDs and numbered 1 to maxRow; with maxRow 13 the rows are Renban 1 through
    ''' 13. The rows loaded earlier are discarded, so the table is written back blank.
    ''' </summary>
    Private Sub SetKanpuShiireKingku(ByVal kanpuShiire As ShzKanpuShiireKingakuData, _
            ByVal userContext As UserContextData, _
            ByVal maxRow As Integer)
        kanpuShiire.T_ShzKanpuShiireKingaku.Clear()
        ' Renban starts at 1 and ends at maxRow inclusive; a maxRow of zero or less adds no rows
        ' and leaves the table empty.
        For i As Integer = 1 To maxRow
            Dim kanpuShiireRow As ShzKanpuShiireKingakuData.T_ShzKanpuShiireKingakuRow
            kanpuShiireRow = kanpuShiire.T_ShzKanpuShiireKingaku.NewT_ShzKanpuShiireKingakuRow
            kanpuShiireRow.JimushoID = userContext.JimushoID
            kanpuShiireRow.NaibuID = userContext.Komonsaki.NaibuID
            kanpuShiireRow.Renban = i
            ' Each amount column is set to DBNull and each paired Kbn flag to False, so every new
            ' row starts with no amount and an unset flag.
            kanpuShiireRow.NKessangaku = DBNull.Value
            kanpuShiireRow.KessangakuKbn = False
            kanpuShiireRow.NKazeiShiireIgai = DBNull.Value
            kanpuShiireRow.KazeiShiireIgaiKbn = False
            kanpuShiireRow.NKazeiShiiredaka = DBNull.Value
            kanpuShiire.T_ShzKanpuShiireKingaku.AddT_ShzKanpuShiireKingakuRow(kanpuShiireRow)
        Next

    End Sub
    ' 金額クリア処理(10%法人成り時)
    Private Sub SetUwagakiKubun10PerData(ByVal isTokureiTekiyo5x1 As Boolean, _
                                   ByVal isTokureiTekiyo5x2 As Boolean, _
                                   ByVal data As DataSet)
        '10%別表二（一）付表二(1)申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo2_1Ippan"), _
                                New String() {"Fhyo2_1Kingaku9D", "Fhyo2_1Kingaku9E"})
        '10%別表二（一）付表二(二)申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo2_2Ippan"), _
                                New String() {"Fhyo2_2Kingaku1C", "Fhyo2_2Kingaku9C"})
        '10%別表一(一）個別対応方式選択時用（二）申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo1_2Ippan"), _
                                New String() {"Fhyo1_2Kingaku1_1C"})
        '10%別表四（二）申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo4_2Kani"), _
                                New String() {"Fhyo4_2Kingaku1_1C"})
        '10%申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerShinkokushoKani"), _
                                New String() {"KaniKingaku15"})
        ' The five table calls above run every time. When both tokurei flags are False, the row-1
        ' columns of forms 1-1 and 2-1 are flagged too, and form 4-1 is flagged whenever
        ' isTokureiTekiyo5x1 is False. So 5x1 True flags only the unconditional set, while 5x1
        ' False with 5x2 True adds just form 4-1. Each named table must be in data, since
        ' DataSet.Tables returns Nothing for an unknown name.
        If isTokureiTekiyo5x1 = False Then
            If isTokureiTekiyo5x2 = False Then
                '10%別表一（一）申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo1_1Ippan"), _
                        New String() {"Fhyo1_1Kingaku1_1D", "Fhyo1_1Kingaku1_1E"})
                '10%別表二（一）付表二(1)申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo2_1Ippan"), _
                        New String() {"Fhyo2_1Kingaku1D", "Fhyo2_1Kingaku1E"})
            End If
        End If
        If isTokureiTekiyo5x1 = False Then
            '10%別表四（一）付表四(1)申告書
            SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo4_1Kani"), _
                    New String() {"Fhyo4_1Kingaku1_1D", "Fhyo4_1Kingaku1_1E"})
        End If
    End Sub
    ''' <summary>
    ''' For every row of targetTable and every listed column, a non-zero amount sets the companion
    ''' column named by appending "Kbn" to True, so Fhyo2_1Kingaku9D = 500 sets Fhyo2_1Kingaku9DKbn.
    ''' A zero amount leaves the flag as it was and never resets it to False. targetTable must not
    ''' be Nothing, and both columns must exist or the lookup throws.
    ''' </summary>
    Private Sub SetUwagakikubunByKingakuValue(ByVal targetTable As DataTable, ByVal targetColumnNameList() As String)
        For Each zeirishiRow As DataRow In targetTable.Rows
            For Each targetColumnName As String In targetColumnNameList
                If NullReplace.NDec(zeirishiRow(targetColumnName)) <> 0D Then
                    zeirishiRow(String.Format("{0}Kbn", targetColumnName)) = True
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' 法人成り時 第75号改正版
    ''' </summary>
    ''' <param name="isTokureiTekiyo5x1"></param>
    ''' <param name="isTokureiTekiyo5x2"></param>
    ''' <param name="data"></param>
    ''' <remarks></remarks>
    Private Sub SetUwagakiKubunVR030Data(ByVal isTokureiTekiyo5x1 As Boolean, _
                                   ByVal isTokureiTekiyo5x2 As Boolean, _
                                   ByVal data As DataSet)
        '10%別表二（一）付表二(1)申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo2_1Ippan"), _
                                New String() {"Fhyo2_1Kingaku9D", "Fhyo2_1Kingaku9E"})
        '10%別表二（一）付表二(二)申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo2_2Ippan"), _
                                New String() {"Fhyo2_2Kingaku1C", "Fhyo2_2Kingaku9C"})
        '10%別表二（一）付表二(三)申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo2_3Ippan"), _
                                New String() {"Fhyo2_3Kingaku9A", "Fhyo2_3Kingaku9B"})
        '10%別表一(一）個別対応方式選択時用（二）申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo1_2Ippan"), _
                                New String() {"Fhyo1_2Kingaku1_1C"})
        '10%別表四（二）申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo4_2Kani"), _
                                New String() {"Fhyo4_2Kingaku1_1C"})
        '10%申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerShinkokushoKani"), _
                                New String() {"KaniKingaku15"})
        ' The VR030 version adds form 2-3 to the unconditional set. Its both-flags-False block
        ' adds the row-1 columns of forms 1-3 and 2-3, and the tables named here mix the ShzVR030
        ' and Shz10Per prefixes.
        If isTokureiTekiyo5x1 = False Then
            If isTokureiTekiyo5x2 = False Then
                '10%別表一（一）申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo1_1Ippan"), _
                        New String() {"Fhyo1_1Kingaku1_1D", "Fhyo1_1Kingaku1_1E"})
                '10%別表一(3)申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo1_3Ippan"), _
                                New String() {"Fhyo1_3Kingaku1_1A", "Fhyo1_3Kingaku1_1B"})
                '10%別表二（一）付表二(1)申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo2_1Ippan"), _
                                        New String() {"Fhyo2_1Kingaku1D", "Fhyo2_1Kingaku1E"})
                '10%別表二（一）付表二(三)申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo2_3Ippan"), _
                                        New String() {"Fhyo2_3Kingaku1A", "Fhyo2_3Kingaku1B"})
            End If
        End If
        ' Forms 4-1 and 4-3 are flagged whenever isTokureiTekiyo5x1 is False, regardless of
        ' isTokureiTekiyo5x2.
        If isTokureiTekiyo5x1 = False Then
            '10%別表四（一）付表四(1)申告書
            SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo4_1Kani"), _
                    New String() {"Fhyo4_1Kingaku1_1D", "Fhyo4_1Kingaku1_1E"})
            '10%別表四（一）付表四(三)申告書
            SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo4_3Kani"), _
                    New String() {"Fhyo4_3Kingaku1_1A", "Fhyo4_3Kingaku1_1B"})
        End If
    End Sub

    ''' <summary>
    ''' 法人成り時 第55号
    ''' </summary>
    ''' <param name="isTokureiTekiyo5x1"></param>
    ''' <param name="isTokureiTekiyo5x2"></param>
    ''' <param name="data"></param>
    ''' <remarks></remarks>
    Private Sub SetUwagakiKubunVR051Data(ByVal isTokureiTekiyo5x1 As Boolean, _
                                   ByVal isTokureiTekiyo5x2 As Boolean, _
                                   ByVal data As DataSet)
        '10%別表二（一）付表二(1)申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR051Fhyo2_1Ippan"), _
                                New String() {"Fhyo2_1Kingaku9D", "Fhyo2_1Kingaku9E", _
                                              "Fhyo2_1Kingaku11D", "Fhyo2_1Kingaku11E"})
        '10%別表二（一）付表二(三)申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR051Fhyo2_3Ippan"), _
                                New String() {"Fhyo2_3Kingaku9A", "Fhyo2_3Kingaku9B", _
                                              "Fhyo2_3Kingaku11A", "Fhyo2_3Kingaku11B"})
        '10%別表六申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR051Fhyo6x"), _
                                New String() {"Fhyo6Kingaku1A", "Fhyo6Kingaku1B"})
        '10%申告書
        SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR051ShinkokushoKani"), _
                                New String() {"KaniKingaku15"})
        ' The VR051 version's unconditional set covers rows 9 and 11 of forms 2-1 and 2-3, form 6
        ' and the VR051 simplified return. Unlike the other two helpers, it does not flag forms
        ' 1-2, 2-2 and 4-2. The conditional blocks follow the same tokurei rules.
        If isTokureiTekiyo5x1 = False Then
            If isTokureiTekiyo5x2 = False Then
                '10%別表一（一）申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo1_1Ippan"), _
                        New String() {"Fhyo1_1Kingaku1_1D", "Fhyo1_1Kingaku1_1E"})
                '10%別表一(3)申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo1_3Ippan"), _
                                New String() {"Fhyo1_3Kingaku1_1A", "Fhyo1_3Kingaku1_1B"})
                '10%別表二（一）付表二(1)申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR051Fhyo2_1Ippan"), _
                    New String() {"Fhyo2_1Kingaku1D", "Fhyo2_1Kingaku1E"})
                '10%別表二（一）付表二(三)申告書
                SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR051Fhyo2_3Ippan"), _
                                        New String() {"Fhyo2_3Kingaku1A", "Fhyo2_3Kingaku1B"})
            End If
        End If
        ' As in the VR030 version, forms 4-1 and 4-3 depend only on isTokureiTekiyo5x1; both use
        ' the Shz10Per and ShzVR030 table names, not VR051 ones.
        If isTokureiTekiyo5x1 = False Then
            '10%別表四（一）付表四(1)申告書
            SetUwagakikubunByKingakuValue(data.Tables("T_Shz10PerFhyo4_1Kani"), _
                    New String() {"Fhyo4_1Kingaku1_1D", "Fhyo4_1Kingaku1_1E"})
            '10%別表四（一）付表四(三)申告書
            SetUwagakikubunByKingakuValue(data.Tables("T_ShzVR030Fhyo4_3Kani"), _
                    New String() {"Fhyo4_3Kingaku1_1A", "Fhyo4_3Kingaku1_1B"})
        End If
    End Sub


End Class
