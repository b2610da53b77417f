' Moves consumption-tax form data from an old-season DataSet into the DataSet being built for the
' new season, with one private function per form table. Each function does the same steps: it
' merges the old data into a typed DataSet and takes its first row, or a fresh row when that table
' is empty. It then builds one new row in a second typed DataSet, keyed by the office ID of the
' current user context and the internal ID of the new client context. Finally it appends a copy of
' that table to the caller's newDs and returns that same newDs. The functions share no state, so
' they can be called in any order, but each can add its table to a given newDs only once.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzCommon
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCommonLogic
       Inherits BusinessLogicBase

#Region "DBからのデータ移行"

#Region "法人税"


	''' <summary>
	''' 2021-2023移行処理。旧データから新デーベースに移行
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="newUserContext">新ユーザー情報</param>
	''' <param name="oldDs">旧データ</param>
	''' <param name="newDs">現シーズンデータ</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function TransferShz10PerFhyo1_2Ippan(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

		' Merge matches tables in oldDs by name, so oldDs may hold many tables while this function
		' reads only T_Shz10PerFhyo1_2Ippan.
		Dim oldLogic As New Shz10PerFhyo1_2IppanData
		oldLogic.Merge(oldDs)
		Dim oldRow As Shz10PerFhyo1_2IppanData.T_Shz10PerFhyo1_2IppanRow
		' An empty old table gives a detached new row, so later code can work with a row object
		' without looking up a row that is not there.
		If oldLogic.T_Shz10PerFhyo1_2Ippan.Count = 0 Then
			oldRow = oldLogic.T_Shz10PerFhyo1_2Ippan.NewT_Shz10PerFhyo1_2IppanRow
		Else
			oldRow = oldLogic.T_Shz10PerFhyo1_2Ippan(0)
		End If

		' The output is built in a separate typed DataSet so that tables merged from oldDs are
		' never carried into newDs.
		Dim logic As New Shz10PerFhyo1_2IppanData
		Dim row As Shz10PerFhyo1_2IppanData.T_Shz10PerFhyo1_2IppanRow = logic.T_Shz10PerFhyo1_2Ippan.NewT_Shz10PerFhyo1_2IppanRow

		' 読み込んだ値を再度設定する
		With row
			' The office ID comes from the current user context, while the internal ID comes from
			' the new client context, which ties the row to the new season's client.
			.JimushoID = userContext.JimushoID
			.NaibuID = newUserContext.Komonsaki.NaibuID
               ' No amounts are copied, and every per-line flag is reset to False, so the new
               ' season starts from a blank form.
               .NFhyo1_2Kingaku1AKbn = False
               .NFhyo1_2Kingaku1BKbn = False
               .NFhyo1_2Kingaku1CKbn = False
               .NFhyo1_2Kingaku1_1AKbn = False
               .NFhyo1_2Kingaku1_1BKbn = False
               .NFhyo1_2Kingaku1_1CKbn = False
               .NFhyo1_2Kingaku1_2CKbn = False
               .NFhyo1_2Kingaku2AKbn = False
               .NFhyo1_2Kingaku2BKbn = False
               .NFhyo1_2Kingaku2CKbn = False
               .NFhyo1_2Kingaku3AKbn = False
               .NFhyo1_2Kingaku3BKbn = False
               .NFhyo1_2Kingaku3CKbn = False
               .NFhyo1_2Kingaku4AKbn = False
               .NFhyo1_2Kingaku4BKbn = False
               .NFhyo1_2Kingaku4CKbn = False
               .NFhyo1_2Kingaku5AKbn = False
               .NFhyo1_2Kingaku5BKbn = False
               .NFhyo1_2Kingaku5CKbn = False
               .NFhyo1_2Kingaku11BKbn = False
               .NFhyo1_2Kingaku11CKbn = False
               .NFhyo1_2Kingaku12BKbn = False
               .NFhyo1_2Kingaku12CKbn = False
			' The migrating user is recorded as the last updater of the new row.
			.LastUpdateUserID = userContext.User.UserID
		End With

		' The row must be added to its table before the table copy at the next step, because Copy
		' includes only rows that are already in the table.
		logic.T_Shz10PerFhyo1_2Ippan.AddT_Shz10PerFhyo1_2IppanRow(row)
		' 移行するデータを作成する

		newDs.Tables.Add(logic.Tables(0).Copy)

		' The return value is the same instance passed in as newDs, now holding one more table, so
		' callers can chain these functions on a single DataSet.
		Return newDs

	End Function

	''' <summary>
	''' 2021-2023移行処理。旧データから新デーベースに移行
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="newUserContext">新ユーザー情報</param>
	''' <param name="oldDs">旧データ</param>
	''' <param name="newDs">現シーズンデータ</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function TransferShz10PerFhyo2_1Ippan(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

		' Only the first row of the merged old table is considered; any further rows in oldDs are
		' ignored.
		Dim oldLogic As New Shz10PerFhyo2_1IppanData
		oldLogic.Merge(oldDs)
		Dim oldRow As Shz10PerFhyo2_1IppanData.T_Shz10PerFhyo2_1IppanRow
		If oldLogic.T_Shz10PerFhyo2_1Ippan.Count = 0 Then
			oldRow = oldLogic.T_Shz10PerFhyo2_1Ippan.NewT_Shz10PerFhyo2_1IppanRow
		Else
			oldRow = oldLogic.T_Shz10PerFhyo2_1Ippan(0)
		End If

		' This DataSet is fresh, so its table holds exactly the one row added below.
		Dim logic As New Shz10PerFhyo2_1IppanData
		Dim row As Shz10PerFhyo2_1IppanData.T_Shz10PerFhyo2_1IppanRow = logic.T_Shz10PerFhyo2_1Ippan.NewT_Shz10PerFhyo2_1IppanRow

		' 読み込んだ値を再度設定する
		With row
			.JimushoID = userContext.JimushoID
			.NaibuID = newUserContext.Komonsaki.NaibuID
               ' This form also resets the flag for the taxable sales rate (NKazeiUriageRateKbn)
               ' along with the line flags; no old amounts or flags survive.
               .NFhyo2_1Kingaku1DKbn = False
               .NFhyo2_1Kingaku1EKbn = False
               .NKazeiUriageRateKbn = False
               .NFhyo2_1Kingaku9DKbn = False
               .NFhyo2_1Kingaku9EKbn = False
               .NFhyo2_1Kingaku10DKbn = False
               .NFhyo2_1Kingaku10EKbn = False
               .NFhyo2_1Kingaku12EKbn = False
               .NFhyo2_1Kingaku23DKbn = False
               .NFhyo2_1Kingaku23EKbn = False
               .NFhyo2_1Kingaku24DKbn = False
               .NFhyo2_1Kingaku24EKbn = False
			.LastUpdateUserID = userContext.User.UserID
		End With

		' Copy is needed because a DataTable can belong to only one DataSet, and adding logic's
		' own table to newDs would be rejected.
		logic.T_Shz10PerFhyo2_1Ippan.AddT_Shz10PerFhyo2_1IppanRow(row)
		' 移行するデータを作成する

		newDs.Tables.Add(logic.Tables(0).Copy)

		' If newDs already holds a table with the same name, the Tables.Add step fails before this
		' return is reached.
		Return newDs

	End Function

	''' <summary>
	''' 2021-2023移行処理。旧データから新デーベースに移行
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="newUserContext">新ユーザー情報</param>
	''' <param name="oldDs">旧データ</param>
	''' <param name="newDs">現シーズンデータ</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function TransferShz10PerFhyo2_2Ippan(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

		' Follows the same merge-then-first-row pattern as the other transfers, for
		' T_Shz10PerFhyo2_2Ippan.
		Dim oldLogic As New Shz10PerFhyo2_2IppanData
		oldLogic.Merge(oldDs)
		Dim oldRow As Shz10PerFhyo2_2IppanData.T_Shz10PerFhyo2_2IppanRow
		If oldLogic.T_Shz10PerFhyo2_2Ippan.Count = 0 Then
			oldRow = oldLogic.T_Shz10PerFhyo2_2Ippan.NewT_Shz10PerFhyo2_2IppanRow
		Else
			oldRow = oldLogic.T_Shz10PerFhyo2_2Ippan(0)
		End If

		Dim logic As New Shz10PerFhyo2_2IppanData
		Dim row As Shz10PerFhyo2_2IppanData.T_Shz10PerFhyo2_2IppanRow = logic.T_Shz10PerFhyo2_2Ippan.NewT_Shz10PerFhyo2_2IppanRow

		' 読み込んだ値を再度設定する
		With row
			.JimushoID = userContext.JimushoID
			.NaibuID = newUserContext.Komonsaki.NaibuID
               ' The A, B and C column flags of each listed line, plus the taxable-sales-rate
               ' flag, are all set to False.
               .NFhyo2_2Kingaku1AKbn = False
               .NFhyo2_2Kingaku1BKbn = False
               .NFhyo2_2Kingaku1CKbn = False
               .NKazeiUriageRateKbn = False
               .NFhyo2_2Kingaku9AKbn = False
               .NFhyo2_2Kingaku9BKbn = False
               .NFhyo2_2Kingaku9CKbn = False
               .NFhyo2_2Kingaku10AKbn = False
               .NFhyo2_2Kingaku10BKbn = False
               .NFhyo2_2Kingaku10CKbn = False
               .NFhyo2_2Kingaku12CKbn = False
               .NFhyo2_2Kingaku23AKbn = False
               .NFhyo2_2Kingaku23BKbn = False
               .NFhyo2_2Kingaku23CKbn = False
               .NFhyo2_2Kingaku24AKbn = False
               .NFhyo2_2Kingaku24BKbn = False
               .NFhyo2_2Kingaku24CKbn = False
			.LastUpdateUserID = userContext.User.UserID
		End With

		logic.T_Shz10PerFhyo2_2Ippan.AddT_Shz10PerFhyo2_2IppanRow(row)
		' 移行するデータを作成する

		newDs.Tables.Add(logic.Tables(0).Copy)

		' Returns the caller's newDs with the T_Shz10PerFhyo2_2Ippan copy added.
		Return newDs

	End Function

	''' <summary>
	''' 2021-2023移行処理。旧データから新デーベースに移行
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="newUserContext">新ユーザー情報</param>
	''' <param name="oldDs">旧データ</param>
	''' <param name="newDs">現シーズンデータ</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function TransferShz10PerShinkokushoIppan(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

		' This is the one transfer that actually carries old values forward, namely the return
		' header, filing and bank details.
		Dim oldLogic As New Shz10PerShinkokushoIppanData
		oldLogic.Merge(oldDs)
		Dim oldRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
		' When oldDs has no return row, the copies below read the initial values of a freshly
		' created row instead of old data.
		If oldLogic.T_Shz10PerShinkokushoIppan.Count = 0 Then
			oldRow = oldLogic.T_Shz10PerShinkokushoIppan.NewT_Shz10PerShinkokushoIppanRow
		Else
			oldRow = oldLogic.T_Shz10PerShinkokushoIppan(0)
		End If

		' The new row starts with this DataSet's column defaults, and any column not set below
		' keeps them.
		Dim logic As New Shz10PerShinkokushoIppanData
		Dim row As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = logic.T_Shz10PerShinkokushoIppan.NewT_Shz10PerShinkokushoIppanRow

		' 読み込んだ値を再度設定する
		With row
			.JimushoID = userContext.JimushoID
			.NaibuID = newUserContext.Komonsaki.NaibuID
			' Header fields are copied one for one from the old row, including their paired Kbn
			' flags, so the new return shows the same tax office, address, trade name and
			' representative.
			.NShinkokushoSofuKbn = oldRow.NShinkokushoSofuKbn
			.NShokan = oldRow.NShokan
			.NYohi = oldRow.NYohi
			.NZeimuShochoName = oldRow.NZeimuShochoName
			.NZeimuShochoNameKbn = oldRow.NZeimuShochoNameKbn
			.NNozeichiAddressInyoMotoKbn = oldRow.NNozeichiAddressInyoMotoKbn
			.NNozeichiAddress1 = oldRow.NNozeichiAddress1
			.NNozeichiAddress2 = oldRow.NNozeichiAddress2
			.NNozeichiAddressKbn = oldRow.NNozeichiAddressKbn
			.NNozeichiTel = oldRow.NNozeichiTel
			.NNozeichiTelKbn = oldRow.NNozeichiTelKbn
			.NYagoFurigana = oldRow.NYagoFurigana
			.NYagoFuriganaKbn = oldRow.NYagoFuriganaKbn
			.NYago = oldRow.NYago
			.NYagoKbn = oldRow.NYagoKbn
			.NDaihyoshaFurigana = oldRow.NDaihyoshaFurigana
			.NDaihyoshaFuriganaKbn = oldRow.NDaihyoshaFuriganaKbn
			.NDaihyoshaName = oldRow.NDaihyoshaName
			.NDaihyoshaNameKbn = oldRow.NDaihyoshaNameKbn
			' The taxable period is taken from the new client context rather than the old row, so
			' it matches the new fiscal year.
			.NFromKazeiKikan = newUserContext.Komonsaki.FromJigyoNendo
			.NToKazeiKikan = newUserContext.Komonsaki.ToJigyoNendo
			' The return type code is fixed to "1" whatever the old row held.
			.NShinkokushoKbn = "1"
               ' The general-method amount line flags are cleared, so the new season's amounts
               ' start blank.
               .NIppanKingaku1Kbn = False
               .NIppanKingaku2Kbn = False
               .NIppanKingaku3Kbn = False
               .NIppanKingaku4Kbn = False
               .NIppanKingaku5Kbn = False
               .NIppanKingaku6Kbn = False
               .NIppanKingaku15Kbn = False
               .NIppanKingaku16Kbn = False
               .NIppanKingaku17Kbn = False
               .NIppanKingaku18Kbn = False
               .NIppanKingaku26Kbn = False
               ' The elections for instalment, deferred-payment, construction-progress and cash
               ' basis, the special-rule choices and the deduction calculation setting are all
               ' carried over unchanged.
               .NKappuKijunYuko = oldRow.NKappuKijunYuko
			.NKappuKijunMuko = oldRow.NKappuKijunMuko
			.NNobebaraiKijunYuko = oldRow.NNobebaraiKijunYuko
			.NNobebaraiKijunMuko = oldRow.NNobebaraiKijunMuko
			.NKojiShinkoKijunYuko = oldRow.NKojiShinkoKijunYuko
			.NKojiShinkoKijunMuko = oldRow.NKojiShinkoKijunMuko
			.NGenkinShugiYuko = oldRow.NGenkinShugiYuko
			.NGenkinShugiMuko = oldRow.NGenkinShugiMuko
			.NTokureiYuko = oldRow.NTokureiYuko
			.NTokureiMuko = oldRow.NTokureiMuko
			.NKoujoZeigakuCalc = oldRow.NKoujoZeigakuCalc
			.NBankName = oldRow.NBankName
			.NBankKbn = oldRow.NBankKbn
			.NShitenName = oldRow.NShitenName
			' The branch-name flag and the account-number flag are reset to False, even though the
			' bank, branch and account values next to them are copied.
			.NShitenNameKbn = False
			.NShitenKbn = oldRow.NShitenKbn
			.NYokinName = oldRow.NYokinName
			.NKozaBango = oldRow.NKozaBango
			.NKozaBangoKbn = False
			.NYubinkyokuName = oldRow.NYubinkyokuName
			.NYokinNo1 = oldRow.NYokinNo1
			.NYokinNo2 = oldRow.NYokinNo2
			' The flags for the tax-accountant attachments and for the notes above and below the
			' form margins are copied together with their values.
			.NZeirishiho30Jo = oldRow.NZeirishiho30Jo
			.NZeirishiho30JoKbn = oldRow.NZeirishiho30JoKbn
			.NZeirishiho33Jo2 = oldRow.NZeirishiho33Jo2
			.NZeirishiho33Jo2Kbn = oldRow.NZeirishiho33Jo2Kbn
			.NRangaiUpper1 = oldRow.NRangaiUpper1
			.NRangaiUpper2 = oldRow.NRangaiUpper2
			.NRangaiLower1 = oldRow.NRangaiLower1
			.NRangaiLower2 = oldRow.NRangaiLower2

			' 2022/04/01以前は旧様式、以降は新様式で作成する
			If DateValue("2022/04/01") <= newUserContext.Komonsaki.ToJigyoNendo Then
				' The comparison counts the boundary date as new style: a fiscal year ending
				' 2022/04/01 or 2022/12/31 gets "1".
				.NShinkokushoYoshiki2Kbn = "1"
			Else
				' A fiscal year ending 2022/03/31 falls before the boundary and gets "0", the
				' older style.
				.NShinkokushoYoshiki2Kbn = "0"
			End If
               ' The transfer-continuation and notice-request flags are cleared, while the
               ' account-consent flag keeps its old value.
               .NFurikaeKeizokuKbn = False
               .NKozaDoiKbn = oldRow.NKozaDoiKbn
               .NTsuchiKiboKbn = False
			.LastUpdateUserID = userContext.User.UserID
		End With

		' The row is added before the table copy, so the copy placed in newDs contains it.
		logic.T_Shz10PerShinkokushoIppan.AddT_Shz10PerShinkokushoIppanRow(row)
		' 移行するデータを作成する

		newDs.Tables.Add(logic.Tables(0).Copy)

		' Returns the caller's newDs with the return table added.
		Return newDs

	End Function

	''' <summary>
	''' 2021-2023移行処理。旧データから新デーベースに移行
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="newUserContext">新ユーザー情報</param>
	''' <param name="oldDs">旧データ</param>
	''' <param name="newDs">現シーズンデータ</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function TransferShz10PerKazeihyojun(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

		' Follows the same pattern for T_Shz10PerKazeihyojun; the old row is looked up but none of
		' its values are copied.
		Dim oldLogic As New Shz10PerKazeihyojunData
		oldLogic.Merge(oldDs)
		Dim oldRow As Shz10PerKazeihyojunData.T_Shz10PerKazeihyojunRow
		If oldLogic.T_Shz10PerKazeihyojun.Count = 0 Then
			oldRow = oldLogic.T_Shz10PerKazeihyojun.NewT_Shz10PerKazeihyojunRow
		Else
			oldRow = oldLogic.T_Shz10PerKazeihyojun(0)
		End If

		Dim logic As New Shz10PerKazeihyojunData
		Dim row As Shz10PerKazeihyojunData.T_Shz10PerKazeihyojunRow = logic.T_Shz10PerKazeihyojun.NewT_Shz10PerKazeihyojunRow

		' 読み込んだ値を再度設定する
		With row
			.JimushoID = userContext.JimushoID
			.NaibuID = newUserContext.Komonsaki.NaibuID
               ' Every listed tax-base line flag starts as False in the new season, and the
               ' numbers skipped here keep the column defaults.
               .NKingaku1Kbn = False
               .NKingaku2Kbn = False
               .NKingaku3Kbn = False
               .NKingaku4Kbn = False
               .NKingaku5Kbn = False
               .NKingaku6Kbn = False
               .NKingaku8Kbn = False
               .NKingaku9Kbn = False
               .NKingaku12Kbn = False
               .NKingaku13Kbn = False
               .NKingaku14Kbn = False
               .NKingaku15Kbn = False
               .NKingaku16Kbn = False
               .NKingaku18Kbn = False
               .NKingaku19Kbn = False
               .NKingaku21Kbn = False
               .NKingaku22Kbn = False
               .NKingaku23Kbn = False
			.LastUpdateUserID = userContext.User.UserID
		End With

		' There is one row per call, so the copied table holds exactly one row.
		logic.T_Shz10PerKazeihyojun.AddT_Shz10PerKazeihyojunRow(row)
		' 移行するデータを作成する

		newDs.Tables.Add(logic.Tables(0).Copy)

		' Returns newDs with the T_Shz10PerKazeihyojun copy added.
		Return newDs

	End Function

	''' <summary>
	''' 2021-2023移行処理。旧データから新デーベースに移行
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="newUserContext">新ユーザー情報</param>
	''' <param name="oldDs">旧データ</param>
	''' <param name="newDs">現シーズンデータ</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function TransferShz10PerFhyo4_1Kani(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

		' Follows the same pattern for the simplified-method schedule 4-1 table.
		Dim oldLogic As New Shz10PerFhyo4_1KaniData
		oldLogic.Merge(oldDs)
		Dim oldRow As Shz10PerFhyo4_1KaniData.T_Shz10PerFhyo4_1KaniRow
		If oldLogic.T_Shz10PerFhyo4_1Kani.Count = 0 Then
			oldRow = oldLogic.T_Shz10PerFhyo4_1Kani.NewT_Shz10PerFhyo4_1KaniRow
		Else
			oldRow = oldLogic.T_Shz10PerFhyo4_1Kani(0)
		End If

		Dim logic As New Shz10PerFhyo4_1KaniData
		Dim row As Shz10PerFhyo4_1KaniData.T_Shz10PerFhyo4_1KaniRow = logic.T_Shz10PerFhyo4_1Kani.NewT_Shz10PerFhyo4_1KaniRow

		' 読み込んだ値を再度設定する
		With row
			.JimushoID = userContext.JimushoID
			.NaibuID = newUserContext.Komonsaki.NaibuID
               .NFhyo4_1Kingaku1DKbn = False
               .NFhyo4_1Kingaku1EKbn = False
               .NFhyo4_1Kingaku1_1DKbn = False
               .NFhyo4_1Kingaku1_1EKbn = False
               .NFhyo4_1Kingaku4DKbn = False
               .NFhyo4_1Kingaku4EKbn = False
               .NFhyo4_1Kingaku5DKbn = False
               .NFhyo4_1Kingaku5EKbn = False
               .NFhyo4_1Kingaku11EKbn = False
               .NFhyo4_1Kingaku12EKbn = False
			.LastUpdateUserID = userContext.User.UserID
		End With

		' The row must be in the table before the table is copied into newDs.
		logic.T_Shz10PerFhyo4_1Kani.AddT_Shz10PerFhyo4_1KaniRow(row)
		' 移行するデータを作成する

		newDs.Tables.Add(logic.Tables(0).Copy)

		' Returns the caller's newDs with the Fhyo4_1Kani table added.
		Return newDs

	End Function

	''' <summary>
	''' 2021-2023移行処理。旧データから新デーベースに移行
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="newUserContext">新ユーザー情報</param>
	''' <param name="oldDs">旧データ</param>
	''' <param name="newDs">現シーズンデータ</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function TransferShz10PerFhyo4_2Kani(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet

		' Follows the same pattern for the simplified-method schedule 4-2 table.
		Dim oldLogic As New Shz10PerFhyo4_2KaniData
		oldLogic.Merge(oldDs)
		Dim oldRow As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow
		If oldLogic.T_Shz10PerFhyo4_2Kani.Count = 0 Then
			oldRow = oldLogic.T_Shz10PerFhyo4_2Kani.NewT_Shz10PerFhyo4_2KaniRow
		Else
			oldRow = oldLogic.T_Shz10PerFhyo4_2Kani(0)
		End If

		Dim logic As New Shz10PerFhyo4_2KaniData
		Dim row As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow = logic.T_Shz10PerFhyo4_2Kani.NewT_Shz10PerFhyo4_2KaniRow

		' 読み込んだ値を再度設定する
		With row
			.JimushoID = userContext.JimushoID
			.NaibuID = newUserContext.Komonsaki.NaibuID
               .NFhyo4_2Kingaku1AKbn = False
               .NFhyo4_2Kingaku1BKbn = False
               .NFhyo4_2Kingaku1CKbn = False
               ' This column name has no leading N, and it is set to False like the others.
               .Fhyo4_2Kingaku1_1CKbn = False
               .NFhyo4_2Kingaku4AKbn = False
               .NFhyo4_2Kingaku4BKbn = False
               .NFhyo4_2Kingaku4CKbn = False
               .NFhyo4_2Kingaku5AKbn = False
               .NFhyo4_2Kingaku5BKbn = False
               .NFhyo4_2Kingaku5CKbn = False
               .NFhyo4_2Kingaku11BKbn = False
               .NFhyo4_2Kingaku11CKbn = False
               .NFhyo4_2Kingaku12BKbn = False
               .NFhyo4_2Kingaku12CKbn = False
			.LastUpdateUserID = userContext.User.UserID
		End With

		' The new row joins the fresh table here, and the table copy that follows carries it into
		' newDs.
		logic.T_Shz10PerFhyo4_2Kani.AddT_Shz10PerFhyo4_2KaniRow(row)
		' 移行するデータを作成する

		newDs.Tables.Add(logic.Tables(0).Copy)

		' Returns newDs with the Fhyo4_2Kani table added, the same instance the caller passed in.
		Return newDs

	End Function

#End Region

#End Region

#Region "共通メソッド"

#Region "税理士署名"

#End Region




#End Region

End Class
