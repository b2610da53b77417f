' Loads and saves the consumption-tax form data for one office and client pair, identified by
' userContext.JimushoID and userContext.Komonsaki.NaibuID, and every table DAC is called at data
' version 2005. SelectData and SelectConvertData each create one typed table container per form on
' a Shz10PerYoshikiSelectResultData and fill it through that table's own DAC, passing no
' connection or transaction. DeleteInsertData and DeleteInsertConvertData work the other way
' round. They open one connection to Pap05DB and start one transaction. For each chosen DAC they
' delete the stored rows, then insert the rows that the passed dataset holds for it, found with
' FindDataSet by the DAC's TypeDataSetId. The convert update chooses its DACs from the form-style
' code in the first ShzBase row, so the dataset must carry that row, and any failure rolls back
' all deletes and inserts together.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 消費税１０％様式振り分け結果Dacクラス
''' </summary>
Public Class Shz10PerYoshikiSelectResultDac : Inherits DacBase

    ''' <summary>
    ''' Data version passed as the last argument of every SelectInfo, DeleteInfo and InsertInfo call
    ''' in this class, so all reads and writes here address version 2005 of each table, and changing
    ''' it moves all of them at once.
    ''' </summary>
    Private Const DataVer As Integer = 2005

    ''' <summary>
    ''' データの検索(単純検索)
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Function SelectData(ByVal userContext As UserContextData) _
            As Shz10PerYoshikiSelectResultData

        ' Simple read: it loads ten tables, namely the office information, the base extract, and
        ' the general and simplified return forms of the unprefixed, 8%, 10%, 6%-and-10% and 27.2
        ' layouts, but none of the schedule tables that SelectConvertData adds.
        Try

            ' 処理結果として返すデータセットを作成
            Dim dataSet As New Shz10PerYoshikiSelectResultData

            ' 消費税ベース事務所情報の取得
            dataSet.ShzKomonsakiInfo = New ShzKomonsakiInfoData
            ' The two Nothing arguments sit where the update methods pass their connection and
            ' transaction, so these reads are not bound into one shared transaction by this
            ' method; Merge brings the returned data into the container created on the line
            ' before.
            dataSet.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税ベース抽出データ検索
            dataSet.ShzBase = New ShzBaseData
            ' Unlike the Merge above, this assignment makes ShzBase refer to the object that
            ' SelectInfo returns, so the container created on the previous line is replaced rather
            ' than filled; the other assigned tables in this method behave the same way.
            dataSet.ShzBase = New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer)

            '【一般】消費税１０％確定申告書検索
            dataSet.Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
            dataSet.Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer)

            '【簡易】消費税１０％確定申告書検索
            dataSet.Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
            dataSet.Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer)

            '消費税申告書(一般)
            dataSet.ShzShinkokushoIppan = New ShzShinkokushoIppanData
            dataSet.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税申告書(簡易)
            dataSet.ShzShinkokushoKani = New ShzShinkokushoKaniData
            dataSet.ShzShinkokushoKani.Merge(New ShzShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税８％申告書(一般)検索
            dataSet.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
            dataSet.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer)

            '消費税８％申告書(簡易)検索
            dataSet.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
            dataSet.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer)

            '消費税６％及び消費税１０％申告サイン色つけ申告書(簡易)
            dataSet.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
            ' Shz6ShuShinkokushoKani and ShzV272ShinkokushoIppan are assigned rather than merged,
            ' like ShzBase and the 8% and 10% returns above, while the two unprefixed returns use
            ' Merge.
            dataSet.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer)

            '【27.2】消費税申告書(一般)
            dataSet.ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData
            dataSet.ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer)

            ' The result carries ten tables, but DeleteInsertData writes back only the ShzBase
            ' part of such a dataset; the rest is for the caller to read.
            Return dataSet


        Catch ex As Exception

            ' A failure in any of the ten reads ends the method here and reaches the caller, so a
            ' partly filled dataset is never returned.
            Throw ex


        End Try

    End Function

    ''' <summary>
    ''' データの検索(消費税変換)
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Function SelectConvertData(ByVal userContext As UserContextData) _
            As Shz10PerYoshikiSelectResultData

        ' Conversion read: besides the base and return tables it loads the schedule tables of the
        ' unprefixed, 8%, 6%-and-10%, 27.2 and 10% layouts plus ShzKanpuShiireKingaku, all through
        ' Merge, so each DAC that any branch of DeleteInsertConvertData can choose has a matching
        ' table loaded here.
        Try

            ' 処理結果として返すデータセットを作成
            Dim dataSet As New Shz10PerYoshikiSelectResultData

            ' 消費税ベース事務所情報の取得
            dataSet.ShzKomonsakiInfo = New ShzKomonsakiInfoData
            ' Office information is loaded for the caller only; neither update method lists a DAC
            ' for it, so edits made to this table are not written back by this class.
            dataSet.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税ベース抽出データ検索
            dataSet.ShzBase = New ShzBaseData
            ' The first T_ShzBase row carries ShinkokushoYoshikiKbn, which DeleteInsertConvertData
            ' reads to decide which form tables to rewrite; a dataset handed to that update
            ' without a base row makes it fail on the index.
            dataSet.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【一般】２－１号様式データ検索
            dataSet.ShzFhyo2Ippan = New ShzFhyo2IppanData
            ' ShzFhyo2Ippan, ShzFhyo5Kani and the other unprefixed tables down to
            ' ShzShiireKojoHojin, except ShzKanpuShiireKingaku, are rewritten by the convert
            ' update only when the code is "0".
            dataSet.ShzFhyo2Ippan.Merge(New ShzFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【一般】８％－２－１号様式データ検索
            dataSet.Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
            ' The 8% general schedules 2-1 and 2-2 are rewritten by the convert update for codes
            ' "1" and "2", but not for "3", which uses the 27.2 schedules instead.
            dataSet.Shz8perFhyo2Ippan.Merge(New Shz8perFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【一般】８％－２－２号様式データ検索
            dataSet.Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
            dataSet.Shz8perFhyo22Ippan.Merge(New Shz8perFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【簡易】１２号様式検索
            dataSet.ShzFhyo5Kani = New ShzFhyo5KaniData
            dataSet.ShzFhyo5Kani.Merge(New ShzFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【簡易】８％－１２号様式検索
            dataSet.Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
            ' The 8% simplified schedules are rewritten only for code "1"; codes "2" and "3" use
            ' the 6%-and-10% versions loaded further down in their place.
            dataSet.Shz8perFhyo5Kani.Merge(New Shz8perFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【簡易】８％－１２－２号様式検索
            dataSet.Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData
            dataSet.Shz8perFhyo52Kani.Merge(New Shz8perFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税申告書(一般)
            dataSet.ShzShinkokushoIppan = New ShzShinkokushoIppanData
            dataSet.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税申告書(簡易)
            dataSet.ShzShinkokushoKani = New ShzShinkokushoKaniData
            dataSet.ShzShinkokushoKani.Merge(New ShzShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税８％申告書(一般)検索
            dataSet.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
            ' The 8% general return is rewritten for codes "1" and "2", while the 8% simplified
            ' return below is rewritten only for code "1".
            dataSet.Shz8perShinkokushoIppan.Merge(New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税８％申告書(簡易)検索
            dataSet.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
            dataSet.Shz8perShinkokushoKani.Merge(New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '完全支配関係のある他の法人から受け入れた仕入高の返還等対価に係る税額の計算表検索
            dataSet.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
            ' ShzKanpuShiireKingaku is read for every client, matching DeleteInsertConvertData,
            ' which appends its DAC after the Select and so rewrites it whatever the form-style
            ' code is.
            dataSet.ShzKanpuShiireKingaku.Merge(New ShzKanpuShiireKingakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '第四面　二の計算　事業（１種類の事業の専業者）
            dataSet.ShzJigyoKazei = New ShzJigyoKazeiData
            dataSet.ShzJigyoKazei.Merge(New ShzJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '第四面　二の計算　農業
            dataSet.ShzNogyoKazei = New ShzNogyoKazeiData
            dataSet.ShzNogyoKazei.Merge(New ShzNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '第四面　二　課税仕入れ等の税額の計の内訳の（２）　不動産業
            dataSet.ShzFudosanKazei = New ShzFudosanKazeiData
            dataSet.ShzFudosanKazei.Merge(New ShzFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '第一表　一面目　一欄左
            dataSet.ShzKazeiUriage = New ShzKazeiUriageData
            dataSet.ShzKazeiUriage.Merge(New ShzKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '第一表　一面目　三
            dataSet.ShzKazeiShiire = New ShzKazeiShiireData
            dataSet.ShzKazeiShiire.Merge(New ShzKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '第一表　一面目　四　その他の税額等
            dataSet.ShzShiireKojo = New ShzShiireKojoData
            dataSet.ShzShiireKojo.Merge(New ShzShiireKojoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '第一表　一面目　課税仕入れ等の税額
            dataSet.ShzShiireKojoHojin = New ShzShiireKojoHojinData
            dataSet.ShzShiireKojoHojin.Merge(New ShzShiireKojoHojinDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            ' Shz8perFhyo1Ippan is rewritten by the convert update for codes "1" and "2", and
            ' Shz8perFhyo4Kani below for codes "1", "2" and "3".
            dataSet.Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
            dataSet.Shz8perFhyo1Ippan.Merge(New Shz8perFhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
            dataSet.Shz8perFhyo4Kani.Merge(New Shz8perFhyo4KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【一般】８％第四面　二の計算　事業（１種類の事業の専業者）
            dataSet.Shz8perJigyoKazei = New Shz8perJigyoKazeiData
            ' The 8% business, agriculture, real-estate, sales and purchase tables here are
            ' rewritten for codes "1", "2" and "3" alike, so all three layouts share the same
            ' rows.
            dataSet.Shz8perJigyoKazei.Merge(New Shz8perJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【一般】８％第四面　二の計算　農業
            dataSet.Shz8perNogyoKazei = New Shz8perNogyoKazeiData
            dataSet.Shz8perNogyoKazei.Merge(New Shz8perNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【一般】８％第四面　二　課税仕入れ等の税額の計の内訳の（２）　不動産業
            dataSet.Shz8perFudosanKazei = New Shz8perFudosanKazeiData
            dataSet.Shz8perFudosanKazei.Merge(New Shz8perFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【一般】８％第一表　一面目　一欄左
            dataSet.Shz8perKazeiUriage = New Shz8perKazeiUriageData
            dataSet.Shz8perKazeiUriage.Merge(New Shz8perKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【一般】８％第一表　一面目　三
            dataSet.Shz8perKazeiShiire = New Shz8perKazeiShiireData
            dataSet.Shz8perKazeiShiire.Merge(New Shz8perKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【簡易】６％及び１０％第１２号様式
            dataSet.Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
            ' The 6%-and-10% simplified return and its two schedules are chosen by the convert
            ' update only for codes "2" and "3", where they take the place of the 8% simplified
            ' tables that code "1" uses.
            dataSet.Shz6ShuFhyo5Kani.Merge(New Shz6ShuFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【簡易】６％及び１０％第１２－２号様式
            dataSet.Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
            dataSet.Shz6ShuFhyo52Kani.Merge(New Shz6ShuFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '消費税６％及び消費税１０％申告サイン色つけ申告書(簡易)
            dataSet.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
            dataSet.Shz6ShuShinkokushoKani.Merge(New Shz6ShuShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】消費税申告書(一般)
            dataSet.ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData
            ' The 27.2 general return and its schedules 2-1, 1 and 2-2 are rewritten only for code
            ' "3". The 27.2 business, agriculture, real-estate, sales and purchase tables further
            ' down are rewritten for codes "1", "2" and "3".
            dataSet.ShzV272ShinkokushoIppan.Merge(New ShzV272ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】２－１号様式データ検索
            dataSet.ShzV272Fhyo2Ippan = New ShzV272Fhyo2IppanData
            dataSet.ShzV272Fhyo2Ippan.Merge(New ShzV272Fhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】２－２号様式データ検索
            dataSet.ShzV272Fhyo22Ippan = New ShzV272Fhyo2_2IppanData
            dataSet.ShzV272Fhyo22Ippan.Merge(New ShzV272Fhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】１号様式データ検索
            dataSet.ShzV272Fhyo1Ippan = New ShzV272Fhyo1IppanData
            dataSet.ShzV272Fhyo1Ippan.Merge(New ShzV272Fhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】５－１号様式データ検索
            dataSet.ShzV272JigyoKazei = New ShzV272JigyoKazeiData
            dataSet.ShzV272JigyoKazei.Merge(New ShzV272JigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】５－２号様式データ検索
            dataSet.ShzV272NogyoKazei = New ShzV272NogyoKazeiData
            dataSet.ShzV272NogyoKazei.Merge(New ShzV272NogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】５－３－(２)号様式データ検索
            dataSet.ShzV272FudosanKazei = New ShzV272FudosanKazeiData
            dataSet.ShzV272FudosanKazei.Merge(New ShzV272FudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】１－１号様式データ検索
            dataSet.ShzV272KazeiUriage = New ShzV272KazeiUriageData
            dataSet.ShzV272KazeiUriage.Merge(New ShzV272KazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            ''【27.2】１－２号様式データ検索
            dataSet.ShzV272KazeiShiire = New ShzV272KazeiShiireData
            dataSet.ShzV272KazeiShiire.Merge(New ShzV272KazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            '【27.2】特別控除対象課税仕入れter
            dataSet.ShzV272TokuKazeiShiire = New ShzV272TokuKazeiShiireData
            ' ShzV272TokuKazeiShiire, like the 27.2 general return, is rewritten only when the
            ' code is "3".
            dataSet.ShzV272TokuKazeiShiire.Merge(New ShzV272TokuKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            ' From here on the 10% tables are loaded; the convert update rewrites all nineteen of
            ' them only in its Case Else branch, that is, for any code other than "0" to "3".
            dataSet.Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
            dataSet.Shz10PerShinkokushoIppan.Merge(New Shz10PerShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerFhyo1_1Ippan = New Shz10PerFhyo1_1IppanData
            dataSet.Shz10PerFhyo1_1Ippan.Merge(New Shz10PerFhyo1_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerFhyo1_2Ippan = New Shz10PerFhyo1_2IppanData
            dataSet.Shz10PerFhyo1_2Ippan.Merge(New Shz10PerFhyo1_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerFhyo2_1Ippan = New Shz10PerFhyo2_1IppanData
            dataSet.Shz10PerFhyo2_1Ippan.Merge(New Shz10PerFhyo2_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerFhyo2_2Ippan = New Shz10PerFhyo2_2IppanData
            dataSet.Shz10PerFhyo2_2Ippan.Merge(New Shz10PerFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerKazeihyojun = New Shz10PerKazeihyojunData
            dataSet.Shz10PerKazeihyojun.Merge(New Shz10PerKazeihyojunDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
            dataSet.Shz10PerShinkokushoKani.Merge(New Shz10PerShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerFhyo4_1Kani = New Shz10PerFhyo4_1KaniData
            dataSet.Shz10PerFhyo4_1Kani.Merge(New Shz10PerFhyo4_1KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerFhyo4_2Kani = New Shz10PerFhyo4_2KaniData
            dataSet.Shz10PerFhyo4_2Kani.Merge(New Shz10PerFhyo4_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerFhyo5_1Kani = New Shz10PerFhyo5_1KaniData
            dataSet.Shz10PerFhyo5_1Kani.Merge(New Shz10PerFhyo5_1KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerFhyo5_2Kani = New Shz10PerFhyo5_2KaniData
            dataSet.Shz10PerFhyo5_2Kani.Merge(New Shz10PerFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            ' Loaded and written back the same way as the neighbouring 10% tables, through Merge
            ' here and in the same Case Else branch of the update.
            dataSet.Shz10PerT05x01x = New Shz10PerT05x01xData
            dataSet.Shz10PerT05x01x.Merge(New Shz10PerT05x01xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerT05x02x = New Shz10PerT05x02xData
            dataSet.Shz10PerT05x02x.Merge(New Shz10PerT05x02xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerT05x03x = New Shz10PerT05x03xData
            dataSet.Shz10PerT05x03x.Merge(New Shz10PerT05x03xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerKazeiJigyo = New Shz10PerKazeiJigyoData
            dataSet.Shz10PerKazeiJigyo.Merge(New Shz10PerKazeiJigyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerKazeiNogyo = New Shz10PerKazeiNogyoData
            dataSet.Shz10PerKazeiNogyo.Merge(New Shz10PerKazeiNogyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerKazeiFudosan = New Shz10PerKazeiFudosanData
            dataSet.Shz10PerKazeiFudosan.Merge(New Shz10PerKazeiFudosanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerKazeiUriage = New Shz10PerKazeiUriageData
            dataSet.Shz10PerKazeiUriage.Merge(New Shz10PerKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            dataSet.Shz10PerKazeiShiire = New Shz10PerKazeiShiireData
            dataSet.Shz10PerKazeiShiire.Merge(New Shz10PerKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

            ' Each table property set in this method refers to a container created here and filled
            ' by Merge, unlike SelectData, where several properties end up holding the DAC's own
            ' returned object.
            Return dataSet

        Catch ex As Exception

            ' A failure in any of the reads ends the method with the exception passed on, so
            ' tables already filled are never returned.
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' データの更新(単純検索)
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="data">消費税１０％様式振り分け以降データセット</param>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData, _
                                ByVal data As Shz10PerYoshikiSelectResultData)

        'データアクセスインタフェース変数
        Dim dac As ShzDacInterface

        ' Connection.Create, Open and BeginTransaction run before the inner Try, so a failure
        ' there needs no rollback and goes straight out; the outer catch only handles SqlException
        ' and passes it on.
        Try

            'コネクションオブジェクトの生成
            Using cn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")

                'オープン
                cn.Open()

                'トランザクションの開始
                Dim tran As SqlClient.SqlTransaction = cn.BeginTransaction()

                ' Every delete and insert below gets the same connection and transaction, so the
                ' listed tables are rewritten together or not at all.
                Try
                    'DACクラスの生成
                    Dim dacs As ArrayList = New ArrayList

                    ' Only ShzBaseDac is listed, so this update rewrites just the base extract,
                    ' and the other tables SelectData loads stay as stored. The For Each converts
                    ' each ArrayList element to ShzDacInterface, so an element that does not
                    ' implement it raises an InvalidCastException inside this Try and triggers the
                    ' rollback.
                    With dacs
                        .Add(New ShzBaseDac)
                    End With

                    '*** データの削除及び挿入を行う *************************************
                    '下記が削除対象  
                    ' T_ShzBase.............................消費税ベース抽出データ
                    For Each dac In dacs

                        'データの削除
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, cn, tran, DataVer)

                        'データの挿入
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(dac.TypeDataSetId), cn, tran, DataVer)

                    Next

                    'コミット
                    tran.Commit()

                Catch oe As Exception
                    'ロールバック
                    tran.Rollback()
                    ' The rollback undoes every delete and insert done so far, including a delete
                    ' whose matching insert failed, before the exception is passed on; Finally
                    ' then closes the connection.
                    Throw oe
                Finally
                    'クローズ
                    cn.Close()
                End Try
            End Using

        Catch ex As SqlClient.SqlException

            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' データの更新(消費税変換)
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="data">消費税１０％様式振り分け以降データセット</param>
    Public Sub DeleteInsertConvertData(ByVal userContext As UserContextData, _
                                       ByVal data As Shz10PerYoshikiSelectResultData)

        'データアクセスインタフェース変数
        Dim dac As ShzDacInterface

        ' Uses the same connection, transaction and delete-then-insert loop as DeleteInsertData,
        ' but builds the DAC list from the base row's form-style code. One call therefore rewrites
        ' only the tables of that layout, plus the base extract and ShzKanpuShiireKingaku.
        Try

            'コネクションオブジェクトの生成
            Using cn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")

                'オープン
                cn.Open()

                'トランザクションの開始
                Dim tran As SqlClient.SqlTransaction = cn.BeginTransaction()

                ' The read of data.ShzBase.T_ShzBase(0) happens inside this Try. If data has no
                ' base container or no base row, the exception comes before any DAC runs, the
                ' transaction is rolled back with nothing to undo, and the error reaches the
                ' caller.
                Try
                    'DACクラスの生成
                    Dim dacs As ArrayList = New ArrayList

                    ''ベース情報の申告書様式を基に様式ごとのデータ削除する
                    ' T_ShzBase の申告様式区分 (T_ShzBase.申告書様式区分)
                    ' 0:一般プレ前
                    ' 1:一般プレ33号以降
                    ' 2:簡易プレ前 
                    ' 3:V27.2 
                    ' 9:エラー (該当のレコードなしなど）
                    With dacs
                        ' Only the first T_ShzBase row is consulted. The code is compared with the
                        ' strings "0" to "3", and any other value, including the 9 described
                        ' above, falls to Case Else and selects the 10% tables.
                        Select Case data.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
                            ' Code "0": the base plus eleven unprefixed general and simplified
                            ' tables, giving thirteen delete-insert pairs once
                            ' ShzKanpuShiireKingakuDac is appended after the Select.
                            Case "0"
                                'ベース処理^
                                .Add(New ShzBaseDac)
                                .Add(New ShzShinkokushoIppanDac)
                                .Add(New ShzFhyo2IppanDac)
                                .Add(New ShzShinkokushoKaniDac)
                                .Add(New ShzFhyo5KaniDac)
                                .Add(New ShzJigyoKazeiDac)
                                .Add(New ShzNogyoKazeiDac)
                                .Add(New ShzFudosanKazeiDac)
                                .Add(New ShzKazeiUriageDac)
                                .Add(New ShzKazeiShiireDac)
                                .Add(New ShzShiireKojoDac)
                                .Add(New ShzShiireKojoHojinDac)
                            ' Code "1": the base, the 8% general and simplified tables, and the
                            ' 27.2 business, agriculture, real-estate, sales and purchase tables;
                            ' with ShzKanpuShiireKingakuDac that makes 20 pairs.
                            Case "1"
                                'ベース処理
                                .Add(New ShzBaseDac)
                                .Add(New Shz8perShinkokushoIppanDac)
                                .Add(New Shz8perFhyo2IppanDac)
                                .Add(New Shz8perFhyo1IppanDac)
                                .Add(New Shz8perFhyo2_2IppanDac)
                                .Add(New Shz8perShinkokushoKaniDac)
                                .Add(New Shz8perFhyo5KaniDac)
                                .Add(New Shz8perFhyo4KaniDac)
                                .Add(New Shz8perFhyo5_2KaniDac)
                                .Add(New Shz8perJigyoKazeiDac)
                                .Add(New Shz8perNogyoKazeiDac)
                                .Add(New Shz8perFudosanKazeiDac)
                                .Add(New Shz8perKazeiUriageDac)
                                .Add(New Shz8perKazeiShiireDac)
                                .Add(New ShzV272JigyoKazeiDac)
                                .Add(New ShzV272NogyoKazeiDac)
                                .Add(New ShzV272FudosanKazeiDac)
                                .Add(New ShzV272KazeiUriageDac)
                                .Add(New ShzV272KazeiShiireDac)
                            ' Code "2" differs from code "1" only in the simplified return and its
                            ' Fhyo5 and Fhyo5_2 tables, which come from the 6%-and-10% DACs
                            ' instead of the 8% ones; Shz8perFhyo4KaniDac is kept, again giving 20
                            ' pairs.
                            Case "2"
                                'ベース処理
                                .Add(New ShzBaseDac)
                                .Add(New Shz8perShinkokushoIppanDac)
                                .Add(New Shz8perFhyo2IppanDac)
                                .Add(New Shz8perFhyo1IppanDac)
                                .Add(New Shz8perFhyo2_2IppanDac)
                                .Add(New Shz6ShuShinkokushoKaniDac)
                                .Add(New Shz6ShuFhyo5KaniDac)
                                .Add(New Shz8perFhyo4KaniDac)
                                .Add(New Shz6ShuFhyo5_2KaniDac)
                                .Add(New Shz8perJigyoKazeiDac)
                                .Add(New Shz8perNogyoKazeiDac)
                                .Add(New Shz8perFudosanKazeiDac)
                                .Add(New Shz8perKazeiUriageDac)
                                .Add(New Shz8perKazeiShiireDac)
                                .Add(New ShzV272JigyoKazeiDac)
                                .Add(New ShzV272NogyoKazeiDac)
                                .Add(New ShzV272FudosanKazeiDac)
                                .Add(New ShzV272KazeiUriageDac)
                                .Add(New ShzV272KazeiShiireDac)
                            ' Code "3" swaps the four 8% general tables for the 27.2 general
                            ' return, TokuKazeiShiire and schedules 2-1, 1 and 2-2, and keeps
                            ' everything else from code "2", giving 21 pairs.
                            Case "3"
                                'ベース処理
                                .Add(New ShzBaseDac)
                                .Add(New ShzV272ShinkokushoIppanDac)
                                .Add(New ShzV272TokuKazeiShiireDac)
                                .Add(New ShzV272Fhyo2IppanDac)
                                .Add(New ShzV272Fhyo1IppanDac)
                                .Add(New ShzV272Fhyo2_2IppanDac)
                                .Add(New Shz6ShuShinkokushoKaniDac)
                                .Add(New Shz6ShuFhyo5KaniDac)
                                .Add(New Shz8perFhyo4KaniDac)
                                .Add(New Shz6ShuFhyo5_2KaniDac)
                                .Add(New Shz8perJigyoKazeiDac)
                                .Add(New Shz8perNogyoKazeiDac)
                                .Add(New Shz8perFudosanKazeiDac)
                                .Add(New Shz8perKazeiUriageDac)
                                .Add(New Shz8perKazeiShiireDac)
                                .Add(New ShzV272JigyoKazeiDac)
                                .Add(New ShzV272NogyoKazeiDac)
                                .Add(New ShzV272FudosanKazeiDac)
                                .Add(New ShzV272KazeiUriageDac)
                                .Add(New ShzV272KazeiShiireDac)

                            ' Worked case: with code "9" the list becomes ShzBaseDac, the nineteen
                            ' 10% DACs and ShzKanpuShiireKingakuDac, 21 pairs in all, each
                            ' deleting and then inserting for this JimushoID and NaibuID in the
                            ' order listed.
                            Case Else
                                'ベース処理
                                .Add(New ShzBaseDac)
                                .Add(New Shz10PerShinkokushoIppanDac)
                                .Add(New Shz10PerFhyo1_1IppanDac)
                                .Add(New Shz10PerFhyo1_2IppanDac)
                                .Add(New Shz10PerFhyo2_1IppanDac)
                                .Add(New Shz10PerFhyo2_2IppanDac)
                                .Add(New Shz10PerShinkokushoKaniDac)
                                .Add(New Shz10PerFhyo4_1KaniDac)
                                .Add(New Shz10PerFhyo4_2KaniDac)
                                .Add(New Shz10PerFhyo5_1KaniDac)
                                .Add(New Shz10PerFhyo5_2KaniDac)
                                .Add(New Shz10PerKazeihyojunDac)
                                .Add(New Shz10PerT05x01xDac)
                                .Add(New Shz10PerT05x02xDac)
                                .Add(New Shz10PerT05x03xDac)
                                .Add(New Shz10PerKazeiJigyoDac)
                                .Add(New Shz10PerKazeiNogyoDac)
                                .Add(New Shz10PerKazeiFudosanDac)
                                .Add(New Shz10PerKazeiUriageDac)
                                .Add(New Shz10PerKazeiShiireDac)
                        End Select

                        ' Appended after the Select for every code, so ShzKanpuShiireKingaku is
                        ' always the last table rewritten, whatever layout was chosen.
                        .Add(New ShzKanpuShiireKingakuDac)

                    End With

                    '*** データの削除及び挿入を行う *************************************
                    ' T_ShzBase.............................消費税ベース抽出データ
                    For Each dac In dacs

                        'データの削除
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, cn, tran, DataVer)

                        'データの挿入
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(dac.TypeDataSetId), cn, tran, DataVer)

                    Next

                    'コミット
                    tran.Commit()

                Catch oe As Exception
                    'ロールバック
                    tran.Rollback()
                    ' The rollback covers the whole list, so a failure at, say, the fifth DAC also
                    ' restores the four tables already rewritten; the exception then goes to the
                    ' caller, and Finally closes the connection.
                    Throw oe
                Finally
                    'クローズ
                    cn.Close()
                End Try
            End Using

        Catch ex As SqlClient.SqlException

            Throw ex

        End Try

    End Sub

End Class
