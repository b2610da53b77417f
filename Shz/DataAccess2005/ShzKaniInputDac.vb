' Loads a client's consumption-tax input data for one office ID and internal ID from many
' per-table data access objects into one composite ShzCommonResultData, and saves chosen groups of
' those tables back. Each method builds an ArrayList of DAC instances, uses them through
' ShzDacInterface, and pairs each DAC with its dataset by passing the DAC's TypeDataSetId to
' FindDataset on the composite. SelectData merges each DAC's SelectInfo result into that dataset
' without an explicit connection. Each DeleteInsert method opens one connection and one
' transaction, calls DeleteInfo and then InsertInfo for each DAC in list order, and commits once
' at the end. The DataVer constant goes to every read and write. The save methods expect a
' composite whose datasets were filled beforehand, such as the one SelectData returns.
Option Strict On
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data.SqlClient

''' <summary>
''' ShzKaniInputDac の概要の説明です。
''' </summary>
<ClassVersion("11.1.1")> _
Public Class ShzKaniInputDac
	Inherits DacBase
#Region "定数定義"
	''' <summary>
	''' Passed unchanged as the last argument of every SelectInfo, DeleteInfo and InsertInfo call in
	''' this class, so changing it changes the version argument for all tables at once.
	''' </summary>
	Private Const DataVer As Integer = 2005
#End Region

#Region "コンストラクタ"
	''' <summary>
	''' デフォルトコンストラクタです。
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub
#End Region

#Region "メソッド"
	''' <summary>
	''' 検索処理です。
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <returns>共通データセット</returns>
	''' <history>
	''' 	2012/11/29	新規作成
	''' </history>
	Public Function SelectData(ByVal userContext As UserContextData) As ShzCommonResultData
		Try
			' The list holds entries as Object, and the For Each below converts each one to
			' ShzDacInterface. Any type added here must implement that interface, or the loop
			' throws an InvalidCastException when it reaches that entry.
			Dim daclist As New ArrayList()
			Dim data As New ShzCommonResultData()
			Dim jimushoId As String = userContext.JimushoID
			Dim naibuId As Integer = userContext.Komonsaki.NaibuID
			'DACの生成
			With daclist
				.Add(New ShzKomonsakiInfoDac)
				.Add(New ShzKomonsakiKeiriTantoshaDac)
				.Add(New ShzKomonsakiBankDac)
				.Add(New ShzKomonsakiEigyoSeisekiDac)
				.Add(New ShzJigyoKazeiDac)
				.Add(New ShzNogyoKazeiDac)
				.Add(New ShzFudosanKazeiDac)
				.Add(New ShzKazeiUriageDac)
				.Add(New ShzKazeiShiireDac)
				.Add(New ShzShiireKojoDac)
				.Add(New ShzShisanJokyoDac)
				.Add(New ShzFhyo2IppanDac)
				.Add(New ShzFhyo5KaniDac)
				.Add(New ShzShinkokushoKaniDac)
				.Add(New ShzShinkokushoIppanDac)
				.Add(New ShzBaseDac)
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
				.Add(New Shz6ShuFhyo5KaniDac)
				.Add(New Shz6ShuFhyo5_2KaniDac)
				.Add(New Shz6ShuShinkokushoKaniDac)
				.Add(New ShzV272JigyoKazeiDac)
				.Add(New ShzV272NogyoKazeiDac)
				.Add(New ShzV272FudosanKazeiDac)
				.Add(New ShzV272KazeiUriageDac)
				.Add(New ShzV272KazeiShiireDac)
				'２０１１年１０％対応＠start20111220
				.Add(New Shz10PerT05x01xDac)
				.Add(New Shz10PerT05x02xDac)
				.Add(New Shz10PerT05x03xDac)
				.Add(New Shz10PerFhyo4_1KaniDac)
				.Add(New Shz10PerFhyo4_2KaniDac)
				.Add(New Shz10PerFhyo5_1KaniDac)
				.Add(New Shz10PerFhyo5_2KaniDac)
				.Add(New Shz10PerShinkokushoKaniDac)
				.Add(New Shz10PerShinkokushoIppanDac)
				.Add(New Shz10PerKazeihyojunDac)
				.Add(New Shz10PerKazeiJigyoDac)
				.Add(New Shz10PerKazeiNogyoDac)
				.Add(New Shz10PerKazeiFudosanDac)
				.Add(New Shz10PerKazeiUriageDac)
				.Add(New Shz10PerKazeiShiireDac)
				'２０１１年１０％対応＠end20111220
				.Add(New ShzVR030Fhyo4_3KaniDac)
				.Add(New ShzVR030Fhyo5_3KaniDac)
				.Add(New ShzVR051Fhyo6xDac)
				.Add(New ShzVR051ShinkokushoKaniDac)
				.Add(New ShzVR051ShinkokushoIppanDac)
				.Add(New ShzVR060KazeiJigyoDac)
				.Add(New ShzVR060KazeiNogyoDac)
				.Add(New ShzVR060KazeiFudosanDac)
				.Add(New ShzVR060KazeiUriageDac)
				.Add(New ShzVR060KazeiShiireDac)

			End With
			'データセットの初期化
			With data
				' Each composite member gets a fresh empty dataset, one per DAC added above and in
				' the same order. When a DAC is added to the list above, set its matching member
				' here too, because the loop below merges into whatever FindDataset returns for
				' that DAC.
				.ShzKomonsakiInfoData = New ShzKomonsakiInfoData
				.ShzKomonsakiKeiriTantoshaData = New ShzKomonsakiKeiriTantoshaData
				.ShzKomonsakiBankData = New ShzKomonsakiBankData
				.ShzKomonsakiEigyoSeisekiData = New ShzKomonsakiEigyoSeisekiData
				.ShzJigyoKazeiData = New ShzJigyoKazeiData
				.ShzNogyoKazeiData = New ShzNogyoKazeiData
				.ShzFudosanKazeiData = New ShzFudosanKazeiData
				.ShzKazeiUriageData = New ShzKazeiUriageData
				.ShzKazeiShiireData = New ShzKazeiShiireData
				.ShzShiireKojoData = New ShzShiireKojoData
				.ShzShisanJokyoData = New ShzShisanJokyoData
				.ShzFhyo2IppanData = New ShzFhyo2IppanData
				.ShzFhyo5KaniData = New ShzFhyo5KaniData
				.ShzShinkokushoKaniData = New ShzShinkokushoKaniData
				.ShzShinkokushoIppanData = New ShzShinkokushoIppanData
				.ShzBaseData = New ShzBaseData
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
				.Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
				.Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
				.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
				.ShzV272JigyoKazei = New ShzV272JigyoKazeiData
				.ShzV272NogyoKazei = New ShzV272NogyoKazeiData
				.ShzV272FudosanKazei = New ShzV272FudosanKazeiData
				.ShzV272KazeiUriage = New ShzV272KazeiUriageData
				.ShzV272KazeiShiire = New ShzV272KazeiShiireData
				'２０１１年１０％対応＠start20111220
				.Shz10PerT05x01x = New Shz10PerT05x01xData
				.Shz10PerT05x02x = New Shz10PerT05x02xData
				.Shz10PerT05x03x = New Shz10PerT05x03xData
				.Shz10PerFhyo4_1Kani = New Shz10PerFhyo4_1KaniData
				.Shz10PerFhyo4_2Kani = New Shz10PerFhyo4_2KaniData
				.Shz10PerFhyo5_1Kani = New Shz10PerFhyo5_1KaniData
				.Shz10PerFhyo5_2Kani = New Shz10PerFhyo5_2KaniData
				.Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
				.Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
				.Shz10PerKazeihyojun = New Shz10PerKazeihyojunData
				.Shz10PerKazeiJigyo = New Shz10PerKazeiJigyoData
				.Shz10PerKazeiNogyo = New Shz10PerKazeiNogyoData
				.Shz10PerKazeiFudosan = New Shz10PerKazeiFudosanData
				.Shz10PerKazeiUriage = New Shz10PerKazeiUriageData
				.Shz10PerKazeiShiire = New Shz10PerKazeiShiireData
				'２０１１年１０％対応＠end20111220
				.ShzVR030Fhyo4_3Kani = New ShzVR030Fhyo4_3KaniData
				.ShzVR030Fhyo5_3Kani = New ShzVR030Fhyo5_3KaniData
				.ShzVR051Fhyo6 = New ShzVR051Fhyo6xData
				.ShzVR051ShinkokushoKani = New ShzVR051ShinkokushoKaniData
				.ShzVR051ShinkokushoIppan = New ShzVR051ShinkokushoIppanData
				.ShzVR060KazeiJigyo = New ShzVR060KazeiJigyoData
				.ShzVR060KazeiNogyo = New ShzVR060KazeiNogyoData
				.ShzVR060KazeiFudosan = New ShzVR060KazeiFudosanData
				.ShzVR060KazeiUriage = New ShzVR060KazeiUriageData
				.ShzVR060KazeiShiire = New ShzVR060KazeiShiireData
			End With
			' For each DAC, SelectInfo gets the office ID and internal ID from the user context,
			' and Nothing where DeleteInfo and InsertInfo take the connection and transaction, so
			' the reads share no transaction. The result is merged into the composite's dataset
			' for that DAC's TypeDataSetId.
			For Each dac As ShzDacInterface In daclist
				'データの取得
				data.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, DataVer))
			Next
			' Reached only after every DAC in the list has been read and merged; an exception from
			' any DAC stops the loop and nothing is returned.
			Return data
		Catch ex As Exception
			' Any exception from a DAC, FindDataset or Merge reaches the caller with its type
			' unchanged.
			Throw ex
		End Try
	End Function
	''' <summary>
	''' データを削除して保存処理を行います。
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="data">共通データセット</param>
	''' <history>
	''' 	2012/11/29	新規作成
	''' </history>
	Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
		Try
			' One connection and one transaction serve every DAC below, so these eight tables are
			' saved together or, on an error inside the inner Try, not at all. con.Open and
			' BeginTransaction run outside that Try, so a failure there never reaches the
			' rollback.
			Using con As SqlConnection = Connection.Create("Pap05DB")
				con.Open()
				Dim tran As SqlTransaction = con.BeginTransaction
				Try
					Dim daclist As New ArrayList()
					Dim jimushoId As String = userContext.JimushoID
					Dim naibuId As Integer = userContext.Komonsaki.NaibuID
					'DACの生成
					With daclist
						' Only these eight DACs are written. Other datasets in the composite, such
						' as the client information and bank data that SelectData loads, are left
						' untouched by this method.
						.Add(New ShzJigyoKazeiDac)
						.Add(New ShzNogyoKazeiDac)
						.Add(New ShzFudosanKazeiDac)
						.Add(New ShzKazeiUriageDac)
						.Add(New ShzKazeiShiireDac)
						.Add(New ShzShisanJokyoDac)
						.Add(New ShzFhyo5KaniDac)
						.Add(New ShzShinkokushoKaniDac)
					End With
					' Entries run in list order. Each DAC's DeleteInfo runs before its InsertInfo
					' with the same office ID, internal ID, connection and transaction, so a DAC's
					' insert starts only after its delete for that key has succeeded.
					For Each dac As ShzDacInterface In daclist
						'削除する
						dac.DeleteInfo(jimushoId, naibuId, con, tran, DataVer)
						' The rows to insert come from the caller's composite via FindDataset, so
						' the caller must pass a composite that holds a dataset for each DAC in
						' this list.
						dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
					Next
					' Reached only when every delete and insert above has succeeded; nothing the
					' loop wrote is committed before this point.
					tran.Commit()
				Catch ex As Exception
					' Undoes the writes of every DAC already processed. The error is then wrapped
					' in Pap05DBException, with the original as the inner exception, so a
					' SqlException from the loop does not match the outer Catch.
					tran.Rollback()
					'２０１２年２月２９日至急
					Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)

				Finally
					' Runs after either commit or rollback; leaving the Using block then disposes
					' the connection.
					con.Close()
				End Try
			End Using
		Catch ex As SqlException
			' Only SqlExceptions raised outside the inner Try, for example from con.Open or
			' BeginTransaction, arrive here. Exceptions of other types pass this Catch and go
			' straight to the caller.
			Throw ex
		End Try
	End Sub

	''' <summary>
	''' ８％データを削除して保存処理を行います。
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="data">共通データセット</param>
	''' <history>
	''' 	2012/11/29	新規作成
	''' </history>
	Public Sub DeleteInsert8PerData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
		' Uses the same single-transaction delete-then-insert pattern as DeleteInsertData, but
		' with no outer handler and no wrapping. con.Open and BeginTransaction sit outside the
		' Try, so their failures skip the rollback.
		Using con As SqlConnection = Connection.Create("Pap05DB")
			con.Open()
			Dim tran As SqlTransaction = con.BeginTransaction
			Try
				Dim daclist As New ArrayList()

				With daclist
					' Saves the listed Shz8per and ShzV272 tables only. Shz8perFhyo1IppanDac,
					' Shz8perFhyo2IppanDac, Shz8perFhyo2_2IppanDac and Shz8perShinkokushoIppanDac
					' are loaded by SelectData but not written here.
					.Add(New Shz8perFhyo5KaniDac)
					.Add(New Shz8perFhyo5_2KaniDac)
					.Add(New Shz8perFhyo4KaniDac)
					.Add(New Shz8perShinkokushoKaniDac)
					.Add(New Shz8perJigyoKazeiDac)
					.Add(New Shz8perNogyoKazeiDac)
					.Add(New Shz8perFudosanKazeiDac)
					.Add(New Shz8perKazeiUriageDac)
					.Add(New Shz8perKazeiShiireDac)
					.Add(New ShzV272JigyoKazeiDac)
					.Add(New ShzV272NogyoKazeiDac)
					.Add(New ShzV272FudosanKazeiDac)
					.Add(New ShzV272KazeiUriageDac)
					.Add(New ShzV272KazeiShiireDac)
				End With
				' The loop stops at the first DAC that throws, and the Catch rolls back the
				' deletes and inserts of the DACs before it.
				For Each dac As ShzDacInterface In daclist
					dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
					dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
				Next
				tran.Commit()
			Catch ex As Exception
				tran.Rollback()
				' Rethrown unwrapped after the rollback, unlike the Pap05DBException that
				' DeleteInsertData throws.
				Throw ex
			Finally
				con.Close()
			End Try
		End Using
	End Sub

	''' <summary>
	''' ６種（７種）データを削除して保存処理を行います。
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="data">共通データセット</param>
	''' <history>
	''' 	2018/02/12	新規作成
	''' </history>
	Public Sub DeleteInsert6ShuData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
		Using con As SqlConnection = Connection.Create("Pap05DB")
			con.Open()
			Dim tran As SqlTransaction = con.BeginTransaction
			Try
				Dim daclist As New ArrayList()

				With daclist
					' Differs from the DeleteInsert8PerData list by saving Shz6ShuFhyo5KaniDac,
					' Shz6ShuFhyo5_2KaniDac and Shz6ShuShinkokushoKaniDac in place of the matching
					' Shz8per Fhyo5, Fhyo5_2 and Shinkokusho Kani DACs. It matches
					' DeleteInsertV272Data except that ShzBaseDac is not saved.
					.Add(New Shz8perFhyo4KaniDac)
					.Add(New Shz8perJigyoKazeiDac)
					.Add(New Shz8perNogyoKazeiDac)
					.Add(New Shz8perFudosanKazeiDac)
					.Add(New Shz8perKazeiUriageDac)
					.Add(New Shz8perKazeiShiireDac)
					.Add(New Shz6ShuFhyo5KaniDac)
					.Add(New Shz6ShuFhyo5_2KaniDac)
					.Add(New Shz6ShuShinkokushoKaniDac)
					.Add(New ShzV272JigyoKazeiDac)
					.Add(New ShzV272NogyoKazeiDac)
					.Add(New ShzV272FudosanKazeiDac)
					.Add(New ShzV272KazeiUriageDac)
					.Add(New ShzV272KazeiShiireDac)
				End With
				' Each DAC deletes and then inserts before the next one starts, all inside the one
				' transaction opened above.
				For Each dac As ShzDacInterface In daclist
					dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
					dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
				Next
				tran.Commit()
			Catch ex As Exception
				tran.Rollback()
				' The original exception goes to the caller after the rollback, without wrapping.
				Throw ex
			Finally
				con.Close()
			End Try
		End Using
	End Sub
	''' <summary>
	''' Ｖ２７２（Ｖ３１８）データを削除して保存処理を行います。
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="data">共通データセット</param>
	''' <history>
	''' 	2016/02/15	新規作成
	''' </history>
	Public Sub DeleteInsertV272Data(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
		Using con As SqlConnection = Connection.Create("Pap05DB")
			con.Open()
			Dim tran As SqlTransaction = con.BeginTransaction
			Try
				Dim daclist As New ArrayList()

				With daclist
					' Same fourteen DACs as DeleteInsert6ShuData, with ShzBaseDac appended. The
					' base table is deleted and reinserted last, after all the others, inside the
					' same transaction.
					.Add(New Shz8perFhyo4KaniDac)
					.Add(New Shz8perJigyoKazeiDac)
					.Add(New Shz8perNogyoKazeiDac)
					.Add(New Shz8perFudosanKazeiDac)
					.Add(New Shz8perKazeiUriageDac)
					.Add(New Shz8perKazeiShiireDac)
					.Add(New Shz6ShuFhyo5KaniDac)
					.Add(New Shz6ShuFhyo5_2KaniDac)
					.Add(New Shz6ShuShinkokushoKaniDac)
					.Add(New ShzV272JigyoKazeiDac)
					.Add(New ShzV272NogyoKazeiDac)
					.Add(New ShzV272FudosanKazeiDac)
					.Add(New ShzV272KazeiUriageDac)
					.Add(New ShzV272KazeiShiireDac)
					'２０１６年４月２３日追加
					.Add(New ShzBaseDac)
				End With
				' If any DAC, including ShzBaseDac at the end, fails, the rollback also undoes the
				' writes of every DAC before it.
				For Each dac As ShzDacInterface In daclist
					dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
					dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
				Next
				tran.Commit()
			Catch ex As Exception
				tran.Rollback()
				Throw ex
			Finally
				con.Close()
			End Try
		End Using
	End Sub

	''' <summary>
	''' １０％改正簡易データを削除して保存処理を行います。
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="data">共通データセット</param>
	''' <history>
	''' 	2012/11/29	新規作成
	''' </history>
	Public Sub DeleteInsert10PerData(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
		Using con As SqlConnection = Connection.Create("Pap05DB")
			con.Open()
			Dim tran As SqlTransaction = con.BeginTransaction
			Try
				Dim daclist As New ArrayList()

				With daclist
					' ShzBaseDac comes first here, so the base table is written before the
					' Shz10Per tables. Shz10PerShinkokushoIppanDac is loaded by SelectData but not
					' saved by this list.
					.Add(New ShzBaseDac)
					.Add(New Shz10PerT05x01xDac)
					.Add(New Shz10PerT05x02xDac)
					.Add(New Shz10PerT05x03xDac)
					.Add(New Shz10PerFhyo4_1KaniDac)
					.Add(New Shz10PerFhyo4_2KaniDac)
					.Add(New Shz10PerFhyo5_1KaniDac)
					.Add(New Shz10PerFhyo5_2KaniDac)
					.Add(New Shz10PerShinkokushoKaniDac)
					.Add(New Shz10PerKazeihyojunDac)
					.Add(New Shz10PerKazeiJigyoDac)
					.Add(New Shz10PerKazeiNogyoDac)
					.Add(New Shz10PerKazeiFudosanDac)
					.Add(New Shz10PerKazeiUriageDac)
					.Add(New Shz10PerKazeiShiireDac)
				End With
				' Same per-DAC delete then insert order as the other save methods; the single
				' commit below covers all fifteen DACs.
				For Each dac As ShzDacInterface In daclist
					dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
					dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
				Next
				tran.Commit()
			Catch ex As Exception
				tran.Rollback()
				Throw ex
			Finally
				con.Close()
			End Try
		End Using
	End Sub

	''' <summary>
	''' Ｖ12.030データを削除して保存処理を行います。
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="data">共通データセット</param>
	''' <history>
	''' 	2013/02/06	新規作成
	''' </history>
	Public Sub DeleteInsertVR030Data(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
		Using con As SqlConnection = Connection.Create("Pap05DB")
			con.Open()
               Dim tran As SqlTransaction = con.BeginTransaction
               Try
                   Dim daclist As New ArrayList()

                   With daclist
                       ' Same as the DeleteInsert10PerData list, with ShzVR030Fhyo4_3KaniDac and
                       ' ShzVR030Fhyo5_3KaniDac placed right after the Fhyo4_2 and Fhyo5_2 DACs.
                       ' Their position sets only the order of statements inside the one
                       ' transaction.
                       .Add(New ShzBaseDac)
                       .Add(New Shz10PerT05x01xDac)
                       .Add(New Shz10PerT05x02xDac)
                       .Add(New Shz10PerT05x03xDac)
                       .Add(New Shz10PerFhyo4_1KaniDac)
                       .Add(New Shz10PerFhyo4_2KaniDac)
                       .Add(New ShzVR030Fhyo4_3KaniDac)
                       .Add(New Shz10PerFhyo5_1KaniDac)
                       .Add(New Shz10PerFhyo5_2KaniDac)
                       .Add(New ShzVR030Fhyo5_3KaniDac)
                       .Add(New Shz10PerShinkokushoKaniDac)
                       .Add(New Shz10PerKazeihyojunDac)
                       .Add(New Shz10PerKazeiJigyoDac)
                       .Add(New Shz10PerKazeiNogyoDac)
                       .Add(New Shz10PerKazeiFudosanDac)
                       .Add(New Shz10PerKazeiUriageDac)
                       .Add(New Shz10PerKazeiShiireDac)
                   End With
                   For Each dac As ShzDacInterface In daclist
                       dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
                       dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
                   Next
                   ' Commits all seventeen DACs' writes at once; a failure anywhere before this
                   ' leaves none of them committed.
                   tran.Commit()
               Catch ex As Exception
                   tran.Rollback()
                   Throw ex
               Finally
                   con.Close()
               End Try
		End Using
	End Sub

       ''' <summary>
       ''' Ｖ51データを削除して保存処理を行います。
       ''' </summary>
       ''' <param name="userContext">ユーザーコンテキスト</param>
       ''' <param name="data">共通データセット</param>
       ''' <history>
       ''' 	2018/11/19	新規作成
       ''' </history>
       Public Sub DeleteInsertVR051Data(ByVal userContext As UserContextData, ByVal data As ShzCommonResultData)
           Using con As SqlConnection = Connection.Create("Pap05DB")
               con.Open()
               Dim tran As SqlTransaction = con.BeginTransaction
               Try
                   Dim daclist As New ArrayList()

                   With daclist
                       ' Builds on the VR030 list. ShzVR051Fhyo6xDac and
                       ' ShzVR051ShinkokushoKaniDac replace Shz10PerShinkokushoKaniDac, and
                       ' Shz10PerKazeihyojunDac is kept. ShzVR051ShinkokushoIppanDac is loaded by
                       ' SelectData but not saved here.
                       .Add(New ShzBaseDac)
                       .Add(New Shz10PerT05x01xDac)
                       .Add(New Shz10PerT05x02xDac)
                       .Add(New Shz10PerT05x03xDac)
                       .Add(New Shz10PerFhyo4_1KaniDac)
                       .Add(New Shz10PerFhyo4_2KaniDac)
                       .Add(New ShzVR030Fhyo4_3KaniDac)
                       .Add(New Shz10PerFhyo5_1KaniDac)
                       .Add(New Shz10PerFhyo5_2KaniDac)
                       .Add(New ShzVR030Fhyo5_3KaniDac)
                       .Add(New ShzVR051Fhyo6xDac)
                       .Add(New ShzVR051ShinkokushoKaniDac)
                       '２０１９年１０％改正対応＠start20191226
                       .Add(New Shz10PerKazeihyojunDac)
                       ' The Jigyo, Nogyo, Fudosan, Uriage and Shiire tables are saved through the
                       ' ShzVR060 DACs here instead of the Shz10Per ones used by the VR030 and
                       ' 10Per save methods.
                       .Add(New ShzVR060KazeiJigyoDac)
                       .Add(New ShzVR060KazeiNogyoDac)
                       .Add(New ShzVR060KazeiFudosanDac)
                       .Add(New ShzVR060KazeiUriageDac)
                       .Add(New ShzVR060KazeiShiireDac)
                       '２０１９年１０％改正対応＠end20191226
                   End With
                   ' Each DAC's delete and insert share this method's connection and transaction,
                   ' so a failure on any later DAC also undoes the earlier ones.
                   For Each dac As ShzDacInterface In daclist
                       dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, tran, DataVer)
                       dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, data.FindDataset(dac.TypeDataSetId), con, tran, DataVer)
                   Next
                   tran.Commit()
               Catch ex As Exception
                   tran.Rollback()
                   ' Rethrown unwrapped after the rollback, as in the other save methods except
                   ' DeleteInsertData.
                   Throw ex
               Finally
                   con.Close()
               End Try
           End Using
       End Sub
#End Region
End Class
