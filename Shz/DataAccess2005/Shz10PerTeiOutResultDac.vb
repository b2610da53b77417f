' Gathers the form datasets for one client into a single Shz10PerTeiOutResultData and writes one
' return form back. SelectData asks 45 ShzDacInterface implementations for their rows, using the
' user's JimushoID and the client's NaibuID. It then merges each result into the dataset keyed by
' that DAC's TypeDataSetId. DeleteInsertData picks the Kani or Ippan return DAC from the client's
' KazeiKbn and replaces that form's rows in one transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data.SqlClient

''' <summary>
''' 電子申告書一式を取得する処理を行う Shz10PerTeiOutResultDac の概要説明です。
''' </summary>
''' <remarks></remarks>
Public Class Shz10PerTeiOutResultDac
    Inherits Framework.DataAccess.DacBase

    ''' <summary>
    ''' Passed as DataVersion to every DAC call in this class.
    ''' </summary>
    Private Const DataVer As Integer = 2005

    Public Function SelectData(ByVal userContext As UserContextData) As Shz10PerTeiOutResultData
        Dim retData As New Shz10PerTeiOutResultData
        ' The capacity matches the 45 DACs added below.
        Dim daclist As New List(Of ShzDacInterface)(45)

        daclist.Add(New ShzKomonsakiInfoDac)
        daclist.Add(New ShzKomonsakiKeiriTantoshaDac)
        daclist.Add(New ShzBaseDac)
        daclist.Add(New ShzKanpuMeisaishoDac)
        daclist.Add(New ShzKanpuShisanDac)
        daclist.Add(New ShzKanpuShiireKingakuDac)
        daclist.Add(New ShzKanpuYushutsuDac)

        daclist.Add(New Shz8perFhyo4KaniDac)
        daclist.Add(New Shz8perJigyoKazeiDac)
        daclist.Add(New Shz8perNogyoKazeiDac)
        daclist.Add(New Shz8perFudosanKazeiDac)
        daclist.Add(New Shz8perKazeiUriageDac)
        daclist.Add(New Shz8perKazeiShiireDac)

        daclist.Add(New Shz6ShuFhyo5KaniDac)
        daclist.Add(New Shz6ShuFhyo5_2KaniDac)
        daclist.Add(New Shz6ShuShinkokushoKaniDac)

        daclist.Add(New ShzV272Fhyo1IppanDac)
        daclist.Add(New ShzV272Fhyo2IppanDac)
        daclist.Add(New ShzV272Fhyo2_2IppanDac)
        daclist.Add(New ShzV272ShinkokushoIppanDac)
        daclist.Add(New ShzV272TokuKazeiShiireDac)
        daclist.Add(New ShzV272JigyoKazeiDac)
        daclist.Add(New ShzV272NogyoKazeiDac)
        daclist.Add(New ShzV272FudosanKazeiDac)
        daclist.Add(New ShzV272KazeiUriageDac)
        daclist.Add(New ShzV272KazeiShiireDac)

        daclist.Add(New Shz10PerT05x01xDac)
        daclist.Add(New Shz10PerT05x02xDac)
        daclist.Add(New Shz10PerT05x03xDac)

        daclist.Add(New Shz10PerFhyo1_1IppanDac)
        daclist.Add(New Shz10PerFhyo1_2IppanDac)
        daclist.Add(New Shz10PerFhyo2_1IppanDac)
        daclist.Add(New Shz10PerFhyo2_2IppanDac)
        daclist.Add(New Shz10PerShinkokushoIppanDac)
        daclist.Add(New Shz10PerKazeihyojunDac)
        daclist.Add(New Shz10PerFhyo4_1KaniDac)
        daclist.Add(New Shz10PerFhyo4_2KaniDac)
        daclist.Add(New Shz10PerFhyo5_1KaniDac)
        daclist.Add(New Shz10PerFhyo5_2KaniDac)
        daclist.Add(New Shz10PerShinkokushoKaniDac)
        daclist.Add(New Shz10PerKazeiJigyoDac)
        daclist.Add(New Shz10PerKazeiNogyoDac)
        daclist.Add(New Shz10PerKazeiFudosanDac)
        daclist.Add(New Shz10PerKazeiUriageDac)
        daclist.Add(New Shz10PerKazeiShiireDac)

        For Each dac As ShzDacInterface In daclist
            ' Each select runs on its own connection, not in one shared transaction. FindDataSet
            ' must return a dataset for every TypeDataSetId, or the Merge call has nothing to
            ' merge into.
            retData.FindDataSet(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , DataVer))
        Next

        daclist = Nothing

        Return retData
    End Function

    Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal data As Shz10PerTeiOutResultData)
        Dim dac As ShzDacInterface    'dac作成時の簡易版・一般版で変更
        ' Only the first row of M_CmmKomonsakiInfo is checked. KazeiKbn "1" selects the Kani
        ' return, and any other value selects the Ippan one.
        If data.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") Then    '簡易課税
            dac = New Shz10PerShinkokushoKaniDac

        Else
            dac = New Shz10PerShinkokushoIppanDac
        End If

        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()

            ' Delete and insert share one transaction and commit together. If either throws, the
            ' transaction is disposed without a commit and rolls back, leaving the old rows in
            ' place.
            Using trans As SqlTransaction = con.BeginTransaction
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, DataVer)
                ' Only the chosen return form's dataset is written; the other datasets in data are
                ' not saved here.
                dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(dac.TypeDataSetId), con, trans, DataVer)
                dac = Nothing
                trans.Commit()
            End Using
        End Using
    End Sub

End Class
