' Builds the result dataset for one report by running a fixed list of table DACs in order. Each
' DAC selects by the current user's office ID and client internal ID with data year 2005. Each
' result is merged into the sub-dataset that ShzVR051TeiOutResultData returns for the DAC's
' TypeDataSetId. No connection or transaction is passed, so each select runs through its DAC's own
' non-transactional path.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class ShzVR051TeiOutResultDac
    Inherits Framework.DataAccess.DacBase

#Region "定数宣言"
    ''' <summary>データバージョン</summary>
    Private Const DataVer As Integer = 2005
#End Region

#Region "SELECT"
    ''' <summary>
    ''' データベースからデータを取得する
    ''' </summary>
    ''' <category>データ取得</category>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>データセット</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ShzVR051TeiOutResultData
        '15200 データセット作成
        Dim resultDataSet As New ShzVR051TeiOutResultData()
        '16000 各DACを実行

        '対象とする帳票を行うDACの配列を作成
        '（帳票中のデータで、複数テーブルを持つデータもその分のDACを追加しておくこと）
        Dim dacs As New List(Of ShzDacInterface)(45)
        ' The capacity of 45 is only an initial size; the list holds more entries than that and
        ' grows as needed. Every DAC added here needs a dataset in ShzVR051TeiOutResultData under
        ' its TypeDataSetId for the merge below to have a target.
        dacs.Add(New ShzKomonsakiInfoDac())
        dacs.Add(New ShzKomonsakiKeiriTantoshaDac())

        dacs.Add(New ShzBaseDac())

        dacs.Add(New ShzKanpuMeisaishoDac())
        dacs.Add(New ShzKanpuShisanDac())
        dacs.Add(New ShzKanpuShiireKingakuDac())
        dacs.Add(New ShzKanpuYushutsuDac())

        dacs.Add(New Shz8perFhyo4KaniDac())
        dacs.Add(New Shz8perJigyoKazeiDac())
        dacs.Add(New Shz8perNogyoKazeiDac())
        dacs.Add(New Shz8perFudosanKazeiDac())
        dacs.Add(New Shz8perKazeiUriageDac())
        dacs.Add(New Shz8perKazeiShiireDac())

        dacs.Add(New Shz6ShuFhyo5KaniDac())
        dacs.Add(New Shz6ShuFhyo5_2KaniDac())
        dacs.Add(New Shz6ShuShinkokushoKaniDac())

        dacs.Add(New ShzV272Fhyo1IppanDac())
        dacs.Add(New ShzV272Fhyo2IppanDac())
        dacs.Add(New ShzV272Fhyo2_2IppanDac())
        dacs.Add(New ShzV272ShinkokushoIppanDac())
        dacs.Add(New ShzV272TokuKazeiShiireDac())
        dacs.Add(New ShzV272JigyoKazeiDac())
        dacs.Add(New ShzV272NogyoKazeiDac())
        dacs.Add(New ShzV272FudosanKazeiDac())
        dacs.Add(New ShzV272KazeiUriageDac())
        dacs.Add(New ShzV272KazeiShiireDac())

        dacs.Add(New Shz10PerT05x01xDac())
        dacs.Add(New Shz10PerT05x02xDac())
        dacs.Add(New Shz10PerT05x03xDac())
        dacs.Add(New Shz10PerFhyo1_1IppanDac())
        dacs.Add(New Shz10PerFhyo1_2IppanDac())
        dacs.Add(New Shz10PerFhyo2_1IppanDac())
        dacs.Add(New Shz10PerFhyo2_2IppanDac())
        dacs.Add(New Shz10PerShinkokushoIppanDac())
        dacs.Add(New Shz10PerKazeihyojunDac())
        dacs.Add(New Shz10PerFhyo4_1KaniDac())
        dacs.Add(New Shz10PerFhyo4_2KaniDac())
        dacs.Add(New Shz10PerFhyo5_1KaniDac())
        dacs.Add(New Shz10PerFhyo5_2KaniDac())
        dacs.Add(New Shz10PerShinkokushoKaniDac())

        dacs.Add(New Shz10PerKazeiJigyoDac())
        dacs.Add(New Shz10PerKazeiNogyoDac())
        dacs.Add(New Shz10PerKazeiFudosanDac())
        dacs.Add(New Shz10PerKazeiUriageDac())
        dacs.Add(New Shz10PerKazeiShiireDac())

        dacs.Add(New ShzVR030Fhyo1_3IppanDac())
        dacs.Add(New ShzVR030Fhyo2_1IppanDac())
        dacs.Add(New ShzVR030Fhyo2_2IppanDac())
        dacs.Add(New ShzVR030Fhyo2_3IppanDac())
        dacs.Add(New ShzVR030Fhyo4_3KaniDac())
        dacs.Add(New ShzVR030Fhyo5_3KaniDac())

        dacs.Add(New ShzVR051ShinkokushoIppanDac())
        ' The DAC for the simplified-return table defined in ShzVR051ShinkokushoKaniDac.vb is
        ' queried here alongside the others.
        dacs.Add(New ShzVR051ShinkokushoKaniDac())
        dacs.Add(New ShzVR051Fhyo2_1IppanDac())
        dacs.Add(New ShzVR051Fhyo2_2IppanDac())
        dacs.Add(New ShzVR051Fhyo2_3IppanDac())
        dacs.Add(New ShzVR051Fhyo6xDac())

        dacs.Add(New ShzVR060KazeiJigyoDac())
        dacs.Add(New ShzVR060KazeiNogyoDac())
        dacs.Add(New ShzVR060KazeiFudosanDac())
        dacs.Add(New ShzVR060KazeiUriageDac())
        dacs.Add(New ShzVR060KazeiShiireDac())

        Dim dac As ShzDacInterface
        For Each dac In dacs
            ' DataVer, 2005, fills the DataVersion argument, and the two Nothing arguments select
            ' the connectionless overloads. A DAC with no matching data returns an empty table, so
            ' its merge adds no rows.
            resultDataSet.FindDataSet(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        Next


        dacs = Nothing

        ' データセットを返す
        Return resultDataSet
    End Function


#End Region
End Class
