' Reads client records for the screens named in the class summary and returns each result in
' ShzKojInyoShijiResultData.ShzKojInyoShijiData. Each method is independent: it creates the needed
' DAC, runs one query and wraps the result. Most methods copy only the first table of the query
' result into a new DataSet, so callers get an empty DataSet rather than Nothing when the query
' returns no tables. SelectKomonsakiInfo3 differs: it first resolves the data version of the "Koj"
' subsystem and returns the query's DataSet as it is.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 選択起票 起票数修正　起票せず修正　起票せず削除
''' </summary>
<ClassVersionAttribute("1.0.5")> _
Public Class ShzKojInyoShijiDac
    Inherits DacBase

#Region "- プロパティ -"

    ''' <summary>
    ''' Data version used by SelectKomonsakiInfo1, SelectKomonsakiInfo2 and GetKomonsakiShoriKbn;
    ''' SelectKomonsakiInfo3 resolves its own version, and SelectInfoParentNaibuId passes 0.
    ''' </summary>
    Private DataVer As Integer = 2005

#End Region

#Region "RemoveIF、起票せず削除用Select関数"


    ''' <summary>
    ''' 起票せず削除画面（ＩＦ）の起票社情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">起票社内部ID</param>
    ''' <returns>起票社情報</returns>
    ''' <remarks></remarks>
    Public Function SelectKomonsakiInfo1(ByVal jimushoID As String, _
                                         ByVal naibuID As Integer) As ShzKojInyoShijiResultData
        Try

            '-----------------------------------------------------------------------------
            ' 取得したデータは、パラメータで取得
            '-----------------------------------------------------------------------------

            ' 起票社情報DACの取得
            Dim komonsakiInfoDac As New ShzKomonsakiInfoDac

            ' 起票社情報の取得
            Dim komonsakiInfo As DataSet = komonsakiInfoDac.SelectInfo(jimushoID, naibuID, , , DataVer)

            '-----------------------------------------------------------------------------
            ' 取得したデータは、パラメータにセット
            '-----------------------------------------------------------------------------

            ' パラメーター制御
            Dim retDs As New DataSet
            If Not IsNothing(komonsakiInfo) AndAlso komonsakiInfo.Tables.Count > 0 Then
                ' Copy is required because a DataTable can belong to only one DataSet, and adding
                ' the original table to retDs would throw. Only the first table is kept. If the
                ' query gives Nothing or no tables, retDs stays empty and is still returned.
                retDs.Tables.Add(komonsakiInfo.Tables(0).Copy)
            End If

            Dim retData As New ShzKojInyoShijiResultData
            retData.ShzKojInyoShijiData = retDs

            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function


    ''' <summary>
    ''' 起票せず削除画面（ＩＦ）の起票社情報を取得する
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="komonsakiID">起票社ID</param>
    ''' <returns>起票社情報</returns>
    ''' <remarks></remarks>
    Public Function SelectKomonsakiInfo2(ByVal userContext As Framework.Data.UserContextData, _
                                         ByVal jimushoID As String, _
                                         ByVal komonsakiID As String) As ShzKojInyoShijiResultData
        ' Unlike SelectKomonsakiInfo1, the client is found by the komonsakiID string plus the
        ' fiscal-year span held in userContext.Komonsaki. The office comes from the jimushoID
        ' argument, not from the context.
        Try

            '-----------------------------------------------------------------------------
            ' 取得したデータは、パラメータで取得
            '-----------------------------------------------------------------------------

            ' 起票社情報DACの取得
            Dim komonsakiInfoDac As New ShzKomonsakiInfoDac

            ' 起票社情報の取得
            Dim komonsakiInfo As DataSet = komonsakiInfoDac.SelectInfo(jimushoID, komonsakiID, userContext.Komonsaki.FromJigyoNendo, _
                                                                       userContext.Komonsaki.ToJigyoNendo, , , DataVer)

            '-----------------------------------------------------------------------------
            ' 取得したデータは、パラメータにセット
            '-----------------------------------------------------------------------------

            ' パラメーター制御
            Dim retDs As New DataSet
            If Not IsNothing(komonsakiInfo) AndAlso komonsakiInfo.Tables.Count > 0 Then
                retDs.Tables.Add(komonsakiInfo.Tables(0).Copy)
            End If

            Dim retData As New ShzKojInyoShijiResultData
            retData.ShzKojInyoShijiData = retDs

            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' 申告書起票社情報を取得する
    ''' </summary>
    ''' <param name="userContext">エンタープライズ共通プロパティ</param>
    ''' <param name="aoiroShinkokuKbn">青色事務申告取得フラグ</param>
    ''' <returns>起票社情報</returns>
    ''' <remarks></remarks>
    Public Function SelectKomonsakiInfo3(ByVal userContext As Framework.Data.UserContextData, _
                                         ByVal aoiroShinkokuKbn As Boolean, _
                                         ByVal parentNaibuID As Integer, _
                                         ByVal dataShurui As ShzCommon.DataShurui) As ShzKojInyoShijiResultData
        Try

            ' 申告種類が法人税以外の起票社情報DACの取得
            Dim komonsakiInfoDac As New ShzKomonsakiInfoDac

            ' 選択パラメータによる起票社一覧の取得
            Dim verCtrl As New Framework.DataAccess.VersionControlDac
            ' The version history of subsystem "Koj" for the office decides which data version the
            ' client query below uses.
            Dim afterVer As DataSet = verCtrl.GetSubSystemVersionHistory(userContext.JimushoID, "Koj")

            Dim subSystemDataVer As Integer = 0
            ' Only the first history row is read. Example: if that row has DataVersion 2005,
            ' subSystemDataVer becomes 2005. If the history is Nothing, has no table, has no row,
            ' or holds DBNull there, userContext.SubSystemVersion is used instead.
            If afterVer IsNot Nothing _
                AndAlso afterVer.Tables.Count > 0 _
                AndAlso afterVer.Tables(0).Rows.Count > 0 _
                AndAlso afterVer.Tables(0).Rows(0).Item("DataVersion") IsNot System.DBNull.Value Then

                subSystemDataVer = Convert.ToInt32(afterVer.Tables(0).Rows(0).Item("DataVersion"))
            Else
                subSystemDataVer = userContext.SubSystemVersion
            End If

            ' This overload also filters by the aoiroShinkokuKbn flag, the parent internal ID, the
            ' context's fiscal-year span and the data kind, and uses the version resolved above
            ' instead of DataVer.
            Dim komonsakiInfo As DataSet = komonsakiInfoDac.SelectInfo(userContext.JimushoID, _
                                                                       userContext.Komonsaki.NaibuID, _
                                                                       aoiroShinkokuKbn, _
                                                                       parentNaibuID, _
                                                                       userContext.Komonsaki.FromJigyoNendo, _
                                                                       userContext.Komonsaki.ToJigyoNendo, _
                                                                       dataShurui, , , subSystemDataVer)

            Dim retData As New ShzKojInyoShijiResultData
            ' The query's DataSet is returned unchanged, with all its tables. No Nothing check is
            ' made here, unlike the copy-first-table methods.
            retData.ShzKojInyoShijiData = komonsakiInfo

            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' 処理区分を取得する(実行区分テーブルの最新行)
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">起票社内部ID</param>
    ''' <returns>処理区分データセット</returns>
    ''' <remarks></remarks>
    Public Function GetKomonsakiShoriKbn(ByVal jimushoID As String, _
                                             ByVal naibuID As Integer) As ShzKojInyoShijiResultData

        Try
            Dim komonsakiShoriKbnDac As New ShzKomonsakiShoriKbnDac
            Dim retDs As New DataSet

            ' No row is chosen here; the whole first table the DAC query returns is copied, so any
            ' selection of the latest row must come from that query.
            Dim komonsakiShoriKbnDs As DataSet = komonsakiShoriKbnDac.SelectInfo(jimushoID, naibuID, , , DataVer)

            If Not IsNothing(komonsakiShoriKbnDs) AndAlso komonsakiShoriKbnDs.Tables.Count > 0 Then
                retDs.Tables.Add(komonsakiShoriKbnDs.Tables(0).Copy)
            End If

            Dim result As New ShzKojInyoShijiResultData
            result.ShzKojInyoShijiData = retDs

            Return result
        Catch ex As Exception
            Throw
        End Try

    End Function

#End Region

#Region "起票社修正・起票なし修正用Select関数"

    ''' <summary>
    ''' 起票社修正・起票なし修正画面の起票社情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">起票社内部ID</param>
    ''' <returns>起票社情報</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoParentNaibuId(ByVal jimushoID As String, _
                                       ByVal naibuID As Integer) As ShzKojInyoShijiResultData
        ' Passes 0 as the data version rather than the DataVer field, and looks clients up through
        ' the client DAC's parent-internal-ID query.
        Try
            ' 起票社情報DACの取得
            Dim komonsakiInfoDac As New ShzKomonsakiInfoDac

            ' 選択パラメータによる起票社一覧の取得
            Dim shinkokuKomonsakiInfoDs As DataSet = komonsakiInfoDac.SelectInfoParentNaibuId(jimushoID, naibuID, , , 0)

            ' パラメーター制御
            Dim Ds As New DataSet
            If Not IsNothing(shinkokuKomonsakiInfoDs) AndAlso shinkokuKomonsakiInfoDs.Tables.Count > 0 Then
                Ds.Tables.Add(shinkokuKomonsakiInfoDs.Tables(0).Copy)
            End If

            Dim retData As New ShzKojInyoShijiResultData
            retData.ShzKojInyoShijiData = Ds

            Return retData
        Catch ex As Exception
            Throw
        End Try
    End Function

#End Region

End Class
