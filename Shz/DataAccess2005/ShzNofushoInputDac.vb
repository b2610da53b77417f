' Loads thirteen datasets for the JimushoID and NaibuID in the user context and saves the
' ShzNofusho data back, using data version 2005 throughout. SelectData creates one empty typed
' dataset per DAC on the result. For each DAC, it then merges the SelectInfo output into the
' dataset that result.FindDataset returns for the DAC's TypeDataSetId. DeleteInsertData opens a
' Pap05DB connection and, in one transaction, deletes the key's rows and inserts the dataset found
' by the same id lookup, committing only if both succeed.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient


''' <summary>
''' 納付書入力データアクセス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.1.0")>
Public Class ShzNofushoInputDac
	Inherits Framework.DataAccess.DacBase
	
	''' <summary>
	''' データの取得
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <returns>UserContextData</returns>
	''' <remarks></remarks>
	Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) _
	 As ShzNofushoInputResultData
		Try
			Dim result As New ShzNofushoInputResultData
			Dim dacList As New ArrayList
			Dim DataVersion As Integer = 2005
			
			'納付書
			dacList.Add(New ShzNofushoDac)
			
			'消費税申告書一般
			dacList.Add(New ShzShinkokushoIppanDac)
			'消費税申告書簡易
			dacList.Add(New ShzShinkokushoKaniDac)
			'納税者情報
			dacList.Add(New ShzKomonsakiInfoDac)
			'基本情報
			dacList.Add(New ShzBaseDac)
			'8%課税一般
			dacList.Add(New Shz8perShinkokushoIppanDac)
			'8%課税簡易
			dacList.Add(New Shz8perShinkokushoKaniDac)
			'6.3%課税簡易
			dacList.Add(New Shz6ShuShinkokushoKaniDac)
			'国際運輸
			dacList.Add(New ShzV272ShinkokushoIppanDac)
			'複数税率一般(平成26年4月以降)
			dacList.Add(New Shz10PerShinkokushoIppanDac)
			'複数税率簡易(平成26年4月以降)
			dacList.Add(New Shz10PerShinkokushoKaniDac)
			'国際運輸
			dacList.Add(New ShzVR051ShinkokushoIppanDac)
			'国際運輸
			dacList.Add(New ShzVR051ShinkokushoKaniDac)
			'データセットの生成
			With result
				' These must exist before the loop, since each merge goes into whatever
				' FindDataset returns for a DAC's TypeDataSetId.
				.ShzNofushoData = New ShzNofushoData
				.ShzShinkokushoIppanData = New ShzShinkokushoIppanData
				.ShzShinkokushoKaniData = New ShzShinkokushoKaniData
				.ShzKomonsakiInfoData = New ShzKomonsakiInfoData
				.ShzBaseData = New ShzBaseData
				.Shz8perShinkokushoIppanData = New Shz8perShinkokushoIppanData
				.Shz8perShinkokushoKaniData = New Shz8perShinkokushoKaniData
				.Shz6ShuShinkokushoKaniData = New Shz6ShuShinkokushoKaniData
				.ShzV272ShinkokushoIppanData = New ShzV272ShinkokushoIppanData
				.Shz10PerShinkokushoIppanData = New Shz10PerShinkokushoIppanData
				.Shz10PerShinkokushoKaniData = New Shz10PerShinkokushoKaniData
				.ShzVR051ShinkokushoIppanData = New ShzVR051ShinkokushoIppanData
				.ShzVR051ShinkokushoKaniData = New ShzVR051ShinkokushoKaniData
			End With
			
			'データの取得
			Dim dac As ShzDacInterface
			' SelectInfo is called without con or trans; for ShzNofushoDac that takes the
			' connectionless ExecSelect branch.
			For Each dac In dacList
				result.FindDataset(dac.TypeDataSetId).Merge( _
				 dac.SelectInfo(userContext.JimushoID, _
				 userContext.Komonsaki.NaibuID, DataVersion:=DataVersion))
			Next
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
	''' <remarks>納付書入力Dataクラス</remarks>
	Public Sub DeleteInsertData(ByVal userContext As Framework.Data.UserContextData, _
	 ByVal data As ShzNofushoInputResultData)
		Try
			Using con As SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
				Dim trans As SqlTransaction
				
				con.Open()
				'処理の開始
				trans = con.BeginTransaction
				
				Try
					Dim dacList As New ArrayList
					Dim DataVersion As Integer = 2005
					
					'納付書の削除・生成
					dacList.Add(New ShzNofushoDac)
					
					Dim shzDac As ShzDacInterface
					Dim shzDs As DataSet
					
					For Each shzDac In dacList
						shzDac.DeleteInfo(userContext.JimushoID, _
						 userContext.Komonsaki.NaibuID, con, trans, DataVersion)
						
						' The dataset to insert is picked by the DAC's TypeDataSetId,
						' ShzNofushoData for ShzNofushoDac; its InsertInfo then keys every row by
						' the user context's IDs, whatever the rows hold.
						shzDs = data.FindDataset(shzDac.TypeDataSetId)
						shzDac.InsertInfo(userContext.JimushoID, _
						 userContext.Komonsaki.NaibuID, shzDs, con, trans, DataVersion)
					Next
					
					'確定。
					trans.Commit()
				Catch ex As Exception
					' Undoes both the delete and the insert on any failure, then rethrows; the
					' Finally closes the connection either way.
					trans.Rollback()
					Throw ex
				Finally
					If Not con Is Nothing Then
						con.Close()
					End If
				End Try
				
			End Using
		Catch ex As Exception
			Throw ex
		End Try
	End Sub
	
End Class
