' Builds one untyped DataSet for the JimushoID and NaibuID in the user context and wraps it in
' ShzNofushoOutResultData. The DataSet holds the first table returned by each of thirteen DACs'
' SelectInfo, read with data version 2005.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient


''' <summary>
''' 納付書アウトデータアクセス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.1.0")>
Public Class ShzNofushoOutDac
	Inherits Framework.DataAccess.DacBase
	
	''' <summary>
	''' データの取得
	''' </summary>
	''' <param name="userContext">UserContextData</param>
	''' <returns>UserContextData</returns>
	''' <remarks></remarks>
	Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) _
	 As ShzNofushoOutResultData
		Try
			Dim dacList As New ArrayList
			Dim NofushoOutDs As DataSet = New DataSet
			
			Dim JimushoID As String = userContext.JimushoID
			
			Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
			
			Dim DataVersion As Integer = 2005
			
			Dim tmpDs As DataSet
			
			Dim tmpTable As DataTable
			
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
			'複数税率一般（平成26年4月以降)
			dacList.Add(New Shz10PerShinkokushoIppanDac)
			'複数税率簡易（平成26年4月以降)
			dacList.Add(New Shz10PerShinkokushoKaniDac)
			'国際運輸
			dacList.Add(New ShzVR051ShinkokushoIppanDac)
			'国際運輸
			dacList.Add(New ShzVR051ShinkokushoKaniDac)
			Dim Dac As ShzDacInterface
			For Each Dac In dacList
				' A result that is Nothing or has no tables is skipped, and any tables after the
				' first are left out.
				tmpDs = Dac.SelectInfo(JimushoID, NaibuID, Nothing, Nothing, DataVersion)
				If Not IsNothing(tmpDs) AndAlso tmpDs.Tables.Count > 0 Then
					' The table is copied because a DataTable can belong to only one DataSet;
					' adding a table whose name is already present makes Tables.Add throw.
					tmpTable = tmpDs.Tables(0).Copy
					NofushoOutDs.Tables.Add(tmpTable)
				End If
			Next
			
			Dim resultData As New ShzNofushoOutResultData
			resultData.ShzNofushoOutData = NofushoOutDs
			
			Return resultData
		Catch ex As Exception
			Throw ex
		End Try
	End Function
	
	
End Class
