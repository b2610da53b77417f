' Loads and saves the table data for the client held in a UserContextData. SelectData asks a fixed
' list of ShzDacInterface DACs for that client's rows at data version 2005. It merges each result
' into the matching sub-dataset of one ShzVR030TeiOutResultData. DeleteInsertData writes back just
' one table's data, picked by the client's KazeiKbn, and replaces it inside a single transaction.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ShzVR030TeiOutResultDac
    Inherits DacBase

    ''' <summary>
    ''' Data version passed to every select, delete and insert in this class.
    ''' </summary>
    Const DataVer As Integer = 2005

    Public Function SelectData(ByVal userContext As UserContextData) As ShzVR030TeiOutResultData

        Dim ret As New ShzVR030TeiOutResultData()
        ' Initial capacity only; the list holds whatever is added below.
        Dim Daclist As New List(Of ShzDacInterface)(45)

        ' Selects run in list order. Merge is called on whatever FindDataSet returns, so each
        ' DAC's TypeDataSetId must name a dataset the result container can find.
        Daclist.Add(New ShzKomonsakiInfoDac())
        Daclist.Add(New ShzKomonsakiKeiriTantoshaDac())
        Daclist.Add(New ShzBaseDac())

        '還付明細書
        Daclist.Add(New ShzKanpuMeisaishoDac())

        '還付金額
        Daclist.Add(New ShzKanpuShisanDac())
        Daclist.Add(New ShzKanpuShiireKingakuDac())
        Daclist.Add(New ShzKanpuYushutsuDac())

        '附表４（簡易）
        Daclist.Add(New Shz8perFhyo4KaniDac())
        '（一）事業
        Daclist.Add(New Shz8perJigyoKazeiDac())
        '８％（国）の（二）農業・（三）不動産
        Daclist.Add(New Shz8perNogyoKazeiDac())
        Daclist.Add(New Shz8perFudosanKazeiDac())
        '（四）売上げ
        Daclist.Add(New Shz8perKazeiUriageDac())
        '（五）仕入れ
        Daclist.Add(New Shz8perKazeiShiireDac())

        '標準 第六号主表 旧　第六号①主表（平18.4.01施行)
        Daclist.Add(New Shz6ShuFhyo5KaniDac())

        ' 標準 第六号（二）主表（簡易課税用) 四半期
        Daclist.Add(New Shz6ShuFhyo5_2KaniDac())

        '標準 第六号相当 四半期
        Daclist.Add(New Shz6ShuShinkokushoKaniDac())

        '一般
        '第１表
        Daclist.Add(New ShzV272Fhyo1IppanDac())

        '第2-1表
        Daclist.Add(New ShzV272Fhyo2IppanDac())

        '第2-2表
        Daclist.Add(New ShzV272Fhyo2_2IppanDac())

        '一般申告書
        Daclist.Add(New ShzV272ShinkokushoIppanDac())

        '特定課税仕入れの戻し税額割合
        Daclist.Add(New ShzV272TokuKazeiShiireDac())

        '附表７（一）
        Daclist.Add(New ShzV272JigyoKazeiDac())
        '附表７（二）農業
        Daclist.Add(New ShzV272NogyoKazeiDac())
        '附表７（三）不動産
        Daclist.Add(New ShzV272FudosanKazeiDac())
        '附表７（四）売上げ
        Daclist.Add(New ShzV272KazeiUriageDac())
        '附表７（五）仕入れ
        Daclist.Add(New ShzV272KazeiShiireDac())

        '簡易
        '一月決算 標準 第六号主表
        Daclist.Add(New Shz10PerT05x01xDac())

        '一月決算 標準 第六号（二）主表
        Daclist.Add(New Shz10PerT05x02xDac())

        '一月決算 標準 第六号（二）主表の2 四半期
        Daclist.Add(New Shz10PerT05x03xDac())

        '国　第１表　（２）
        Daclist.Add(New Shz10PerFhyo1_1IppanDac())
        Daclist.Add(New Shz10PerFhyo1_2IppanDac())

        '国　第２表　四半期
        Daclist.Add(New Shz10PerFhyo2_1IppanDac())

        '国　第２－２表　四半期
        Daclist.Add(New Shz10PerFhyo2_2IppanDac())

        '一般申告書
        Daclist.Add(New Shz10PerShinkokushoIppanDac())

        Daclist.Add(New Shz10PerKazeihyojunDac())

        '附表４（一）
        Daclist.Add(New Shz10PerFhyo4_1KaniDac())

        '附表４（二）
        Daclist.Add(New Shz10PerFhyo4_2KaniDac())

        '附表５（一）
        Daclist.Add(New Shz10PerFhyo5_1KaniDac())
        '附表５（二）
        Daclist.Add(New Shz10PerFhyo5_2KaniDac())

        '申告書
        Daclist.Add(New Shz10PerShinkokushoKaniDac())

        '一般  附表7（一）
        Daclist.Add(New Shz10PerKazeiJigyoDac())
        Daclist.Add(New Shz10PerKazeiNogyoDac())
        Daclist.Add(New Shz10PerKazeiFudosanDac())
        Daclist.Add(New Shz10PerKazeiUriageDac())
        Daclist.Add(New Shz10PerKazeiShiireDac())

        '一般　第１表　（３）
        Daclist.Add(New ShzVR030Fhyo1_3IppanDac())

        '附表２（一）
        Daclist.Add(New ShzVR030Fhyo2_1IppanDac())

        '附表２（二）
        Daclist.Add(New ShzVR030Fhyo2_2IppanDac())

        '附表２（三）
        Daclist.Add(New ShzVR030Fhyo2_3IppanDac())

        '附表４（三）
        Daclist.Add(New ShzVR030Fhyo4_3KaniDac)

        '附表5（三）
        Daclist.Add(New ShzVR030Fhyo5_3KaniDac)

        For Each dac As ShzDacInterface In Daclist
            ' Nothing for the connection and transaction sends each select down the path without a
            ' caller's connection, as ShzVR030Fhyo5_3KaniDac shows.
            ret.FindDataSet(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
        Next
        ' Releases the list reference; ret keeps all the merged data.
        Daclist = Nothing
        Return ret
    End Function

    Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal data As ShzVR030TeiOutResultData)
        Dim oDac As ShzDacInterface
        ' Requires at least one row in M_CmmKomonsakiInfo; KazeiKbn "1" picks the Kani DAC and any
        ' other value picks the Ippan one.
        If data.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") Then
            oDac = New Shz10PerShinkokushoKaniDac()
        Else
            oDac = New Shz10PerShinkokushoIppanDac()
        End If
        ' One connection and one transaction cover both the delete and the insert.
        Using cn As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            cn.Open()
            Using tran As SqlClient.SqlTransaction = cn.BeginTransaction()
                ' The delete comes before the insert, so the stored rows are replaced rather than
                ' added to. The insert reads the sub-dataset found through the same DAC's
                ' TypeDataSetId.
                oDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, cn, tran, DataVer)
                oDac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(oDac.TypeDataSetId), cn, tran, DataVer)
                oDac = Nothing
                ' If anything throws before Commit, leaving the Using blocks disposes the
                ' uncommitted transaction, which rolls the delete back.
                tran.Commit()
                ' Returning inside the Using blocks still disposes the transaction and the
                ' connection.
                Return
            End Using
        End Using
    End Sub

End Class
