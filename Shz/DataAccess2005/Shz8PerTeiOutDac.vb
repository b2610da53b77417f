' Gathers every table needed for a consumption-tax summary output for one client into a single
' Shz8PerTeiOutResultData. SelectData is the only entry point. It reads the office ID and the
' client's internal ID from the user context and passes that same pair, with no connection or
' transaction and the fixed DataVer, to one SelectInfo call per table. Each result is merged into
' a freshly created typed DataSet on the matching property of the container. No block reads
' another block's result, so the order of the blocks carries no dependency, and the caller decides
' which sections of the filled container to use.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005


''' --------------------------------------------------------------------------------------------------
''' プロジェクト名 : 財務会計クラウド
''' クラス名       : Shz8PerTeiOutDac
''' クラス概要     : データアクセス処理(消費税申告書（総括表）8%(6・7号）)を行なうデータアクセスクラス
''' --------------------------------------------------------------------------------------------------
''' 
<ClassVersion("11.1.0")> Public Class Shz8PerTeiOutDac
    Inherits DacBase

#Region " 定数定義 "
    '===================================================================================================================================
    '   定数定義
    '===================================================================================================================================
    Private Const DataVer As Integer = 2005

#End Region

#Region " パブリックメソッド "
    '===================================================================================================================================
    '   パブリックメソッド
    '===================================================================================================================================
#Region " SerectData(Shz8PerTeiOutデータソース取得) "
    ''' --------------------------------------------------------------------------------------------------
    ''' <summary>
    '''     Shz8PerTeiOutデータソース取得処理</summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>Shz8PerTeiOutResultData</returns>
    ''' <remarks>
    ''' Shz8PerTeiOutDataSetからDataSetを作成する 
    ''' </remarks>
    ''' <hitory>
    ''' </history>
    ''' --------------------------------------------------------------------------------------------------
    '''
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) As Shz8PerTeiOutResultData
        '還付申告書（地方税申告書）DataSet作成
        Dim teiOutData As New Shz8PerTeiOutResultData

        '---------------------------------------------------------------------------------------------
        '事務所情報ヘッダーデータ
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzKomonsakiInfo = New ShzKomonsakiInfoData
        ' Every block below follows the same two steps: it assigns a new empty typed DataSet to
        ' the property, then merges the lookup result into it. Because the property is set before
        ' the lookup runs, a section for which the client has no rows is still an empty DataSet of
        ' the right type. userContext and its Komonsaki must both be set, since every block
        ' dereferences them to get JimushoID and NaibuID.
        teiOutData.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '顧問先決算担当者情報ヘッダーデータ
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzKomonsakiKeiriTantoshaInfo = New ShzKomonsakiKeiriTantoshaData
        ' No connection or transaction is shared across these lookups, because each call passes
        ' Nothing for both. In Shz8perShinkokushoKaniDac, whose code follows, that takes the
        ' ExecSelect overload without a connection, so every table is read on its own rather than
        ' inside one caller-supplied transaction.
        teiOutData.ShzKomonsakiKeiriTantoshaInfo.Merge(New ShzKomonsakiKeiriTantoshaDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))


        '---------------------------------------------------------------------------------------------
        '消費税基本
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzBase = New ShzBaseData
        ' DataVer (2005) goes to every lookup as the data-version argument, so all sections are
        ' read with the same value. Changing the constant changes it for every table at once.
        teiOutData.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8%)(総括表)
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
        ' The general-method and simplified-method returns are both loaded here and in the next
        ' block. Nothing checks which one applies to the client, so the container carries both and
        ' the consumer must pick.
        teiOutData.Shz8perShinkokushoIppan.Merge(New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(簡易用)(8%)(総括表)
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
        ' Shz8perShinkokushoKaniDac.SelectInfo builds its query from the columns of a new
        ' Shz8perShinkokushoKaniData and passes @JimushoID and @NaibuID as parameters. What merges
        ' here is therefore the result set that the query returns for this client from
        ' T_Shz8perShinkokushoKani.
        teiOutData.Shz8perShinkokushoKani.Merge(New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8%)(付表１)
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
        ' The attached-form sections (1, 2 and 2-2 for the general method, 4, 5 and 5-2 for the
        ' simplified method) are each read through their own Dac with the same key pair. None is
        ' skipped based on the client's method.
        teiOutData.Shz8perFhyo1Ippan.Merge(New Shz8perFhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8%)(付表２)
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
        teiOutData.Shz8perFhyo2Ippan.Merge(New Shz8perFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8%)(付表２－２)
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
        ' The property is spelled Shz8perFhyo22Ippan, but its Data and Dac classes are
        ' Shz8perFhyo2_2IppanData and Shz8perFhyo2_2IppanDac. A text search for one spelling will
        ' not find the other.
        teiOutData.Shz8perFhyo22Ippan.Merge(New Shz8perFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(簡易用)(8%)(付表４)
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
        teiOutData.Shz8perFhyo4Kani.Merge(New Shz8perFhyo4KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(簡易用)(8%)(付表５)
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
        teiOutData.Shz8perFhyo5Kani.Merge(New Shz8perFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(簡易用)(8%)(付表５－２)
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData
        ' The naming difference repeats here: Shz8perFhyo52Kani is backed by
        ' Shz8perFhyo5_2KaniData and Shz8perFhyo5_2KaniDac.
        teiOutData.Shz8perFhyo52Kani.Merge(New Shz8perFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '還付申告書（地方税申告書）付表1－1
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzKanpuMeisaisho = New ShzKanpuMeisaishoData
        ' The four refund-related sections from here to ShzKanpuYushutsu are loaded on every call,
        ' with no check on whether a refund applies. They use the same office ID, internal ID and
        ' DataVer as every other block.
        teiOutData.ShzKanpuMeisaisho.Merge(New ShzKanpuMeisaishoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '還付申告書（地方税申告書）付表1－2「還付額の計算書」
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzKanpuShisan = New ShzKanpuShisanData
        teiOutData.ShzKanpuShisan.Merge(New ShzKanpuShisanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '還付申告書（地方税申告書）付表1－3「仕入控除税額の計算書」
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
        ' Like the other refund sections, this lookup is independent of the rest. Removing or
        ' reordering any of these four blocks affects only its own property.
        teiOutData.ShzKanpuShiireKingaku.Merge(New ShzKanpuShiireKingakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '還付申告書（地方税申告書）付表1－4
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzKanpuYushutsu = New ShzKanpuYushutsuData
        teiOutData.ShzKanpuYushutsu.Merge(New ShzKanpuYushutsuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税 ShzJigyoKazei
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzJigyoKazei = New ShzJigyoKazeiData
        ' The unprefixed Shz tables start here. They sit alongside the Shz8per and ShzV272 tables
        ' loaded later, and each prefix has its own Data and Dac classes. A column change in one
        ' family therefore has to be made in that family's classes and is not picked up by the
        ' others.
        teiOutData.ShzJigyoKazei.Merge(New ShzJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税 ShzNogyoKazei
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzNogyoKazei = New ShzNogyoKazeiData
        teiOutData.ShzNogyoKazei.Merge(New ShzNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税 ShzFudosanKazei
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzFudosanKazei = New ShzFudosanKazeiData
        teiOutData.ShzFudosanKazei.Merge(New ShzFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税 ShzKazeiUriage
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzKazeiUriage = New ShzKazeiUriageData
        ' ShzKazeiUriage and ShzKazeiShiire are separate tables, each with its own Dac. This
        ' method only loads them and does no arithmetic across them.
        teiOutData.ShzKazeiUriage.Merge(New ShzKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税 ShzKazeiShiire
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzKazeiShiire = New ShzKazeiShiireData
        teiOutData.ShzKazeiShiire.Merge(New ShzKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税 ShzShiireKojo
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzShiireKojo = New ShzShiireKojoData
        ' ShzShiireKojo and ShzShiireKojoHojin are distinct tables and properties. Both are always
        ' loaded, and nothing here combines or chooses between them.
        teiOutData.ShzShiireKojo.Merge(New ShzShiireKojoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税 ShzShiireKojoHojin
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzShiireKojoHojin = New ShzShiireKojoHojinData
        teiOutData.ShzShiireKojoHojin.Merge(New ShzShiireKojoHojinDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税 ShzShisanJokyo
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzShisanJokyo = New ShzShisanJokyoData
        ' ShzShisanJokyo is read the same way as the other sections, with the same key pair and
        ' data version.
        teiOutData.ShzShisanJokyo.Merge(New ShzShisanJokyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzShinkokushoIppan = New ShzShinkokushoIppanData
        ' ShzShinkokushoIppan is the general return without the 8% prefix. It is loaded next to
        ' Shz8perShinkokushoIppan from earlier, and the two are separate properties backed by
        ' separate tables.
        teiOutData.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8％)(付表３－１）   新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書|
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8PerJigyoKazei = New Shz8perJigyoKazeiData
        ' The property is named Shz8PerJigyoKazei with a capital P, while its Data and Dac classes
        ' use Shz8per. VB resolves the member regardless of case, but case-sensitive searches and
        ' other languages do not.
        teiOutData.Shz8PerJigyoKazei.Merge(New Shz8perJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8％)(付表３－３）   新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書|
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perNogyoKazei = New Shz8perNogyoKazeiData
        ' These 8% attached-form tables have the same name endings (JigyoKazei, NogyoKazei,
        ' FudosanKazei, KazeiUriage, KazeiShiire) as the unprefixed set loaded earlier. Each has
        ' its own property, Data class and Dac.
        teiOutData.Shz8perNogyoKazei.Merge(New Shz8perNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8％)(付表３－５）   新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書|
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perFudosanKazei = New Shz8perFudosanKazeiData
        teiOutData.Shz8perFudosanKazei.Merge(New Shz8perFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8％)(付表４－１）   新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書|
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perKazeiUriage = New Shz8perKazeiUriageData
        ' Each of these 8% sections is merged into its own new DataSet. Rows from the unprefixed
        ' tables with the same name ending are never mixed in.
        teiOutData.Shz8perKazeiUriage.Merge(New Shz8perKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(8％)(付表４－３）   新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書|
        '---------------------------------------------------------------------------------------------
        teiOutData.Shz8perKazeiShiire = New Shz8perKazeiShiireData
        teiOutData.Shz8perKazeiShiire.Merge(New Shz8perKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '消費税申告書(一般用)(旧5％)(付表３－１）　新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzV272JigyoKazei = New ShzV272JigyoKazeiData
        ' The ShzV272 blocks repeat the same five name endings under a third prefix. Each is a
        ' separate table read with the same office ID, internal ID and DataVer as the Shz8per and
        ' unprefixed families.
        teiOutData.ShzV272JigyoKazei.Merge(New ShzV272JigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(旧5％)(付表３－３）　新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzV272NogyoKazei = New ShzV272NogyoKazeiData
        teiOutData.ShzV272NogyoKazei.Merge(New ShzV272NogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(旧5％)(付表３－５）　新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzV272FudosanKazei = New ShzV272FudosanKazeiData
        ' The V272 sections follow the same create-then-merge pattern, so an empty result still
        ' leaves a typed, empty DataSet on the property.
        teiOutData.ShzV272FudosanKazei.Merge(New ShzV272FudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(旧5％)(付表４－１）　新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzV272KazeiUriage = New ShzV272KazeiUriageData
        teiOutData.ShzV272KazeiUriage.Merge(New ShzV272KazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        '---------------------------------------------------------------------------------------------
        '消費税申告書(一般用)(旧5％)(付表４－３）　新たな事業を開始した課税期間の、その日から３カ月以内に提出される申告書
        '---------------------------------------------------------------------------------------------
        teiOutData.ShzV272KazeiShiire = New ShzV272KazeiShiireData
        teiOutData.ShzV272KazeiShiire.Merge(New ShzV272KazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

        ' Every property assigned above is set when this returns, but no section is checked for
        ' rows. A consumer must handle empty tables itself.
        Return teiOutData
    End Function
#End Region
#End Region

End Class
