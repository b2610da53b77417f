' Loads and rewrites one client's consumption-tax form data for a single data version, keyed by
' the office ID and the client's internal ID taken from the user context. SelectData and
' SelectConvertData each create one DAC per table, call its SelectInfo with no connection or
' transaction, and merge the rows into the matching member of one ShzVR030YoshikiSelectResultData.
' SelectData reads only the client, base and first-page tables, while SelectConvertData reads
' every table. DeleteInsertShzBaseData rewrites only T_ShzBase. DeleteInsertConvertData picks a
' set of tables from the form-type value in the first T_ShzBase row and rewrites them all by
' delete-then-insert inside one transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 申告書様式選択結果TableDacクラス
''' </summary>
''' <remarks></remarks>
Public Class ShzVR030YoshikiSelectResultDac
    Inherits DacBase

    ''' <summary>
    ''' Passed as the version argument to every SelectInfo, DeleteInfo and InsertInfo call here
    ''' except those in DeleteInsertConvertData, which uses its own local constant of the same
    ''' value; the two must match or reads and writes would target different versions.
    ''' </summary>
    Private Const DataVer As Integer = 2005

#Region "様式選択結果のデータ取得"
    ''' <summary>
    ''' 指定された様式選択結果を取得します。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>様式選択結果</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ShzVR030YoshikiSelectResultData
        ' The result starts empty and each member is filled by its own Merge, so a table whose
        ' read returns no rows leaves only that member without rows. The others are unaffected.
        Dim result As New ShzVR030YoshikiSelectResultData
        '申請者入力情報
        result.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        'T_ShzBase
        result.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '一般/簡易選択
        result.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' Both the general and simplified first-page tables are read whatever form type is stored,
        ' so the caller receives both and must decide which applies.
        result.ShzShinkokushoKani.Merge(New ShzShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '8%第1号
        result.Shz8perShinkokushoIppan.Merge(New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' Every read passes Nothing for the connection and the transaction, so none of these reads
        ' share a transaction created in this class. Each read is independent of the others, so
        ' their order does not matter.
        result.Shz8perShinkokushoKani.Merge(New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '6種法令第1号
        result.Shz6ShuShinkokushoKani.Merge(New Shz6ShuShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        'V2.7.2
        result.ShzV272ShinkokushoIppan.Merge(New ShzV272ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10％第１号様式
        result.Shz10PerShinkokushoIppan.Merge(New Shz10PerShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The two 10% first-page tables are read here, but none of their attachment tables are.
        ' Callers needing the attachments must use SelectConvertData.
        result.Shz10PerShinkokushoKani.Merge(New Shz10PerShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The returned object holds ten merged tables: client info, T_ShzBase, and eight
        ' first-page tables across the format families.
        Return result
    End Function

    ''' <summary>
    ''' 配列[書きかえ分]を全て物理削除して、配列[追加項目]を全件登録します。
    ''' </summary>
    Public Sub DeleteInsertShzBaseData(ByVal userContext As UserContextData, _
         ByVal data As ShzBaseData)

        'T_ShzBaseを全て物理削除
        Dim dac As New ShzBaseDac()
        'T_ShzBase
        Using conAll As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            ' The connection must be open before BeginTransaction, because the delete and the
            ' insert both run on this connection.
            conAll.Open()
            ' Delete and insert share one transaction so that the old rows never disappear without
            ' the new ones arriving. If either call throws, Commit is skipped, and disposing an
            ' uncommitted SqlTransaction rolls it back.
            Using trans As SqlClient.SqlTransaction = conAll.BeginTransaction
                ' Rows are removed by office ID, client ID and version alone, so every stored
                ' T_ShzBase row for this client and version goes, not just rows that match the
                ' contents of data.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conAll, trans, DataVer)
                ' The insert follows the delete so that the stored rows end up equal to data.
                ' Reversing the two would delete the rows just written.
                dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data, conAll, trans, DataVer)
                ' Commit is reached only when both calls return normally, making the replacement
                ' all or nothing.
                trans.Commit()
            End Using
            ' Runs only on the success path; on an exception, the Using block still disposes and
            ' closes the connection.
            conAll.Close()
        End Using
        ' The DAC holds no connection or transaction of its own here; both were passed in and have
        ' already been disposed by this point.
        dac = Nothing

    End Sub

    ''' <summary>
    ''' Reads every table that any branch of DeleteInsertConvertData writes, plus ShzKomonsakiInfo,
    ''' which that method never writes. The result can therefore be passed back to it whichever form
    ''' type is selected. Like SelectData, each read is an independent SelectInfo call with no
    ''' shared connection or transaction.
    ''' </summary>
    Public Function SelectConvertData(ByVal userContext As UserContextData) As ShzVR030YoshikiSelectResultData
        ' All reads run unconditionally, including tables for form types other than the stored
        ' one. The result therefore also carries rows that DeleteInsertConvertData will not write
        ' back for the current type.
        Dim result As New ShzVR030YoshikiSelectResultData
        '申請者入力情報
        result.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        'T_ShzBase
        result.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '2号フォーマット一般
        result.ShzFhyo2Ippan.Merge(New ShzFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '8%第2号(1)/(2)
        result.Shz8perFhyo2Ippan.Merge(New Shz8perFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The second page of attachment 2 has its own DAC (Shz8perFhyo2_2IppanDac) and its own
        ' member (Shz8perFhyo22Ippan), separate from the first page read just above.
        result.Shz8perFhyo22Ippan.Merge(New Shz8perFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '5号フォーマット簡易
        result.ShzFhyo5Kani.Merge(New ShzFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '8%第5号(1)/(2)
        result.Shz8perFhyo5Kani.Merge(New Shz8perFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The same split applies to attachment 5: the second page is read through
        ' Shz8perFhyo5_2KaniDac into Shz8perFhyo52Kani.
        result.Shz8perFhyo52Kani.Merge(New Shz8perFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '一般/簡易選択
        result.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' These first-page reads repeat the ones in SelectData, so that this method alone gives
        ' DeleteInsertConvertData every table it may need.
        result.ShzShinkokushoKani.Merge(New ShzShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '8%第1号
        result.Shz8perShinkokushoIppan.Merge(New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        result.Shz8perShinkokushoKani.Merge(New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税仕入れフォーマット
        result.ShzKanpuShiireKingaku.Merge(New ShzKanpuShiireKingakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        'V2.7.2
        '事業所得に係る消費表実額
        result.ShzJigyoKazei.Merge(New ShzJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '農業所得に係る消費税
        result.ShzNogyoKazei.Merge(New ShzNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '不動産所得に係る消費税
        result.ShzFudosanKazei.Merge(New ShzFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税売上高5%内訳
        result.ShzKazeiUriage.Merge(New ShzKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税仕入高5%内訳
        result.ShzKazeiShiire.Merge(New ShzKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '仕入控除税額 経過措置を適用しない場合
        result.ShzShiireKojo.Merge(New ShzShiireKojoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '仕入控除税額 経過措置を適用する場合（法人のみ）
        result.ShzShiireKojoHojin.Merge(New ShzShiireKojoHojinDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '8%第1号(一般)
        result.Shz8perFhyo1Ippan.Merge(New Shz8perFhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '8%第4号【簡易】
        result.Shz8perFhyo4Kani.Merge(New Shz8perFhyo4KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '事業所得に係る消費表実額
        result.Shz8perJigyoKazei.Merge(New Shz8perJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '農業所得に係る消費税
        result.Shz8perNogyoKazei.Merge(New Shz8perNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '不動産所得に係る消費税
        result.Shz8perFudosanKazei.Merge(New Shz8perFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税売上高5%内訳
        result.Shz8perKazeiUriage.Merge(New Shz8perKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税仕入高5%
        result.Shz8perKazeiShiire.Merge(New Shz8perKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '6種法令第5号【簡易】
        result.Shz6ShuFhyo5Kani.Merge(New Shz6ShuFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The Shz6Shu attachment-5 pages are written only by branches "2" and "3" of
        ' DeleteInsertConvertData, in place of the Shz8per ones.
        result.Shz6ShuFhyo52Kani.Merge(New Shz6ShuFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The Shz6Shu simplified first page is written by branches "2" and "3", replacing
        ' Shz8perShinkokushoKani, which branch "1" writes.
        result.Shz6ShuShinkokushoKani.Merge(New Shz6ShuShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        'V2.7.2
        result.ShzV272ShinkokushoIppan.Merge(New ShzV272ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        'V2.7.2
        result.ShzV272Fhyo2Ippan.Merge(New ShzV272Fhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The ShzV272 first page and the attachment tables around it are written only by branch
        ' "3", which uses them in place of the Shz8per general-form tables.
        result.ShzV272Fhyo22Ippan.Merge(New ShzV272Fhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The ShzV272 first page and attachment tables are written only by branch "3", which also
        ' adds ShzV272TokuKazeiShiire.
        result.ShzV272Fhyo1Ippan.Merge(New ShzV272Fhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '事業所得に係る消費表実額
        result.ShzV272JigyoKazei.Merge(New ShzV272JigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '農業所得に係る消費税
        result.ShzV272NogyoKazei.Merge(New ShzV272NogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '不動産所得に係る消費税
        result.ShzV272FudosanKazei.Merge(New ShzV272FudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税売上高5%内訳
        result.ShzV272KazeiUriage.Merge(New ShzV272KazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税仕入高5%内訳
        result.ShzV272KazeiShiire.Merge(New ShzV272KazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '仕入控除税額(特例基準所得)
        result.ShzV272TokuKazeiShiire.Merge(New ShzV272TokuKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10%第1号様式
        result.Shz10PerShinkokushoIppan.Merge(New Shz10PerShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10%税率課税期間分の消費税及び地方消費税の額の計算に関する付表１－１
        result.Shz10PerFhyo1_1Ippan.Merge(New Shz10PerFhyo1_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10%税率課税期間分の消費税及び地方消費税の額の計算に関する付表１－２
        result.Shz10PerFhyo1_2Ippan.Merge(New Shz10PerFhyo1_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10%税率課税期間分の消費税及び地方消費税に係る引取消費税額等の計算に関する付表２－１
        result.Shz10PerFhyo2_1Ippan.Merge(New Shz10PerFhyo2_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10%税率課税期間分の消費税及び地方消費税に係る引取消費税額等の計算に関する付表２－２
        result.Shz10PerFhyo2_2Ippan.Merge(New Shz10PerFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '消費税法施行規則第22条の3の各号に掲げる事項の計算表
        result.Shz10PerKazeihyojun.Merge(New Shz10PerKazeihyojunDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10％第4号様式(1)
        result.Shz10PerShinkokushoKani.Merge(New Shz10PerShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '消費税の軽減税率の経過措置に係る取引について
        result.Shz10PerFhyo4_1Kani.Merge(New Shz10PerFhyo4_1KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '軽減対象課税売上高の計算表
        result.Shz10PerFhyo4_2Kani.Merge(New Shz10PerFhyo4_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        'V2.8.0
        '10%第5号（1）_税率毎に区分した消費税額及び地方消費税額の合計額に切り上げその他端数処理
        result.Shz10PerFhyo5_1Kani.Merge(New Shz10PerFhyo5_1KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10％第5号（2）_控除対象仕入税額の計算表
        result.Shz10PerFhyo5_2Kani.Merge(New Shz10PerFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '経過措置対象課税資産の譲渡等の税率別内訳書
        result.Shz10PerT05x01x.Merge(New Shz10PerT05x01xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '経過措置対象課税仕入れ等の税率別内訳書
        result.Shz10PerT05x02x.Merge(New Shz10PerT05x02xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '特定収入に係る課税仕入れに係る消費税額
        result.Shz10PerT05x03x.Merge(New Shz10PerT05x03xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '事業所得に係る消費税
        result.Shz10PerKazeiJigyo.Merge(New Shz10PerKazeiJigyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '農業所得に係る消費税
        result.Shz10PerKazeiNogyo.Merge(New Shz10PerKazeiNogyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '不動産所得に係る消費税
        result.Shz10PerKazeiFudosan.Merge(New Shz10PerKazeiFudosanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税売上高
        result.Shz10PerKazeiUriage.Merge(New Shz10PerKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税仕入れ等の税額等の計算に関する明細書
        result.Shz10PerKazeiShiire.Merge(New Shz10PerKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10%第1号(一般)
        result.ShzVR030Fhyo1_3Ippan.Merge(New ShzVR030Fhyo1_3IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '消費税の軽減税率の経過措置に係る取引について
        result.ShzVR030Fhyo2_1Ippan.Merge(New ShzVR030Fhyo2_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '軽減対象課税売上高の計算表
        result.ShzVR030Fhyo2_2Ippan.Merge(New ShzVR030Fhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '課税売上のうちに標準税率適用対象課税売上高の計算表
        result.ShzVR030Fhyo2_3Ippan.Merge(New ShzVR030Fhyo2_3IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10%第4号【簡易】付表（3）
        result.ShzVR030Fhyo4_3Kani.Merge(New ShzVR030Fhyo4_3KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        '10%第5号【簡易】付表（3）
        result.ShzVR030Fhyo5_3Kani.Merge(New ShzVR030Fhyo5_3KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The result holds every member read above. Nothing here filters rows by form type, so
        ' that filtering happens only when data is written back.
        Return result
    End Function

    ''' <summary>
    ''' 書き換え分を物理削除して、追加項目を全件登録します。
    ''' </summary>
    Public Sub DeleteInsertConvertData(ByVal userContext As UserContextData, _
                                ByVal data As ShzVR030YoshikiSelectResultData)

        ' Has the same value as the class constant DataVer and must stay equal to it, or this
        ' method would delete and insert under a different version from the one the Select methods
        ' read.
        Const DATA_VERSION As Integer = 2005

        '処理対象のテーブルのアクセスクラスリストを作成
        Dim daclist As New List(Of ShzDacInterface)
        ' T_ShzBase is rewritten whatever the form type, so the stored form-type value itself is
        ' always updated from data.
        daclist.Add(New ShzBaseDac())
        ' Like ShzBase, this table is written on every path; the Select Case below adds only the
        ' form-specific tables.
        daclist.Add(New ShzKanpuShiireKingakuDac())
        ' Only the first row of T_ShzBase is consulted, so it must hold at least one row. Any
        ' value other than "0" to "5", including an empty one, matches no Case, so only the two
        ' tables added above are rewritten.
        Select Case data.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            ' Adds 11 tables, giving 13 in all: the first pages and attachments 2 and 5 in both
            ' general and simplified form, plus the sales, purchase and deduction breakdowns.
            Case "0"
                daclist.Add(New ShzShinkokushoIppanDac())
                daclist.Add(New ShzFhyo2IppanDac())
                daclist.Add(New ShzShinkokushoKaniDac())
                daclist.Add(New ShzFhyo5KaniDac())
                daclist.Add(New ShzJigyoKazeiDac())
                daclist.Add(New ShzNogyoKazeiDac())
                daclist.Add(New ShzFudosanKazeiDac())
                daclist.Add(New ShzKazeiUriageDac())
                daclist.Add(New ShzKazeiShiireDac())
                daclist.Add(New ShzShiireKojoDac())
                daclist.Add(New ShzShiireKojoHojinDac())
            ' Adds 18 tables, giving 20 in all: the Shz8per general and simplified pages and
            ' breakdowns, plus the ShzV272 income-type and sales/purchase breakdowns.
            Case "1"
                daclist.Add(New Shz8perShinkokushoIppanDac())
                daclist.Add(New Shz8perFhyo2IppanDac())
                daclist.Add(New Shz8perFhyo1IppanDac())
                daclist.Add(New Shz8perFhyo2_2IppanDac())
                daclist.Add(New Shz8perShinkokushoKaniDac())
                daclist.Add(New Shz8perFhyo5KaniDac())
                daclist.Add(New Shz8perFhyo4KaniDac())
                daclist.Add(New Shz8perFhyo5_2KaniDac())
                daclist.Add(New Shz8perJigyoKazeiDac())
                daclist.Add(New Shz8perNogyoKazeiDac())
                daclist.Add(New Shz8perFudosanKazeiDac())
                daclist.Add(New Shz8perKazeiUriageDac())
                daclist.Add(New Shz8perKazeiShiireDac())
                daclist.Add(New ShzV272JigyoKazeiDac())
                daclist.Add(New ShzV272NogyoKazeiDac())
                daclist.Add(New ShzV272FudosanKazeiDac())
                daclist.Add(New ShzV272KazeiUriageDac())
                daclist.Add(New ShzV272KazeiShiireDac())
            ' Same 18 tables as "1", except that the simplified first page and both attachment-5
            ' pages use the Shz6Shu DACs instead of the Shz8per ones; attachment 4 stays Shz8per.
            Case "2"
                daclist.Add(New Shz8perShinkokushoIppanDac())
                daclist.Add(New Shz8perFhyo2IppanDac())
                daclist.Add(New Shz8perFhyo1IppanDac())
                daclist.Add(New Shz8perFhyo2_2IppanDac())
                daclist.Add(New Shz6ShuShinkokushoKaniDac())
                daclist.Add(New Shz6ShuFhyo5KaniDac())
                daclist.Add(New Shz8perFhyo4KaniDac())
                daclist.Add(New Shz6ShuFhyo5_2KaniDac())
                daclist.Add(New Shz8perJigyoKazeiDac())
                daclist.Add(New Shz8perNogyoKazeiDac())
                daclist.Add(New Shz8perFudosanKazeiDac())
                daclist.Add(New Shz8perKazeiUriageDac())
                daclist.Add(New Shz8perKazeiShiireDac())
                daclist.Add(New ShzV272JigyoKazeiDac())
                daclist.Add(New ShzV272NogyoKazeiDac())
                daclist.Add(New ShzV272FudosanKazeiDac())
                daclist.Add(New ShzV272KazeiUriageDac())
                daclist.Add(New ShzV272KazeiShiireDac())
            ' Same as "2", except that the four general-form tables (first page, attachment 2,
            ' attachment 1, attachment 2 page 2) use ShzV272 DACs, and ShzV272TokuKazeiShiire is
            ' added, giving 19 tables or 21 in all.
            Case "3"
                daclist.Add(New ShzV272ShinkokushoIppanDac())
                daclist.Add(New ShzV272TokuKazeiShiireDac())
                daclist.Add(New ShzV272Fhyo2IppanDac())
                daclist.Add(New ShzV272Fhyo1IppanDac())
                daclist.Add(New ShzV272Fhyo2_2IppanDac())
                daclist.Add(New Shz6ShuShinkokushoKaniDac())
                daclist.Add(New Shz6ShuFhyo5KaniDac())
                daclist.Add(New Shz8perFhyo4KaniDac())
                daclist.Add(New Shz6ShuFhyo5_2KaniDac())
                daclist.Add(New Shz8perJigyoKazeiDac())
                daclist.Add(New Shz8perNogyoKazeiDac())
                daclist.Add(New Shz8perFudosanKazeiDac())
                daclist.Add(New Shz8perKazeiUriageDac())
                daclist.Add(New Shz8perKazeiShiireDac())
                daclist.Add(New ShzV272JigyoKazeiDac())
                daclist.Add(New ShzV272NogyoKazeiDac())
                daclist.Add(New ShzV272FudosanKazeiDac())
                daclist.Add(New ShzV272KazeiUriageDac())
                daclist.Add(New ShzV272KazeiShiireDac())
            ' Both values share these 17 Shz10Per tables; the If below adds the tables that
            ' differ. For example, "4" gives 2 + 17 + 2 = 21 rewritten tables, and "5" gives 2 +
            ' 17 + 6 = 25.
            Case "4", "5"  'V2.8.0
                daclist.Add(New Shz10PerShinkokushoIppanDac())
                daclist.Add(New Shz10PerFhyo1_1IppanDac())
                daclist.Add(New Shz10PerFhyo1_2IppanDac())
                daclist.Add(New Shz10PerShinkokushoKaniDac())
                daclist.Add(New Shz10PerFhyo4_1KaniDac())
                daclist.Add(New Shz10PerFhyo4_2KaniDac())
                daclist.Add(New Shz10PerFhyo5_1KaniDac())                         'V2.8.0
                daclist.Add(New Shz10PerFhyo5_2KaniDac())
                daclist.Add(New Shz10PerKazeihyojunDac())
                daclist.Add(New Shz10PerT05x01xDac())
                daclist.Add(New Shz10PerT05x02xDac())
                daclist.Add(New Shz10PerT05x03xDac())
                daclist.Add(New Shz10PerKazeiJigyoDac())
                daclist.Add(New Shz10PerKazeiNogyoDac())
                daclist.Add(New Shz10PerKazeiFudosanDac())
                daclist.Add(New Shz10PerKazeiUriageDac())
                daclist.Add(New Shz10PerKazeiShiireDac())
                ' Within this Case the value can only be "4" or "5", so the Else branch runs
                ' exactly for "5".
                If "4".Equals(data.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn) = True Then
                    daclist.Add(New Shz10PerFhyo2_1IppanDac())
                    daclist.Add(New Shz10PerFhyo2_2IppanDac())
                Else
                    ' For "5", the ShzVR030 attachment tables are written in place of
                    ' Shz10PerFhyo2_1 and 2_2, and four further ShzVR030 attachments are added.
                    daclist.Add(New ShzVR030Fhyo2_1IppanDac())
                    daclist.Add(New ShzVR030Fhyo2_2IppanDac())
                    daclist.Add(New ShzVR030Fhyo1_3IppanDac())
                    daclist.Add(New ShzVR030Fhyo2_3IppanDac())
                    daclist.Add(New ShzVR030Fhyo4_3KaniDac())
                    daclist.Add(New ShzVR030Fhyo5_3KaniDac())
                End If
        End Select

        ' The connection opens only after the list is built, so an error while reading the form
        ' type leaves the database untouched.
        Using conAll As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            conAll.Open()
            Using trans As SqlClient.SqlTransaction = conAll.BeginTransaction
                ' Tables not in the list are neither deleted nor inserted. For example, after a
                ' switch from "1" to "4", the Shz8per rows stored earlier are still there.
                For Each dac As ShzDacInterface In daclist
                    'DBに登録
                    dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conAll, trans, DATA_VERSION)
                    ' Each DAC names its own dataset through TypeDataSetId, and FindDataSet
                    ' fetches that dataset from data. The delete always precedes the insert for
                    ' the same table, so the stored rows end up equal to the supplied ones.
                    dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(dac.TypeDataSetId), conAll, trans, DATA_VERSION)
                Next
                ' One commit covers every table in the list, so a failure in any delete or insert
                ' rolls back the whole rewrite. Disposing the uncommitted transaction undoes the
                ' tables already processed.
                trans.Commit()
            End Using
            ' Reached only on success; on an exception, the Using block disposes the connection
            ' instead.
            conAll.Close()
        End Using

        'おわり
        daclist.Clear()
        ' The DACs in the list were handed the connection and transaction only as arguments, and
        ' both have been disposed by this point.
        daclist = Nothing

    End Sub

#End Region

End Class
