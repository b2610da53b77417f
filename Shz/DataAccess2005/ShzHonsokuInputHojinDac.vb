' Loads and saves one client's input data for one office, keyed by the user context's JimushoID
' and Komonsaki.NaibuID. SelectData runs a fixed list of table DACs through the shared
' ShzDacInterface contract. It merges each result into the matching dataset of a single
' ShzCommonResultData. The DeleteInsert methods take such an object back and, in one transaction
' on the Pap05DB connection, delete each table's rows for that client and insert the rows from the
' dataset found by the DAC's TypeDataSetId. The write methods differ in which DACs they cover and
' in whether the ShzMainKazeiShiireDac table is also rewritten through its own InsertInfoNew call;
' DataVer is passed to every DAC call, read or write.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005

'================================================'
' 案件名   ：令和2年  総合financial基幹システム'
' クラス名 ：消費税-本則入力DACクラス              '
' ファイル名：ShzHonsokuInputHojinDac.vb            '
'================================================'
''' <summary>
''' ClassName: ShzHonsokuInputHojinDacクラス
''' </summary>
''' <remarks>
''' 消費税-本則入力の内部クラスにアクセスするDACクラスです。<br/>
''' </remarks>
<ClassVersionAttribute("11.1.0")>
Public Class ShzHonsokuInputHojinDac
    Inherits DacBase

#Region "定数定義"
    ''' <summary>データバージョン</summary>
    Const DataVer As Integer = 2005

#End Region

#Region "SELECT処理"
    ''' <summary>
    ''' 消費税-本則入力に関する情報を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns>ShzCommonResultData</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ShzCommonResultData

        ' An exception from building the list or from any DAC leaves through the Catch below, so
        ' the caller gets either the fully merged result or an exception, not a partly filled
        ' object.
        Try
            ''データセットの作成
            Dim hondata As New ShzCommonResultData

            'dacのArrayリスト生成
            Dim daclist As New ArrayList()
            'dac実行


            With daclist
                '消費税-顧問先情報
                .Add(New ShzKomonsakiInfoDac)
                '消費税-顧問先経理担当者
                .Add(New ShzKomonsakiKeiriTantoshaDac)
                '消費税-顧問先銀行
                .Add(New ShzKomonsakiBankDac)
                '消費税-顧問先営業成績
                .Add(New ShzKomonsakiEigyoSeisekiDac)
                '消費税-様式２
                .Add(New ShzFhyo2IppanDac)
                '消費税-申告書
                .Add(New ShzShinkokushoIppanDac)
                '消費税-仕入控除税額計算
                .Add(New ShzShiireKojoHojinDac)
                '消費税-課税売上
                .Add(New ShzKazeiUriageDac)
                '消費税-課税仕入
                .Add(New ShzKazeiShiireDac)
                '消費税-主要課税仕入
                .Add(New ShzMainKazeiShiireDac)
                '消費税-基本項目
                .Add(New ShzBaseDac)
                '消費税-還付明細書
                .Add(New ShzKanpuMeisaishoDac)
                '消費税-還付資産
                .Add(New ShzKanpuShisanDac)
                '消費税-還付課税仕入
                .Add(New ShzKanpuShiireKingakuDac)
                '消費税-還付輸出
                .Add(New ShzKanpuYushutsuDac)

                '消費税-8%軽減資産の譲渡等の税率の異なるごとの取引の内訳書
                '消費税-様式１（一般４・５課税）
                .Add(New Shz8perFhyo1IppanDac)
                '消費税-消費税及び地方消費税の確定申告書（一般用）第二表
                .Add(New Shz8perFhyo2IppanDac)
                '消費税-消費税及び地方消費税の確定申告書（一般用）第二表の二
                .Add(New Shz8perFhyo2_2IppanDac)
                '消費税-消費税及び地方消費税の確定申告書（簡易課税用）第四表
                .Add(New Shz8perFhyo4KaniDac)
                '消費税-消費税及び地方消費税の確定申告書（簡易課税用）第五表
                .Add(New Shz8perFhyo5KaniDac)
                '消費税-消費税及び地方消費税の確定申告書（簡易課税用）第五表の二
                .Add(New Shz8perFhyo5_2KaniDac)

                '消費税-消費税及び地方消費税の確定申告書（一般用）
                .Add(New Shz8perShinkokushoIppanDac)
                '消費税-消費税及び地方消費税の確定申告書（簡易課税用）
                .Add(New Shz8perShinkokushoKaniDac)
                '消費税-８％対象事業
                .Add(New Shz8perJigyoKazeiDac)
                '消費税-８％対象農業
                .Add(New Shz8perNogyoKazeiDac)
                '消費税-８％対象不動産
                .Add(New Shz8perFudosanKazeiDac)
                '消費税-営業用課税売上の事業区分別金額の計算表
                .Add(New Shz8perKazeiUriageDac)
                '消費税-営業用課税仕入の事業区分別金額の計算表
                .Add(New Shz8perKazeiShiireDac)

                ''2023/12/22　制限税率対応
                '消費税-課税売上の事業区分別金額の計算表(令和4年4月1日以降終了課税期間用)
                .Add(New ShzV272Fhyo1IppanDac)
                '消費税-消費税の確定申告書 第二表(令和4年4月1日以降終了課税期間用)
                .Add(New ShzV272Fhyo2IppanDac)
                '消費税-消費税及び地方消費税の確定申告書 第二表の二 (付表) 特別控除対象還付額の計算表
                .Add(New ShzV272Fhyo2_2IppanDac)
                '消費税-消費税及び地方消費税の確定申告書
                .Add(New ShzV272ShinkokushoIppanDac)
                '消費税-特別控除対象課税仕入等の金額の計算表
                .Add(New ShzV272TokuKazeiShiireDac)
                '消費税-課税売上の事業区分別金額の計算表(令和4年4月1日以降終了課税期間用)
                .Add(New ShzV272JigyoKazeiDac)
                '消費税-課税売上の事業区分別金額の計算表(令和4年4月1日以降終了課税期間用)
                .Add(New ShzV272NogyoKazeiDac)
                '消費税-課税売上の事業区分別金額の計算表(令和4年4月1日以降終了課税期間用)
                .Add(New ShzV272FudosanKazeiDac)
                '消費税-令和4年4月1日以後適用　営業用課税売上の事業区分別金額の計算表
                .Add(New ShzV272KazeiUriageDac)
                '消費税-令和4年4月1日以後適用　営業用課税仕入の事業区分別金額の計算表
                .Add(New ShzV272KazeiShiireDac)
                ''2023/12/22

                '消費税-10%軽減資産の譲渡等の税率の異なるごとの取引の内訳書
                .Add(New Shz10PerT05x01xDac)
                '消費税-10%軽減資産の譲渡等に係る課税仕入れ等の税率の異なるごとの税額の合計額の計算表(仮受消費税等の額&控除対象仕入税額等の計算表)
                .Add(New Shz10PerT05x02xDac)
                '消費税-10%軽減資産の譲渡等に係る課税仕入れ等の税率の異なるごとの税額の合計額の計算表(控除対象仕入税額)
                .Add(New Shz10PerT05x03xDac)
                '消費税-消費税及び地方消費税の確定申告書(一般用)第一表(28年4月1日以降終了課税期間用)
                .Add(New Shz10PerFhyo1_1IppanDac)
                '消費税-消費税及び地方消費税の確定申告書(一般用)第一表の二(26年4月1日から28年3月31日終了課税期間用)
                .Add(New Shz10PerFhyo1_2IppanDac)
                '消費税-課税売上割合・控除対象仕入税額等の計算表兼課税売上高の生産割合・特定課税仕入れの明細書
                .Add(New Shz10PerFhyo2_1IppanDac)
                '消費税-課税売上割合・控除対象仕入税額等の計算表(27年3月31日以前終了課税期間用)
                .Add(New Shz10PerFhyo2_2IppanDac)
                '消費税-中間申告書(一般)
                .Add(New Shz10PerShinkokushoIppanDac)
                '消費税-課税売上・税率計算表
                .Add(New Shz10PerKazeihyojunDac)
                '消費税-中間申告書(一般・28年4月1日以降終了課税期間)
                .Add(New Shz10PerShinkokushoKaniDac)
                '消費税-課税売上の事業区分別金額(5・4事業)
                .Add(New Shz10PerKazeiJigyoDac)
                '消費税-課税売上の事業区分別金額(4事業)
                .Add(New Shz10PerKazeiNogyoDac)
                '消費税-課税売上の事業区分別金額(3事業)
                .Add(New Shz10PerKazeiFudosanDac)
                '消費税-営業用課税売上の事業区分別金額の計算表
                .Add(New Shz10PerKazeiUriageDac)
                '消費税-営業用課税仕入の事業区分別金額の計算表
                .Add(New Shz10PerKazeiShiireDac)


                '消費税-消費税及び地方消費税の確定申告書（28年1月改正用）
                .Add(New ShzVR030Fhyo1_3IppanDac)
                '消費税-消費税及び地方消費税の確定申告書（28年1月改正用）
                .Add(New ShzVR030Fhyo2_1IppanDac)
                '消費税-課税売上割合に準ずる割合の適用に関する承認申請書
                .Add(New ShzVR030Fhyo2_2IppanDac)
                '消費税-課税売上割合に準ずる割合の不適用に関する届出書
                .Add(New ShzVR030Fhyo2_3IppanDac)

                '消費税-電子申告制作用（簡易課税用）
                .Add(New ShzVR051ShinkokushoIppanDac)
                '消費税-電子申告制作用（簡易課税用）
                .Add(New ShzVR051ShinkokushoKaniDac)
                '消費税-課税売上割合に準ずる割合の適用に関する承認申請書
                .Add(New ShzVR051Fhyo2_1IppanDac)
                '消費税-課税売上割合に準ずる割合の不適用に関する届出書
                .Add(New ShzVR051Fhyo2_2IppanDac)
                '消費税-消費税の確定申告書付表６（兼用）（22万円）
                .Add(New ShzVR051Fhyo2_3IppanDac)
                '消費税-消費税の確定申告書付表６（兼用）
                .Add(New ShzVR051Fhyo6xDac)

            End With

            'データセットの内容をコピー
            With hondata
                ' The 63 DACs in the list and the 63 data objects created here pair up by type, so
                ' each DAC's TypeDataSetId has a fresh, empty target that the loop looks up
                ' through FindDataset; adding a DAC to the list means adding its data object here
                ' too.
                .ShzKomonsakiInfoData = New ShzKomonsakiInfoData
                .ShzKomonsakiKeiriTantoshaData = New ShzKomonsakiKeiriTantoshaData
                .ShzFhyo2IppanData = New ShzFhyo2IppanData
                .ShzShinkokushoIppanData = New ShzShinkokushoIppanData
                .ShzShiireKojoHojinData = New ShzShiireKojoHojinData
                .ShzKazeiUriageData = New ShzKazeiUriageData
                .ShzKazeiShiireData = New ShzKazeiShiireData
                .ShzMainKazeiShiireData = New ShzMainKazeiShiireData
                .ShzKomonsakiBankData = New ShzKomonsakiBankData
                .ShzKomonsakiEigyoSeisekiData = New ShzKomonsakiEigyoSeisekiData

                ' ShzBaseData and the four ShzKanpu objects are filled by the DACs that appear in
                ' every one of the write methods below, so these five tables are rewritten
                ' whichever write path is used.
                .ShzBaseData = New ShzBaseData
                .ShzKanpuMeisaishoData = New ShzKanpuMeisaishoData
                .ShzKanpuShisanData = New ShzKanpuShisanData
                .ShzKanpuShiireKingakuData = New ShzKanpuShiireKingakuData
                .ShzKanpuYushutsuData = New ShzKanpuYushutsuData

                ' The property names drop the Data suffix and the underscore of their types, for
                ' example Shz8perFhyo22Ippan holds a Shz8perFhyo2_2IppanData, so match properties
                ' to DACs by type rather than by name.
                .Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
                .Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
                .Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
                .Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
                .Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
                .Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData


                .Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
                .Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
                .Shz8perJigyoKazei = New Shz8perJigyoKazeiData
                .Shz8perNogyoKazei = New Shz8perNogyoKazeiData
                .Shz8perFudosanKazei = New Shz8perFudosanKazeiData
                .Shz8perKazeiUriage = New Shz8perKazeiUriageData
                .Shz8perKazeiShiire = New Shz8perKazeiShiireData

                ''2023/12/22　制限税率対応
                .ShzV272Fhyo1Ippan = New ShzV272Fhyo1IppanData
                ' These objects are the targets of the ten ShzV272 DACs, the same ten tables that
                ' DeleteInsertV272Data writes back.
                .ShzV272Fhyo2Ippan = New ShzV272Fhyo2IppanData
                .ShzV272Fhyo22Ippan = New ShzV272Fhyo2_2IppanData
                .ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData
                .ShzV272TokuKazeiShiire = New ShzV272TokuKazeiShiireData
                .ShzV272JigyoKazei = New ShzV272JigyoKazeiData
                .ShzV272NogyoKazei = New ShzV272NogyoKazeiData
                .ShzV272FudosanKazei = New ShzV272FudosanKazeiData
                .ShzV272KazeiUriage = New ShzV272KazeiUriageData
                .ShzV272KazeiShiire = New ShzV272KazeiShiireData
                ''2023/12/22

                .Shz10PerT05x01x = New Shz10PerT05x01xData
                ' Fifteen Shz10Per objects; Shz10PerShinkokushoKani is read here but is not in any
                ' of the write lists in this class.
                .Shz10PerT05x02x = New Shz10PerT05x02xData
                .Shz10PerT05x03x = New Shz10PerT05x03xData
                .Shz10PerFhyo1_1Ippan = New Shz10PerFhyo1_1IppanData
                .Shz10PerFhyo1_2Ippan = New Shz10PerFhyo1_2IppanData
                .Shz10PerFhyo2_1Ippan = New Shz10PerFhyo2_1IppanData
                .Shz10PerFhyo2_2Ippan = New Shz10PerFhyo2_2IppanData
                .Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
                .Shz10PerKazeihyojun = New Shz10PerKazeihyojunData
                .Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
                .Shz10PerKazeiJigyo = New Shz10PerKazeiJigyoData
                .Shz10PerKazeiNogyo = New Shz10PerKazeiNogyoData
                .Shz10PerKazeiFudosan = New Shz10PerKazeiFudosanData
                .Shz10PerKazeiUriage = New Shz10PerKazeiUriageData
                .Shz10PerKazeiShiire = New Shz10PerKazeiShiireData

                ' ShzVR030Fhyo1_3Ippan is written by both DeleteInsertVR030Data and
                ' DeleteInsertVR051Data, while each other VR030 or VR051 table is written by only
                ' one of them, and ShzVR051ShinkokushoKani is read but not written in this class.
                .ShzVR030Fhyo1_3Ippan = New ShzVR030Fhyo1_3IppanData
                .ShzVR030Fhyo2_1Ippan = New ShzVR030Fhyo2_1IppanData
                .ShzVR030Fhyo2_2Ippan = New ShzVR030Fhyo2_2IppanData
                .ShzVR030Fhyo2_3Ippan = New ShzVR030Fhyo2_3IppanData
                .ShzVR051ShinkokushoIppan = New ShzVR051ShinkokushoIppanData
                .ShzVR051ShinkokushoKani = New ShzVR051ShinkokushoKaniData
                .ShzVR051Fhyo2_1Ippan = New ShzVR051Fhyo2_1IppanData
                .ShzVR051Fhyo2_2Ippan = New ShzVR051Fhyo2_2IppanData
                .ShzVR051Fhyo2_3Ippan = New ShzVR051Fhyo2_3IppanData
                .ShzVR051Fhyo6 = New ShzVR051Fhyo6xData
            End With

            'DBアクセス
            '事務所ID、顧問先IDをキーに情報を取得
            For Each dac As ShzDacInterface In daclist
                ' The DACs run one after another in list order; each SelectInfo call gets the
                ' office ID, the client's internal ID, no connection, no transaction and DataVer,
                ' and its result is merged into the dataset of the same TypeDataSetId. Iterating
                ' the untyped ArrayList as ShzDacInterface casts every element, so an entry that
                ' does not implement it throws InvalidCastException here.
                hondata.FindDataset(dac.TypeDataSetId).
                    Merge(dac.SelectInfo(
                        userContext.JimushoID,
                        userContext.Komonsaki.NaibuID,
                        Nothing, Nothing, DataVer))
            Next
            'Exectuteで取得した値を返却
            Return hondata
        Catch ex As Exception
            ' Rethrows to the caller, discarding hondata, so no partially merged result is
            ' returned.
            Throw ex
        End Try

    End Function

#End Region

#Region "Delete＆Insert処理"


    ''' <summary>
    ''' DELETE/INSERT処理のラッパークラス（本則入力用）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <remarks>
    ''' </remarks>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData,
                                ByVal data As ShzCommonResultData)
        ' Declared outside the Try so both Finally blocks can reach it; it stays Nothing if
        ' Connection.Create throws, which is why each Finally checks it before use.
        Dim con As SqlConnection = Nothing
        Try
            ' Every write in this method goes through this one connection to Pap05DB and the
            ' single transaction opened on it.
            con = Connection.Create("Pap05DB")
            'データアクセスキー接続
            con.Open()

            ' If Open or BeginTransaction throws, the inner Try is not entered and no rollback is
            ' attempted; the outer Finally still disposes the connection.
            Dim tran As SqlTransaction = con.BeginTransaction()
            Try
                'DELETE/INSERT処理
                'dacのListを生成
                Dim daclist As New ArrayList()
                ' Eight DACs rewritten in list order; ShzMainKazeiShiireDac is handled separately
                ' after the loop because its insert goes through InsertInfoNew with a different
                ' parameter list.
                With daclist
                    .Add(New ShzFhyo2IppanDac)
                    .Add(New ShzShinkokushoIppanDac)
                    .Add(New ShzShiireKojoHojinDac)
                    .Add(New ShzBaseDac)
                    .Add(New ShzKanpuMeisaishoDac)
                    .Add(New ShzKanpuShisanDac)
                    .Add(New ShzKanpuShiireKingakuDac)
                    .Add(New ShzKanpuYushutsuDac)

                End With


                ' For each DAC the delete runs before the insert, both called with the same office
                ' and client IDs; swapping them would let the delete act on the rows just
                ' inserted.
                For Each dac As ShzDacInterface In daclist
                    dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
                    ' The dataset is taken from data by the DAC's TypeDataSetId, so data is
                    ' expected to hold a dataset for each DAC in the list, as SelectData fills it.
                    dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
                Next

                ' Runs after the loop in the same transaction; InsertInfoNew gets the dataset
                ' looked up by the literal name ShzMainKazeiShiireData and, unlike InsertInfo, is
                ' not passed the office or client ID.
                Dim Shzdac As New ShzMainKazeiShiireDac
                Shzdac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
                Shzdac.InsertInfoNew(data.FindDataset("ShzMainKazeiShiireData"), con, tran, DataVer)


                ' Reached only after every delete and insert above has succeeded; until this call
                ' nothing written in this method is committed.
                tran.Commit()
            Catch ex As Exception
                ' A failure in the loop or the ShzMainKazeiShiireDac step undoes all deletes and
                ' inserts made so far, so the client's previous rows stay in place, and the
                ' exception goes on to the caller.
                tran.Rollback()
                Throw ex

            Finally
                ' Closes the connection whether the transaction committed or rolled back; the
                ' outer Finally then disposes it.
                If con IsNot Nothing Then con.Close()
            End Try
        Catch ex As SqlException
            ' SQL errors from creating or opening the connection or beginning the transaction, and
            ' those rethrown by the inner block, are passed on; other exception types go through
            ' the outer Finally uncaught.
            Throw ex
        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' DELETE/INSERT処理のラッパークラス（本則入力用）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub DeleteInsert8PerData(ByVal userContext As UserContextData,
                                ByVal data As ShzCommonResultData)
        ' Same connection and transaction handling as DeleteInsertData, but with no outer
        ' SqlException catch, so every exception simply passes through the outer Finally.
        Dim con As SqlConnection = Nothing
        Try
            con = Connection.Create("Pap05DB")
            'データアクセスキー接続
            con.Open()

            Dim tran As SqlTransaction = con.BeginTransaction()
            Try
                'DELETE/INSERT処理
                'dacのListを生成
                Dim daclist As New ArrayList()
                ' Nineteen DACs: the ShzShiireKojoHojin, ShzBase and four ShzKanpu tables shared
                ' with DeleteInsertData, then the thirteen Shz8per tables; ShzFhyo2Ippan and
                ' ShzShinkokushoIppan are not rewritten here.
                With daclist
                    .Add(New ShzShiireKojoHojinDac)
                    .Add(New ShzBaseDac)
                    .Add(New ShzKanpuMeisaishoDac)
                    .Add(New ShzKanpuShisanDac)
                    .Add(New ShzKanpuShiireKingakuDac)
                    .Add(New ShzKanpuYushutsuDac)
                    .Add(New Shz8perFhyo1IppanDac)
                    .Add(New Shz8perFhyo2IppanDac)
                    .Add(New Shz8perFhyo2_2IppanDac)
                    .Add(New Shz8perFhyo4KaniDac)
                    .Add(New Shz8perFhyo5KaniDac)
                    .Add(New Shz8perFhyo5_2KaniDac)
                    .Add(New Shz8perShinkokushoIppanDac)
                    .Add(New Shz8perShinkokushoKaniDac)
                    .Add(New Shz8perJigyoKazeiDac)
                    .Add(New Shz8perNogyoKazeiDac)
                    .Add(New Shz8perFudosanKazeiDac)
                    .Add(New Shz8perKazeiUriageDac)
                    .Add(New Shz8perKazeiShiireDac)

                End With


                ' Delete then insert for each DAC in list order, all on the one transaction, with
                ' data looked up by TypeDataSetId as in DeleteInsertData.
                For Each dac As ShzDacInterface In daclist
                    dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
                    dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
                Next

                ' The ShzMainKazeiShiireDac table is rewritten after the nineteen list DACs,
                ' exactly as in DeleteInsertData.
                Dim Shzdac As New ShzMainKazeiShiireDac
                Shzdac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
                Shzdac.InsertInfoNew(data.FindDataset("ShzMainKazeiShiireData"), con, tran, DataVer)


                tran.Commit()
            Catch ex As Exception
                ' Undoes every delete and insert of this call before rethrowing, leaving the
                ' client's earlier rows as they were.
                tran.Rollback()
                Throw ex

            Finally
                If con IsNot Nothing Then con.Close()
            End Try
        Finally
            ' Disposes the connection on every exit, including when Open or BeginTransaction threw
            ' before the inner Try.
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' DELETE/INSERT処理のラッパークラス（本則入力用）
    ''' </summary>
    ''' <remarks>
    ''' 2023/12/22　制限税率対応　令和4年4月1日以降終了課税期間用
    ''' </remarks>
    Public Sub DeleteInsertV272Data(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)

        ' A typed list, so every element is checked against ShzDacInterface at compile time
        ' instead of being cast in the loop; the capacity of 20 matches the twenty DACs added
        ' below.
        Dim daclist As List(Of ShzDacInterface) = New List(Of ShzDacInterface)(20)

        With daclist
            .Add(New ShzBaseDac)
            .Add(New ShzKanpuMeisaishoDac)
            .Add(New ShzKanpuShisanDac)
            .Add(New ShzKanpuShiireKingakuDac)
            .Add(New ShzKanpuYushutsuDac)
            ' Besides the shared ShzBase and ShzKanpu tables, this list rewrites the five Shz8per
            ' Jigyo, Nogyo, Fudosan, KazeiUriage and KazeiShiire tables together with all ten
            ' ShzV272 tables, but none of the Shz8per Fhyo or Shinkokusho tables.
            .Add(New Shz8perJigyoKazeiDac)
            .Add(New Shz8perNogyoKazeiDac)
            .Add(New Shz8perFudosanKazeiDac)
            .Add(New Shz8perKazeiUriageDac)
            .Add(New Shz8perKazeiShiireDac)
            .Add(New ShzV272Fhyo1IppanDac)
            .Add(New ShzV272Fhyo2IppanDac)
            .Add(New ShzV272Fhyo2_2IppanDac)
            .Add(New ShzV272ShinkokushoIppanDac)
            .Add(New ShzV272TokuKazeiShiireDac)
            .Add(New ShzV272JigyoKazeiDac)
            .Add(New ShzV272NogyoKazeiDac)
            .Add(New ShzV272FudosanKazeiDac)
            .Add(New ShzV272KazeiUriageDac)
            .Add(New ShzV272KazeiShiireDac)
        End With

        ' Using disposes the connection on every exit path, including when Open or a DAC call
        ' throws.
        Using con As SqlConnection = Connection.Create("Pap05DB")
            'データアクセスキー接続
            con.Open()

            ' No explicit Rollback is needed: if anything throws before Commit, disposing the
            ' uncommitted SqlTransaction at End Using rolls it back, so none of this call's
            ' deletes or inserts persist.
            Using tran As SqlTransaction = con.BeginTransaction()

                ' For each DAC the delete runs before the insert, both with the same office ID,
                ' client internal ID, connection, transaction and DataVer.
                For Each dac As ShzDacInterface In daclist
                    dac.DeleteInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        con, _
                        tran, _
                        DataVer)

                    dac.InsertInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        data.FindDataset(dac.TypeDataSetId), _
                        con, _
                        tran, _
                        DataVer)
                Next

                daclist = Nothing

                ' The ShzMainKazeiShiireDac table is rewritten last, after the twenty list DACs,
                ' inside the same transaction.
                Dim Shzdac As New ShzMainKazeiShiireDac
                Shzdac.DeleteInfo( _
                    userContext.JimushoID, _
                    userContext.Komonsaki.NaibuID, _
                    con, _
                    tran, _
                    DataVer)

                '主要課税仕入れの更新（新規登録)
                Shzdac.InsertInfoNew( _
                    data.FindDataset("ShzMainKazeiShiireData"), _
                    con, _
                    tran, _
                    DataVer)

                Shzdac = Nothing

                ' The last step inside both Using blocks, so reaching it means every delete and
                ' insert above succeeded.
                tran.Commit()
            End Using
        End Using

    End Sub
    ''' <summary>
    ''' DELETE/INSERT処理のラッパークラス（本則入力用）
    ''' </summary>
    '''  2023/12/22　制限税率対応　令和元年10月1日～令和4年3月31日以降終了課税期間用
    ''' <remarks>
    ''' </remarks>
    Public Sub DeleteInsert10PerData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)

        ' Capacity 19 matches the nineteen DACs added: the ShzBase and four ShzKanpu tables plus
        ' fourteen Shz10Per tables, all except Shz10PerShinkokushoKani.
        Dim daclist As List(Of ShzDacInterface) = New List(Of ShzDacInterface)(19)

        With daclist
            .Add(New ShzBaseDac)
            .Add(New ShzKanpuMeisaishoDac)
            .Add(New ShzKanpuShisanDac)
            .Add(New ShzKanpuShiireKingakuDac)
            .Add(New ShzKanpuYushutsuDac)
            .Add(New Shz10PerT05x01xDac)
            .Add(New Shz10PerT05x02xDac)
            .Add(New Shz10PerT05x03xDac)
            .Add(New Shz10PerFhyo1_1IppanDac)
            .Add(New Shz10PerFhyo1_2IppanDac)
            .Add(New Shz10PerFhyo2_1IppanDac)
            .Add(New Shz10PerFhyo2_2IppanDac)
            .Add(New Shz10PerShinkokushoIppanDac)
            .Add(New Shz10PerKazeihyojunDac)
            .Add(New Shz10PerKazeiJigyoDac)
            .Add(New Shz10PerKazeiNogyoDac)
            .Add(New Shz10PerKazeiFudosanDac)
            .Add(New Shz10PerKazeiUriageDac)
            .Add(New Shz10PerKazeiShiireDac)
        End With

        ' Connection and transaction are handled as in DeleteInsertV272Data, with disposal of the
        ' uncommitted transaction undoing the work on any exception.
        Using con As SqlConnection = Connection.Create("Pap05DB")
            'データアクセスキー接続
            con.Open()

            Using tran As SqlTransaction = con.BeginTransaction()

                ' Unlike the three write methods above, this one does not touch the
                ' ShzMainKazeiShiireDac table, so the client's rows there are left as they are.
                For Each dac As ShzDacInterface In daclist
                    dac.DeleteInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        con, _
                        tran, _
                        DataVer)

                    dac.InsertInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        data.FindDataset(dac.TypeDataSetId), _
                        con, _
                        tran, _
                        DataVer)

                Next

                daclist = Nothing

                ' Commits the replacement of all nineteen tables at once; an exception anywhere
                ' earlier leaves the previous rows in place.
                tran.Commit()
            End Using

        End Using


    End Sub
    ''' <summary>
    ''' DELETE/INSERT処理のラッパークラス（本則入力用）
    ''' </summary>
    ''' <remarks>
    '''  2023/12/22　制限税率対応　平成26年4月1日～平成28年3月31日終了課税期間用
    ''' </remarks>
    Public Sub DeleteInsertVR030Data(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)

        ' 19 is only the starting capacity; the twenty-one DACs added below make the list grow,
        ' with no effect on the order in which they run.
        Dim daclist As List(Of ShzDacInterface) = New List(Of ShzDacInterface)(19)

        With daclist
            .Add(New ShzBaseDac)
            .Add(New ShzKanpuMeisaishoDac)
            .Add(New ShzKanpuShisanDac)
            .Add(New ShzKanpuShiireKingakuDac)
            .Add(New ShzKanpuYushutsuDac)
            .Add(New Shz10PerT05x01xDac)
            .Add(New Shz10PerT05x02xDac)
            .Add(New Shz10PerT05x03xDac)
            .Add(New Shz10PerFhyo1_1IppanDac)
            .Add(New Shz10PerFhyo1_2IppanDac)
            ' Keeps the Shz10Per T05x, Fhyo1, Shinkokusho, Kazeihyojun and business-category
            ' tables, but in place of Shz10PerFhyo2_1Ippan and Shz10PerFhyo2_2Ippan writes
            ' ShzVR030Fhyo1_3Ippan and the three ShzVR030Fhyo2 tables.
            .Add(New ShzVR030Fhyo1_3IppanDac)
            .Add(New ShzVR030Fhyo2_1IppanDac)
            .Add(New ShzVR030Fhyo2_2IppanDac)
            .Add(New ShzVR030Fhyo2_3IppanDac)
            .Add(New Shz10PerShinkokushoIppanDac)
            .Add(New Shz10PerKazeihyojunDac)
            .Add(New Shz10PerKazeiJigyoDac)
            .Add(New Shz10PerKazeiNogyoDac)
            .Add(New Shz10PerKazeiFudosanDac)
            .Add(New Shz10PerKazeiUriageDac)
            .Add(New Shz10PerKazeiShiireDac)
        End With

        Using con As SqlConnection = Connection.Create("Pap05DB")
            'データアクセスキー接続
            con.Open()

            Using tran As SqlTransaction = con.BeginTransaction()

                ' Delete then insert per DAC in list order on one transaction; as in
                ' DeleteInsert10PerData, the ShzMainKazeiShiireDac table is not rewritten.
                For Each dac As ShzDacInterface In daclist
                    dac.DeleteInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        con, _
                        tran, _
                        DataVer)

                    dac.InsertInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        data.FindDataset(dac.TypeDataSetId), _
                        con, _
                        tran, _
                        DataVer)

                Next

                daclist = Nothing

                ' Commits all twenty-one table replacements together; any earlier exception ends
                ' in the transaction's disposal and a rollback.
                tran.Commit()
            End Using

        End Using

    End Sub
    ''' <summary>
    ''' DELETE/INSERT処理のラッパークラス（本則入力用）
    ''' </summary>
    ''' <remarks>
    '''  令和2年4月1日～令和4年3月31日終了課税期間用
    ''' </remarks>
    Public Sub DeleteInsertVR051Data(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)

        ' Starting capacity 19; twenty-two DACs are added below, so the list grows to hold them.
        Dim daclist As List(Of ShzDacInterface) = New List(Of ShzDacInterface)(19)

        'dacのListを生成
        With daclist
            .Add(New ShzBaseDac)
            .Add(New ShzKanpuMeisaishoDac)
            .Add(New ShzKanpuShisanDac)
            .Add(New ShzKanpuShiireKingakuDac)
            .Add(New ShzKanpuYushutsuDac)
            .Add(New Shz10PerT05x01xDac)
            .Add(New Shz10PerT05x02xDac)
            .Add(New Shz10PerT05x03xDac)
            .Add(New Shz10PerFhyo1_1IppanDac)
            .Add(New Shz10PerFhyo1_2IppanDac)
            ' Shares ShzVR030Fhyo1_3Ippan with DeleteInsertVR030Data, but writes the ShzVR051
            ' Fhyo2 tables, ShzVR051Fhyo6xDac and ShzVR051ShinkokushoIppanDac in place of the
            ' ShzVR030 Fhyo2 tables and Shz10PerShinkokushoIppanDac.
            .Add(New ShzVR030Fhyo1_3IppanDac)
            .Add(New ShzVR051Fhyo2_1IppanDac)
            .Add(New ShzVR051Fhyo2_2IppanDac)
            .Add(New ShzVR051Fhyo2_3IppanDac)
            .Add(New ShzVR051Fhyo6xDac)
            .Add(New ShzVR051ShinkokushoIppanDac)

            .Add(New Shz10PerKazeihyojunDac)
            .Add(New Shz10PerKazeiJigyoDac)
            .Add(New Shz10PerKazeiNogyoDac)
            .Add(New Shz10PerKazeiFudosanDac)
            .Add(New Shz10PerKazeiUriageDac)
            .Add(New Shz10PerKazeiShiireDac)
        End With

        ' If Open throws, only this Using applies: no transaction exists yet, and the connection
        ' is still disposed.
        Using con As SqlConnection = Connection.Create("Pap05DB")
            'データアクセスキー接続
            con.Open()

            Using tran As SqlTransaction = con.BeginTransaction()

                ' Each DAC deletes the client's rows and then inserts its dataset from data, in
                ' list order, on the shared transaction.
                For Each dac As ShzDacInterface In daclist
                    dac.DeleteInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        con, _
                        tran, _
                        DataVer)

                    dac.InsertInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        data.FindDataset(dac.TypeDataSetId), _
                        con, _
                        tran, _
                        DataVer)

                Next

                daclist = Nothing

                ' Makes all twenty-two table replacements visible together; an exception anywhere
                ' earlier leaves the previous rows through the transaction's disposal.
                tran.Commit()
            End Using

        End Using

    End Sub

#End Region
End Class
