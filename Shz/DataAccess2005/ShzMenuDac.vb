' Loads data for userContext.JimushoID and Komonsaki.NaibuID and saves base data for the same key,
' always with data version 2005. SelectData calls four DACs' SelectInfo in turn and merges each
' returned set into a new typed dataset on the result. DeleteInsertData runs a delete followed by
' an insert for each listed DAC inside one transaction on a Pap05DB connection.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient


''' <summary>
''' 消費税メニューデータアクセス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.7.0")>
Public Class ShzMenuDac
	Inherits Framework.DataAccess.DacBase
	
	''' <summary>データバージョン</summary>
	Private Const DataVer As Integer = 2005
	
	''' <summary>
	''' データの取得
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <returns>UserContextData</returns>
	''' <remarks></remarks>
	Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) _
	 As ShzMenuResultData
		Try
			Dim result As New ShzMenuResultData
			Dim ds As DataSet
			
			'納税者情報
			Dim komonsakiInfoDac As New ShzKomonsakiInfoDac
			ds = komonsakiInfoDac.SelectInfo(userContext.JimushoID, _
			 userContext.Komonsaki.NaibuID, CType(Nothing, SqlClient.SqlConnection), _
			 CType(Nothing, SqlClient.SqlTransaction), DataVer)
			result.ShzKomonsakiInfo = New ShzKomonsakiInfoData
			' Each SelectInfo result is merged into a newly created typed dataset, so the result
			' properties hold the typed classes rather than the returned DataSet objects.
			DirectCast(result.ShzKomonsakiInfo, DataSet).Merge(ds)
			
			'基本情報
			Dim baseDac As New ShzBaseDac
			ds = baseDac.SelectInfo(userContext.JimushoID, _
			 userContext.Komonsaki.NaibuID, DataVersion:=DataVer)
			result.ShzBase = New ShzBaseData
			DirectCast(result.ShzBase, DataSet).Merge(ds)
			
			''10%課税一般(平成26年4月1日以降)
			Dim shinkokusho10perIppanDac As New Shz10PerShinkokushoIppanDac
			ds = shinkokusho10perIppanDac.SelectInfo(userContext.JimushoID, _
			 userContext.Komonsaki.NaibuID, DataVersion:=DataVer)
			result.Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
			DirectCast(result.Shz10PerShinkokushoIppan, DataSet).Merge(ds)
			
			''10%課税簡易
			Dim shinkokusho10perKaniDac As New Shz10PerShinkokushoKaniDac
			ds = shinkokusho10perKaniDac.SelectInfo(userContext.JimushoID, _
			 userContext.Komonsaki.NaibuID, DataVersion:=DataVer)
			result.Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
			DirectCast(result.Shz10PerShinkokushoKani, DataSet).Merge(ds)
			
			Return result
		Catch ex As Exception
			Throw ex
		End Try
	End Function
	
	
	''' <summary>
	''' データの登録及び削除(上書き保存)
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <param name="data">登録したいデータを含んだData</param>
	''' <remarks>消費税Dataクラス</remarks>
	Public Sub DeleteInsertData(ByVal userContext As Framework.Data.UserContextData, _
	 ByVal data As ShzBaseData)
		Try
			Using con As SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
				Dim trans As SqlTransaction
				
				con.Open()
				'処理の開始
				trans = con.BeginTransaction
				
				Try
					Dim dacList As New ArrayList
					
					'基本情報の削除・生成
					dacList.Add(New ShzBaseDac)
					
					Dim shzDac As ShzDacInterface
					
					' Only ShzBaseDac is in the list; for each DAC the key's rows are deleted
					' before the data is inserted, so a save replaces what is stored instead of
					' adding to it.
					For Each shzDac In dacList
						shzDac.DeleteInfo(userContext.JimushoID, _
						 userContext.Komonsaki.NaibuID, con, trans, DataVer)
						
						shzDac.InsertInfo(userContext.JimushoID, _
						 userContext.Komonsaki.NaibuID, data, con, trans, DataVer)
					Next
					'確定
					trans.Commit()
				Catch ex As Exception
					' Any failure in the delete or insert undoes the work done on this transaction
					' before the exception is rethrown; the Finally closes the connection either
					' way.
					trans.Rollback()
					Throw ex
				Finally
					If Not con Is Nothing Then
						con.Close()
					End If
				End Try
			End Using
		Catch ex As SqlException
			Throw ex
		End Try
	End Sub
	
End Class
