' Loads and saves the group of consumption-tax tables behind one sheet for the client chosen in
' the user context, always using data version 2005. The two Select functions build a
' Shz8PerYoshikiSelectResultData by creating each typed DataSet and merging into it what the
' matching Dac's SelectInfo returns for the context's JimushoID and Komonsaki.NaibuID. The two
' DeleteInsert subs write such a result back. They open one connection to "Pap05DB" and start one
' transaction. Then, for each Dac in a list, they delete the client's rows and insert the rows
' that the result holds under that Dac's TypeDataSetId. SelectData and DeleteInsertData cover only
' the base tables, while the Convert pair covers the wider set of form and calculation tables.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Shz8PerYoshikiSelectResultのDacクラス
''' </summary>
<ClassVersion("10.1.0")>
Public Class Shz8PerYoshikiSelectResultDac
  Inherits DacBase

  ''' <summary>
  ''' Passed as the data version to every select, delete and insert in this class, so all reads and
  ''' writes here go through the same version.
  ''' </summary>
  Private Const DataVer As Integer = 2005

  ''' <summary>
  ''' シートを構成するDataSetを取得する
  ''' </summary>
  Public Function SelectData(userContext As UserContextData) As Shz8PerYoshikiSelectResultData
    ' Fills only ShzKomonsakiInfo and ShzBase in the result; no other DataSet is loaded here.
    Try
      Dim data As New Shz8PerYoshikiSelectResultData

      ' Each table gets a fresh typed DataSet and the Dac's result is merged into it, so the
      ' property holds the typed class even though SelectInfo is declared to return a plain
      ' DataSet.
      data.ShzKomonsakiInfo = New ShzKomonsakiInfoData
      ' Passing Nothing for con and trans runs the select outside any transaction; in ShzBaseDac
      ' this picks the ExecSelect overload that takes no connection.
      data.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.ShzBase = New ShzBaseData
      ' ShzBaseDac.SelectInfo takes con and trans as optional parameters, so the version is passed
      ' by name and both default to Nothing.
      data.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, DataVersion:=DataVer))

      Return data
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Loads ShzKomonsakiInfo, ShzBase and every table that DeleteInsertConvertData writes, so a
  ''' result read here can be handed back to that sub for saving.
  ''' </summary>
  Public Function SelectConvertData(userContext As UserContextData) As Shz8PerYoshikiSelectResultData
    Try
      Dim data As New Shz8PerYoshikiSelectResultData

      data.ShzKomonsakiInfo = New ShzKomonsakiInfoData
      data.ShzKomonsakiInfo.Merge(New ShzKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.ShzBase = New ShzBaseData
      data.ShzBase.Merge(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, DataVersion:=DataVer))

      data.ShzFhyo2Ippan = New ShzFhyo2IppanData
      data.ShzFhyo2Ippan.Merge(New ShzFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
      data.Shz8perFhyo2Ippan.Merge(New Shz8perFhyo2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
      data.Shz8perFhyo22Ippan.Merge(New Shz8perFhyo2_2IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.ShzFhyo5Kani = New ShzFhyo5KaniData
      data.ShzFhyo5Kani.Merge(New ShzFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
      data.Shz8perFhyo5Kani.Merge(New Shz8perFhyo5KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData
      data.Shz8perFhyo52Kani.Merge(New Shz8perFhyo5_2KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.ShzShinkokushoIppan = New ShzShinkokushoIppanData
      data.ShzShinkokushoIppan.Merge(New ShzShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.ShzShinkokushoKani = New ShzShinkokushoKaniData
      data.ShzShinkokushoKani.Merge(New ShzShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
      data.Shz8perShinkokushoIppan.Merge(New Shz8perShinkokushoIppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
      data.Shz8perShinkokushoKani.Merge(New Shz8perShinkokushoKaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      ' ShzKanpuShiireKingaku, ShzShiireKojo and ShzShiireKojoHojin are read here but are not in
      ' DeleteInsertConvertData's list, so changes made to them are not saved by that sub.
      data.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
      data.ShzKanpuShiireKingaku.Merge(New ShzKanpuShiireKingakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.ShzJigyoKazei = New ShzJigyoKazeiData
      data.ShzJigyoKazei.Merge(New ShzJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.ShzNogyoKazei = New ShzNogyoKazeiData
      data.ShzNogyoKazei.Merge(New ShzNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.ShzFudosanKazei = New ShzFudosanKazeiData
      data.ShzFudosanKazei.Merge(New ShzFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.ShzKazeiUriage = New ShzKazeiUriageData
      data.ShzKazeiUriage.Merge(New ShzKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.ShzKazeiShiire = New ShzKazeiShiireData
      data.ShzKazeiShiire.Merge(New ShzKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.ShzShiireKojo = New ShzShiireKojoData
      data.ShzShiireKojo.Merge(New ShzShiireKojoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.ShzShiireKojoHojin = New ShzShiireKojoHojinData
      data.ShzShiireKojoHojin.Merge(New ShzShiireKojoHojinDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
      data.Shz8perFhyo1Ippan.Merge(New Shz8perFhyo1IppanDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
      data.Shz8perFhyo4Kani.Merge(New Shz8perFhyo4KaniDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      data.Shz8perJigyoKazei = New Shz8perJigyoKazeiData
      data.Shz8perJigyoKazei.Merge(New Shz8perJigyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perNogyoKazei = New Shz8perNogyoKazeiData
      data.Shz8perNogyoKazei.Merge(New Shz8perNogyoKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perFudosanKazei = New Shz8perFudosanKazeiData
      data.Shz8perFudosanKazei.Merge(New Shz8perFudosanKazeiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perKazeiUriage = New Shz8perKazeiUriageData
      data.Shz8perKazeiUriage.Merge(New Shz8perKazeiUriageDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
      data.Shz8perKazeiShiire = New Shz8perKazeiShiireData
      data.Shz8perKazeiShiire.Merge(New Shz8perKazeiShiireDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))

      Return data
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Replaces the client's ShzBase rows with those in data; ShzBaseDac is the only Dac in its list.
  ''' </summary>
  Public Sub DeleteInsertData(userContext As UserContextData, data As Shz8PerYoshikiSelectResultData)
    Try

      ' One connection and one transaction are shared by every delete and insert below, so either
      ' all of the changes commit or none do.
      Using con As SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
        con.Open()
        Dim trans As SqlTransaction = con.BeginTransaction()

        Try
          ' 処理対象の申告単位を指定するテーブル
          Dim dacList As New ArrayList
          With dacList
            .Add(New ShzBaseDac)
          End With
          ' For each Dac the delete by JimushoID and NaibuID comes first, so the insert that
          ' follows replaces the client's rows instead of adding to them. The rows come from
          ' data.FindDataSet with the Dac's TypeDataSetId, which for ShzBaseDac is "ShzBaseData".
          For Each dac As ShzDacInterface In dacList
            dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con:=con, trans:=trans, DataVersion:=DataVer)
            ' The context's keys are passed again; in ShzBaseDac.InsertInfo they overwrite each
            ' row's JimushoID and NaibuID, so rows are saved under the current client whatever
            ' keys they carry.
            dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(dac.TypeDataSetId), con:=con, trans:=trans, dataVersion:=DataVer)
          Next
          ' Commits only after every Dac in the list has deleted and inserted.
          trans.Commit()
        Catch ex As Exception
          ' A failure in any delete or insert rolls back all earlier ones in the loop before the
          ' exception is rethrown.
          trans.Rollback()
          Throw ex
        Finally
          If con IsNot Nothing Then con.Close()
        End Try

      End Using

    Catch ex As SqlException
      Throw ex
    Finally
    End Try
  End Sub

  ''' <summary>
  ''' Writes back 22 tables in one transaction, each replaced by a delete for the client's keys
  ''' followed by an insert of the rows held in data.
  ''' </summary>
  Public Sub DeleteInsertConvertData(userContext As UserContextData, data As Shz8PerYoshikiSelectResultData)
    Try
      Using con As SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
        con.Open()
        Dim trans As SqlTransaction = con.BeginTransaction()

        Try
          ' 処理対象の申告単位を指定するテーブル
          Dim dacList As New ArrayList
          ' List order is the order in which the delete-then-insert pairs run; each table is fully
          ' replaced before the next one is touched.
          With dacList
            ' 8PerFhyo2による上書き
            .Add(New ShzFhyo2IppanDac)
            .Add(New Shz8perFhyo2IppanDac)
            .Add(New Shz8perFhyo2_2IppanDac)
            ' 8PerFhyo5による上書き
            .Add(New ShzFhyo5KaniDac)
            .Add(New Shz8perFhyo5KaniDac)
            .Add(New Shz8perFhyo5_2KaniDac)
            ' 8PerShinkokushoによる上書き
            .Add(New ShzShinkokushoIppanDac)
            .Add(New ShzShinkokushoKaniDac)
            .Add(New Shz8perShinkokushoIppanDac)
            .Add(New Shz8perShinkokushoKaniDac)
            ' 8PerFhyo1.
            .Add(New Shz8perFhyo1IppanDac)
            ' 8PerFhyo4.
            .Add(New Shz8perFhyo4KaniDac)
            ' 計算まわり（8PerFhyo1,4, 8PerShinkokushoで使用）
            .Add(New ShzJigyoKazeiDac)
            .Add(New ShzNogyoKazeiDac)
            .Add(New ShzFudosanKazeiDac)
            .Add(New ShzKazeiUriageDac)
            .Add(New ShzKazeiShiireDac)
            .Add(New Shz8perJigyoKazeiDac)
            .Add(New Shz8perNogyoKazeiDac)
            .Add(New Shz8perFudosanKazeiDac)
            .Add(New Shz8perKazeiUriageDac)
            .Add(New Shz8perKazeiShiireDac)
          End With
          For Each dac As ShzDacInterface In dacList
            dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con:=con, trans:=trans, DataVersion:=DataVer)
            dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataSet(dac.TypeDataSetId), con:=con, trans:=trans, dataVersion:=DataVer)
          Next

          trans.Commit()
        Catch ex As Exception
          trans.Rollback()
          Throw ex
        Finally
          If con IsNot Nothing Then con.Close()
        End Try

      End Using

    Catch ex As SqlException
      Throw ex
    Finally
    End Try
  End Sub

End Class
