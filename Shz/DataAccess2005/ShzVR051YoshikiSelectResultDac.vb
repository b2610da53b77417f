' Reads and rewrites the consumption-tax return data of one office and client pair, keyed by the
' JimushoID and Komonsaki.NaibuID of the user context, and every DAC call passes the same data
' version constant, 2005. The two select methods build a ShzVR051YoshikiSelectResultData by
' calling SelectInfo on many per-table DACs, without a connection or transaction, and merging each
' result into the matching table. SelectData loads the return header tables only, while
' SelectConvertData also loads the Fhyo, Kazei and other tables. The two write methods open one
' Pap05DB connection and one transaction, replace rows by deleting and then inserting per DAC, and
' commit once at the end. DeleteInsertConvertData chooses its DACs from the style code in the
' first ShzBase row, so that table must hold a row before it is called.
Imports System.Data.SqlClient
Imports Shz2005 = Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 申告書（一般用）－消費税集計表の読み書きを操作するデータアクセスオブジェクトクラスです。
''' </summary>
Public Class ShzVR051YoshikiSelectResultDac
    Inherits DacBase

    ''' <summary>データバージョン</summary>
    Private Const DataVer As Integer = 2005

    ''' <summary>
    ''' アクティブであるすべてのデータを取得します。
    ''' </summary>
    ''' <param name="userContext">利用者認証情報</param>
    ''' <returns>データテーブル</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As Shz2005.ShzVR051YoshikiSelectResultData

        ' Starts from an empty composite dataset, and each following line fills exactly one of its
        ' tables, so a table whose query finds no rows stays empty in the result.
        Dim resultData As New Shz2005.ShzVR051YoshikiSelectResultData

        ' Every read passes Nothing for connection and transaction, so none of these reads runs
        ' inside a transaction opened by this class. Each read uses the same JimushoID, NaibuID
        ' and DataVer key that the write methods below delete and insert under.
        resultData.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        ' No style check is made here, so the Ippan and Kani headers of every generation are
        ' loaded together, whichever style the client's base row names.
        resultData.ShzShinkokushoKani.Merge(New ShzShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perShinkokushoIppan.Merge(New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perShinkokushoKani.Merge(New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz6ShuShinkokushoKani.Merge(New Shz6ShuShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272ShinkokushoIppan.Merge(New ShzV272ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))


        ' 2019v2 Add Start
        resultData.Shz10PerShinkokushoIppan.Merge(New Shz10PerShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The 10Per pair follows the same pattern: a header generation is added by giving the
        ' result dataset its table and adding one more Merge line here.
        resultData.Shz10PerShinkokushoKani.Merge(New Shz10PerShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' 2019v2 Add End

        resultData.ShzVR051ShinkokushoIppan.Merge(New ShzVR051ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' Each Merge targets a different table, so the order of these lines does not change the
        ' result.
        resultData.ShzVR051ShinkokushoKani.Merge(New ShzVR051ShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))


        ' The returned dataset holds the komonsaki info, the base row and the header tables only;
        ' no Fhyo or Kazei tables are filled here, so SelectConvertData is the method to use when
        ' those are needed.
        Return resultData
    End Function

    ''' <summary>
    ''' 指定されたデータを更新します。
    ''' </summary>
    ''' <param name="userContext">利用者認証情報</param>
    ''' <param name="data">データ</param>
    Public Sub DeleteInsertShzBaseData(ByVal userContext As UserContextData, ByVal data As Shz2005.ShzBaseData)
        ' Only the ShzBase table is rewritten here; unlike DeleteInsertConvertData, no table that
        ' depends on the style code is touched.
        Dim Shzdac As New ShzBaseDac
        ' The connection is opened here rather than inside the DAC, so that the delete and the
        ' insert can be given the same connection and transaction.
        Using conn As SqlConnection = Connection.Create("Pap05DB")
            conn.Open()
            ' If DeleteInfo or InsertInfo throws, Commit is never reached, and disposing the
            ' uncommitted SqlTransaction rolls it back, so the previously stored base rows stay as
            ' they were.
            Using sqltrn As SqlTransaction = conn.BeginTransaction

                ' The delete runs before the insert so that the rows in data replace, rather than
                ' add to, what is stored for this JimushoID and NaibuID.
                Shzdac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, sqltrn, DataVer)

                Shzdac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data, conn, sqltrn, DataVer)

                ' Commit is the single point at which the delete and the insert become visible
                ' together.
                sqltrn.Commit()
            End Using
            ' Reached only after a successful commit; on an exception the outer Using block still
            ' disposes the connection.
            conn.Close()
        End Using
        Shzdac = Nothing
    End Sub

    ''' <summary>
    ''' アクティブであるすべてのデータを取得します。
    ''' </summary>
    ''' <param name="userContext">利用者認証情報</param>
    ''' <returns>データテーブル</returns>
    Public Function SelectConvertData(ByVal userContext As UserContextData) As Shz2005.ShzVR051YoshikiSelectResultData

        ' Builds the same result type as SelectData but loads every table group of every style.
        ' This is the full set of tables that DeleteInsertConvertData can look up and write back
        ' from.
        Dim resultData As New Shz2005.ShzVR051YoshikiSelectResultData

        resultData.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' Unlike SelectData, the Fhyo schedule tables are loaded as well. As in SelectData, every
        ' call passes Nothing for connection and transaction and uses the same key.
        resultData.ShzFhyo2Ippan.Merge(New ShzFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perFhyo2Ippan.Merge(New Shz8perFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perFhyo22Ippan.Merge(New Shz8perFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzFhyo5Kani.Merge(New ShzFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perFhyo5Kani.Merge(New Shz8perFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perFhyo52Kani.Merge(New Shz8perFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzShinkokushoKani.Merge(New ShzShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perShinkokushoIppan.Merge(New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        resultData.Shz8perShinkokushoKani.Merge(New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' ShzKanpuShiireKingaku is loaded without any condition, matching DeleteInsertConvertData,
        ' which rewrites it for every style code.
        resultData.ShzKanpuShiireKingaku.Merge(New ShzKanpuShiireKingakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))


        ' The Jigyo, Nogyo, Fudosan, Uriage and Shiire tables appear once per generation
        ' (unprefixed, 8per, V272, 10Per and VR060), and each generation has its own DAC and its
        ' own table in the result.
        resultData.ShzJigyoKazei.Merge(New ShzJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzNogyoKazei.Merge(New ShzNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzFudosanKazei.Merge(New ShzFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzKazeiUriage.Merge(New ShzKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzKazeiShiire.Merge(New ShzKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzShiireKojo.Merge(New ShzShiireKojoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzShiireKojoHojin.Merge(New ShzShiireKojoHojinDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perFhyo1Ippan.Merge(New Shz8perFhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perFhyo4Kani.Merge(New Shz8perFhyo4KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perJigyoKazei.Merge(New Shz8perJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perNogyoKazei.Merge(New Shz8perNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perFudosanKazei.Merge(New Shz8perFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perKazeiUriage.Merge(New Shz8perKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz8perKazeiShiire.Merge(New Shz8perKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        ' The 6Shu Kani tables are the ones DeleteInsertConvertData writes for style codes 2 and
        ' 3, in place of the 8per Kani return and its Fhyo5 and Fhyo5_2 tables.
        resultData.Shz6ShuFhyo5Kani.Merge(New Shz6ShuFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz6ShuFhyo52Kani.Merge(New Shz6ShuFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        resultData.Shz6ShuShinkokushoKani.Merge(New Shz6ShuShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        'V27.2
        resultData.ShzV272ShinkokushoIppan.Merge(New ShzV272ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The V272 group includes ShzV272TokuKazeiShiire, which is written back only under style
        ' code 3.
        resultData.ShzV272Fhyo2Ippan.Merge(New ShzV272Fhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272Fhyo22Ippan.Merge(New ShzV272Fhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272Fhyo1Ippan.Merge(New ShzV272Fhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272JigyoKazei.Merge(New ShzV272JigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272NogyoKazei.Merge(New ShzV272NogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272FudosanKazei.Merge(New ShzV272FudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272KazeiUriage.Merge(New ShzV272KazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272KazeiShiire.Merge(New ShzV272KazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzV272TokuKazeiShiire.Merge(New ShzV272TokuKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        ' 2019v2 Add Start
        resultData.Shz10PerShinkokushoIppan.Merge(New Shz10PerShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' The 10Per group serves style codes 4 and 5. Its Fhyo2_1 and Fhyo2_2 tables are written
        ' back only for code 4, while code 5 writes the VR030 Fhyo2 tables loaded below.
        resultData.Shz10PerFhyo1_1Ippan.Merge(New Shz10PerFhyo1_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerFhyo1_2Ippan.Merge(New Shz10PerFhyo1_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerFhyo2_1Ippan.Merge(New Shz10PerFhyo2_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerFhyo2_2Ippan.Merge(New Shz10PerFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerKazeihyojun.Merge(New Shz10PerKazeihyojunDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        resultData.Shz10PerShinkokushoKani.Merge(New Shz10PerShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerFhyo4_1Kani.Merge(New Shz10PerFhyo4_1KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerFhyo4_2Kani.Merge(New Shz10PerFhyo4_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerFhyo5_1Kani.Merge(New Shz10PerFhyo5_1KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerFhyo5_2Kani.Merge(New Shz10PerFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerT05x01x.Merge(New Shz10PerT05x01xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerT05x02x.Merge(New Shz10PerT05x02xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerT05x03x.Merge(New Shz10PerT05x03xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        resultData.Shz10PerKazeiJigyo.Merge(New Shz10PerKazeiJigyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerKazeiNogyo.Merge(New Shz10PerKazeiNogyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerKazeiFudosan.Merge(New Shz10PerKazeiFudosanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerKazeiUriage.Merge(New Shz10PerKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.Shz10PerKazeiShiire.Merge(New Shz10PerKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        ' The VR030 tables are shared between styles: code 5 writes all six, and code 6 writes
        ' Fhyo1_3, Fhyo4_3 and Fhyo5_3 but takes its Fhyo2 tables from the VR051 group.
        resultData.ShzVR030Fhyo1_3Ippan.Merge(New ShzVR030Fhyo1_3IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR030Fhyo2_1Ippan.Merge(New ShzVR030Fhyo2_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR030Fhyo2_2Ippan.Merge(New ShzVR030Fhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR030Fhyo2_3Ippan.Merge(New ShzVR030Fhyo2_3IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR030Fhyo4_3Kani.Merge(New ShzVR030Fhyo4_3KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR030Fhyo5_3Kani.Merge(New ShzVR030Fhyo5_3KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        ' 2019v2 Add End

        resultData.ShzVR051ShinkokushoIppan.Merge(New ShzVR051ShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR051ShinkokushoKani.Merge(New ShzVR051ShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        resultData.ShzVR051Fhyo2_1Ippan.Merge(New ShzVR051Fhyo2_1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR051Fhyo2_2Ippan.Merge(New ShzVR051Fhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR051Fhyo2_3Ippan.Merge(New ShzVR051Fhyo2_3IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        ' The result table ShzVR051Fhyo6 is filled by ShzVR051Fhyo6xDac, whose name differs from
        ' the table's. The write path finds its target through the DAC's TypeDataSetId rather than
        ' by name.
        resultData.ShzVR051Fhyo6.Merge(New ShzVR051Fhyo6xDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))


        ' These VR060 Kazei tables are the ones style code 6 writes, in place of the 10Per Kazei
        ' tables used by codes 4 and 5.
        resultData.ShzVR060KazeiJigyo.Merge(New ShzVR060KazeiJigyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR060KazeiNogyo.Merge(New ShzVR060KazeiNogyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR060KazeiFudosan.Merge(New ShzVR060KazeiFudosanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR060KazeiUriage.Merge(New ShzVR060KazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        resultData.ShzVR060KazeiShiire.Merge(New ShzVR060KazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        ' The result contains every table loaded above, whichever style code the client's base row
        ' holds.
        Return resultData
    End Function

    ''' <summary>
    ''' 指定されたデータを更新します。
    ''' </summary>
    ''' <param name="userContext">利用者認証情報</param>
    ''' <param name="data">データ</param>
    Public Sub DeleteInsertConvertData(ByVal userContext As UserContextData, ByVal data As Shz2005.ShzVR051YoshikiSelectResultData)

        '更新する DACをベースデータの様式区分から作る

        Dim dacs As New List(Of ShzDacInterface)

        'どの様式でデータ更新するか判断する
        dacs.Add(New ShzBaseDac)
        ' ShzBase and ShzKanpuShiireKingaku are written for every style code, and they are the
        ' only tables written when the code matches none of the Cases below.
        dacs.Add(New ShzKanpuShiireKingakuDac)

        ' The style code is read from the first ShzBase row. If that table has no row, the indexer
        ' throws before any connection is opened, so nothing is written.
        Dim shinkokushoYoshikiKbn As String = data.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn

        ' Each Case adds the DACs of one return style, and the list order is the order in which
        ' tables are deleted and reinserted. Tables that belong only to other styles are not
        ' touched, so rows saved under an earlier style code remain in the database.
        Select Case shinkokushoYoshikiKbn

            ' Code 0 uses the tables without a generation prefix. With the two common DACs this
            ' makes 13 DACs, which means 13 deletes and 13 inserts.
            Case "0"
                dacs.Add(New ShzShinkokushoIppanDac)
                dacs.Add(New ShzFhyo2IppanDac)
                dacs.Add(New ShzShinkokushoKaniDac)
                dacs.Add(New ShzFhyo5KaniDac)
                dacs.Add(New ShzJigyoKazeiDac)
                dacs.Add(New ShzNogyoKazeiDac)
                dacs.Add(New ShzFudosanKazeiDac)
                dacs.Add(New ShzKazeiUriageDac)
                dacs.Add(New ShzKazeiShiireDac)

                dacs.Add(New ShzShiireKojoDac)
                dacs.Add(New ShzShiireKojoHojinDac)


            ' Code 1 writes the 8per Ippan and Kani tables plus the five V272 Kazei tables, so
            ' both the 8per and the V272 versions of the Jigyo to Shiire tables are replaced: 2 +
            ' 18 = 20 DACs.
            Case "1"
                dacs.Add(New Shz8perShinkokushoIppanDac)
                dacs.Add(New Shz8perFhyo2IppanDac)
                dacs.Add(New Shz8perFhyo1IppanDac)
                dacs.Add(New Shz8perFhyo2_2IppanDac)
                dacs.Add(New Shz8perShinkokushoKaniDac)
                dacs.Add(New Shz8perFhyo5KaniDac)
                dacs.Add(New Shz8perFhyo4KaniDac)
                dacs.Add(New Shz8perFhyo5_2KaniDac)
                dacs.Add(New Shz8perJigyoKazeiDac)
                dacs.Add(New Shz8perNogyoKazeiDac)
                dacs.Add(New Shz8perFudosanKazeiDac)
                dacs.Add(New Shz8perKazeiUriageDac)
                dacs.Add(New Shz8perKazeiShiireDac)

                'V27.2から変わった
                dacs.Add(New ShzV272JigyoKazeiDac)  'jigyoはv27.3と同じ
                dacs.Add(New ShzV272NogyoKazeiDac)  'nogyoからv27.2のテーブルを利用
                dacs.Add(New ShzV272FudosanKazeiDac)    'fundosanはv27.2のテーブル
                dacs.Add(New ShzV272KazeiUriageDac)
                dacs.Add(New ShzV272KazeiShiireDac)


            ' Code 2 matches code 1 except that the Kani return and its Fhyo5 and Fhyo5_2 tables
            ' use the 6Shu DACs, while Fhyo4 stays the 8per one; this again makes 20 DACs.
            Case "2"
                dacs.Add(New Shz8perShinkokushoIppanDac)
                dacs.Add(New Shz8perFhyo2IppanDac)
                dacs.Add(New Shz8perFhyo1IppanDac)
                dacs.Add(New Shz8perFhyo2_2IppanDac)
                dacs.Add(New Shz6ShuShinkokushoKaniDac)
                dacs.Add(New Shz6ShuFhyo5KaniDac)
                dacs.Add(New Shz8perFhyo4KaniDac)
                dacs.Add(New Shz6ShuFhyo5_2KaniDac)
                dacs.Add(New Shz8perJigyoKazeiDac)
                dacs.Add(New Shz8perNogyoKazeiDac)
                dacs.Add(New Shz8perFudosanKazeiDac)
                dacs.Add(New Shz8perKazeiUriageDac)
                dacs.Add(New Shz8perKazeiShiireDac)

                'V27.2から変わった
                dacs.Add(New ShzV272JigyoKazeiDac)  'jigyoはv27.3と同じ
                dacs.Add(New ShzV272NogyoKazeiDac)  'nogyoからv27.2のテーブルを利用
                dacs.Add(New ShzV272FudosanKazeiDac)    'fundosanはv27.2のテーブル
                dacs.Add(New ShzV272KazeiUriageDac)
                dacs.Add(New ShzV272KazeiShiireDac)

            ' Code 3 takes code 2's Kani side unchanged and replaces the 8per Ippan return and
            ' schedules with the V272 ones, adding ShzV272TokuKazeiShiire: 2 + 19 = 21 DACs.
            Case "3"
                'V27.2
                dacs.Add(New ShzV272ShinkokushoIppanDac)
                dacs.Add(New ShzV272TokuKazeiShiireDac)
                dacs.Add(New ShzV272Fhyo2IppanDac)
                dacs.Add(New ShzV272Fhyo1IppanDac)
                dacs.Add(New ShzV272Fhyo2_2IppanDac)
                dacs.Add(New Shz6ShuShinkokushoKaniDac)
                dacs.Add(New Shz6ShuFhyo5KaniDac)
                dacs.Add(New Shz8perFhyo4KaniDac)
                dacs.Add(New Shz6ShuFhyo5_2KaniDac)
                dacs.Add(New Shz8perJigyoKazeiDac)
                dacs.Add(New Shz8perNogyoKazeiDac)
                dacs.Add(New Shz8perFudosanKazeiDac)
                dacs.Add(New Shz8perKazeiUriageDac)
                dacs.Add(New Shz8perKazeiShiireDac)

                dacs.Add(New ShzV272JigyoKazeiDac)  'jigyoはv27.3と同じ
                dacs.Add(New ShzV272NogyoKazeiDac)  'nogyoからv27.2のテーブルを利用
                dacs.Add(New ShzV272FudosanKazeiDac)    'fundosanはv27.2のテーブル
                dacs.Add(New ShzV272KazeiUriageDac)
                dacs.Add(New ShzV272KazeiShiireDac)


            ' Codes 4 and 5 share the 10Per returns, schedules, T05 tables and Kazei tables (17
            ' DACs) and differ only in the Fhyo2 tables added by the If below.
            Case "4", "5"

                ' 2019v2 Add Start
                dacs.Add(New Shz10PerShinkokushoIppanDac)
                dacs.Add(New Shz10PerFhyo1_1IppanDac)
                dacs.Add(New Shz10PerFhyo1_2IppanDac)
                dacs.Add(New Shz10PerShinkokushoKaniDac)
                dacs.Add(New Shz10PerFhyo4_1KaniDac)
                dacs.Add(New Shz10PerFhyo4_2KaniDac)
                dacs.Add(New Shz10PerFhyo5_1KaniDac)
                dacs.Add(New Shz10PerFhyo5_2KaniDac)
                dacs.Add(New Shz10PerKazeihyojunDac)
                dacs.Add(New Shz10PerT05x01xDac)
                dacs.Add(New Shz10PerT05x02xDac)
                dacs.Add(New Shz10PerT05x03xDac)

                dacs.Add(New Shz10PerKazeiJigyoDac)
                dacs.Add(New Shz10PerKazeiNogyoDac)
                dacs.Add(New Shz10PerKazeiFudosanDac)
                dacs.Add(New Shz10PerKazeiUriageDac)
                dacs.Add(New Shz10PerKazeiShiireDac)

                '様式5-(2)は5-(1)-2と同形式
                If "4".Equals(shinkokushoYoshikiKbn) Then
                    ' For example, code "4" adds these two tables, giving 2 + 17 + 2 = 21 DACs,
                    ' while code "5" takes the Else branch and adds six VR030 DACs, giving 25.
                    dacs.Add(New Shz10PerFhyo2_1IppanDac)
                    dacs.Add(New Shz10PerFhyo2_2IppanDac)
                Else

                    ' Under code 5, the VR030 Fhyo2_1 and Fhyo2_2 tables take the place of the
                    ' 10Per ones, and the _3 schedules of both Ippan and Kani are written as well.
                    dacs.Add(New ShzVR030Fhyo2_1IppanDac)
                    dacs.Add(New ShzVR030Fhyo2_2IppanDac)
                    dacs.Add(New ShzVR030Fhyo1_3IppanDac)
                    dacs.Add(New ShzVR030Fhyo2_3IppanDac)
                    dacs.Add(New ShzVR030Fhyo4_3KaniDac)
                    dacs.Add(New ShzVR030Fhyo5_3KaniDac)

                End If

                ' 2019v2 Add End

            Case "6"
                ' Code 6 writes the VR051 returns together with a mix of 10Per, VR030 and VR051
                ' schedules and the VR060 Kazei tables: 24 DACs plus the two common ones, 26 in
                ' all.
                dacs.Add(New ShzVR051ShinkokushoIppanDac)
                dacs.Add(New ShzVR051ShinkokushoKaniDac)

                dacs.Add(New Shz10PerFhyo1_1IppanDac)
                dacs.Add(New Shz10PerFhyo1_2IppanDac)
                dacs.Add(New ShzVR030Fhyo1_3IppanDac)

                ' 2019v2 Mod Start
                dacs.Add(New ShzVR051Fhyo2_1IppanDac)
                dacs.Add(New ShzVR051Fhyo2_2IppanDac)
                dacs.Add(New ShzVR051Fhyo2_3IppanDac)
                ' 2019v2 Mod End

                dacs.Add(New Shz10PerFhyo4_1KaniDac)
                dacs.Add(New Shz10PerFhyo4_2KaniDac)
                dacs.Add(New ShzVR030Fhyo4_3KaniDac)

                dacs.Add(New Shz10PerFhyo5_1KaniDac)
                dacs.Add(New Shz10PerFhyo5_2KaniDac)
                dacs.Add(New ShzVR030Fhyo5_3KaniDac)

                ' 2019v2 Mod Start
                dacs.Add(New ShzVR051Fhyo6xDac)
                ' 2019v2 Mod End

                dacs.Add(New Shz10PerKazeihyojunDac)
                dacs.Add(New Shz10PerT05x01xDac)
                dacs.Add(New Shz10PerT05x02xDac)
                dacs.Add(New Shz10PerT05x03xDac)

                ' Code 6 writes these VR060 Kazei tables and does not write the 10Per Kazei tables
                ' that codes 4 and 5 write.
                dacs.Add(New ShzVR060KazeiJigyoDac)
                dacs.Add(New ShzVR060KazeiNogyoDac)
                dacs.Add(New ShzVR060KazeiFudosanDac)
                dacs.Add(New ShzVR060KazeiUriageDac)
                dacs.Add(New ShzVR060KazeiShiireDac)

        End Select

        ' Every chosen DAC shares this one connection and transaction. The whole rewrite therefore
        ' commits together, or, if any call throws, it is rolled back when the uncommitted
        ' transaction is disposed.
        Using conn As SqlConnection = Connection.Create("Pap05DB")
            conn.Open()
            Using sqltrn As SqlTransaction = conn.BeginTransaction
                ' Each DAC deletes and then inserts before the next DAC starts. The rows inserted
                ' are the part of data that FindDataSet returns for the DAC's TypeDataSetId, so
                ' each DAC writes only its own table out of the composite dataset.
                For Each dac As ShzDacInterface In dacs
                    '現在存在する、すべての税情報を削除する
                    dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, sqltrn, DataVer)
                    '最新の税情報をインサート
                    dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                   data.FindDataSet(dac.TypeDataSetId), conn, sqltrn, DataVer)
                Next
                ' Commit runs once, after every DAC in the list has finished its delete and
                ' insert.
                sqltrn.Commit()
            End Using
            ' Reached only after a successful commit; on an exception the outer Using block still
            ' disposes the connection.
            conn.Close()
        End Using
        dacs.Clear()
        dacs = Nothing
    End Sub


End Class
