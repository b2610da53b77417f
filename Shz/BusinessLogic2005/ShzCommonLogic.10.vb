' Builds new-period tables for newDs from an old DataSet. Each Transfer method merges oldDs into a
' typed data set and takes its first row, or a blank detached row when that table is empty. It
' then builds one fresh row keyed to the caller's JimushoID and newUserContext's NaibuID, and
' appends a copy of the resulting table to newDs. The form 2-3 and form 6 transfers clear fixed
' Kbn flags, while the VR060 transfers initialise through SetDataRowInitilValue and carry named
' columns over from the old row. TransferShz8PerShinkokushoIppanConvert edits rows already inside
' newDs, and every method returns the same newDs it received.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Common.Data
Imports System.Linq

Partial Public Class ShzCommonLogic
    ''' <summary>
    ''' Produces a one-row T_ShzVR051Fhyo2_3Ippan table for newDs whose values come only from the
    ''' two contexts and the constant flags below, none from the old row.
    ''' </summary>
    Private Function TransferShzVR051Fhyo2_3Ippan(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldData As New ShzVR051Fhyo2_3IppanData
        ' Merge fills the typed table only when oldDs holds a table of the same name; otherwise
        ' Count stays 0 and the branch below supplies a blank row.
        oldData.Merge(oldDs)
        Dim oldRow As ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanRow
        If oldData.T_ShzVR051Fhyo2_3Ippan.Count = 0 Then
            ' NewRow gives a detached row holding column defaults; it is never added to oldData.
            oldRow = oldData.T_ShzVR051Fhyo2_3Ippan.NewT_ShzVR051Fhyo2_3IppanRow
        Else
            ' Only the first row is used; any further rows in the old table are ignored.
            oldRow = oldData.T_ShzVR051Fhyo2_3Ippan(0)
        End If

        Dim newData As New ShzVR051Fhyo2_3IppanData
        Dim newRow As ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanRow = newData.T_ShzVR051Fhyo2_3Ippan.NewT_ShzVR051Fhyo2_3IppanRow
        With newRow
            ' JimushoID comes from the current user's context, but NaibuID comes from the target
            ' context's Komonsaki, so the row belongs to the client in newUserContext.
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            '消費税率 対応による機能拡張 2018/05/10 begin
            .NFhyo2_3Kingaku1AKbn = False
            ' These rate-related Kbn flags all start as False for the new period, whatever the old
            ' row held.
            .NFhyo2_3Kingaku1BKbn = False

            .NKazeiUriageRateKbn = False

            .NFhyo2_3Kingaku9AKbn = False
            .NFhyo2_3Kingaku9BKbn = False
            .NFhyo2_3Kingaku10AKbn = False
            .NFhyo2_3Kingaku10BKbn = False
            .NFhyo2_3Kingaku11AKbn = False
            .NFhyo2_3Kingaku11BKbn = False
            .NFhyo2_3Kingaku12AKbn = False
            .NFhyo2_3Kingaku12BKbn = False

            .NFhyo2_3Kingaku14BKbn = False

            .NFhyo2_3Kingaku26AKbn = False
            .NFhyo2_3Kingaku26BKbn = False
            .NFhyo2_3Kingaku27AKbn = False
            .NFhyo2_3Kingaku27BKbn = False
            '消費税率 対応による機能拡張 2018/05/10 end

            .LastUpdateUserID = userContext.User.UserID
        End With
        ' No AcceptChanges follows, so the row stays in Added state, and Copy keeps that state in
        ' newDs, unlike the VR060 transfers.
        newData.T_ShzVR051Fhyo2_3Ippan.AddT_ShzVR051Fhyo2_3IppanRow(newRow)

        ' Copy is needed because a DataTable can belong to only one DataSet. Tables.Add throws
        ' DuplicateNameException if newDs already has a table of this name, so each transfer runs
        ' once per newDs.
        newDs.Tables.Add(newData.Tables(0).Copy)
        Return newDs
    End Function

    ''' <summary>
    ''' Same pattern as the form 2-3 transfer, for T_ShzVR051Fhyo6x: a row keyed by the two
    ''' contexts, with the six form 6 Kbn flags set to False.
    ''' </summary>
    Private Function TransferShzVR051Fhyo6(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldData As New ShzVR051Fhyo6xData
        oldData.Merge(oldDs)
        Dim oldRow As ShzVR051Fhyo6xData.T_ShzVR051Fhyo6xRow
        If oldData.T_ShzVR051Fhyo6x.Count = 0 Then
            oldRow = oldData.T_ShzVR051Fhyo6x.NewT_ShzVR051Fhyo6xRow
        Else
            oldRow = oldData.T_ShzVR051Fhyo6x(0)
        End If

        Dim newData As New ShzVR051Fhyo6xData
        Dim newRow As ShzVR051Fhyo6xData.T_ShzVR051Fhyo6xRow = newData.T_ShzVR051Fhyo6x.NewT_ShzVR051Fhyo6xRow
        With newRow
            .JimushoID = userContext.JimushoID
            .NaibuID = newUserContext.Komonsaki.NaibuID

            '消費税率 対応による機能拡張 2018/05/10 begin
            .NFhyo6Kingaku1AKbn = False
            ' Amount flags 1 to 3 come in A/B pairs, and both members of every pair are cleared.
            .NFhyo6Kingaku1BKbn = False
            .NFhyo6Kingaku2AKbn = False
            .NFhyo6Kingaku2BKbn = False
            .NFhyo6Kingaku3AKbn = False
            .NFhyo6Kingaku3BKbn = False
            '消費税率 対応による機能拡張 2018/05/10 end

            .LastUpdateUserID = userContext.User.UserID
        End With
        newData.T_ShzVR051Fhyo6x.AddT_ShzVR051Fhyo6xRow(newRow)

        ' The row is still in Added state when copied, as in the form 2-3 transfer.
        newDs.Tables.Add(newData.Tables(0).Copy)
        Return newDs
    End Function

    ''' <summary>
    ''' Carries the six JigyoKazeiName columns 25 to 30 from the old first row into a fresh
    ''' T_ShzVR060KazeiJigyo row; other columns are left to SetDataRowInitilValue and the column
    ''' defaults.
    ''' </summary>
    Private Function TransferShzVR060KazeiJigyo(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldData As New ShzVR060KazeiJigyoData()
        oldData.Merge(oldDs)

        Dim oldRow As ShzVR060KazeiJigyoData.T_ShzVR060KazeiJigyoRow = Nothing

        ' With an empty old table, the loop copies the blank row's defaults (DBNull unless the
        ' schema defines a default) instead of failing on a missing row.
        If oldData.T_ShzVR060KazeiJigyo.Count = 0 Then
            oldRow = oldData.T_ShzVR060KazeiJigyo.NewT_ShzVR060KazeiJigyoRow()
        Else
            oldRow = oldData.T_ShzVR060KazeiJigyo(0)
        End If

        Dim newData As New ShzVR060KazeiJigyoData()
        Dim newRow As ShzVR060KazeiJigyoData.T_ShzVR060KazeiJigyoRow = newData.T_ShzVR060KazeiJigyo.NewT_ShzVR060KazeiJigyoRow()
        ' Runs before the copy loop, so the copied name columns overwrite anything it set on them.
        SetDataRowInitilValue(newRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)

        ' Names are resolved at run time; one absent from the schema makes Item throw
        ' ArgumentException.
        Dim ss As String() = {"JigyoKazeiName25", "JigyoKazeiName26", "JigyoKazeiName27", "JigyoKazeiName28", "JigyoKazeiName29", "JigyoKazeiName30"}
        For Each s In ss
            ' Raw values are assigned, DBNull included, so a missing name in the old period stays
            ' missing.
            newRow.Item(s) = oldRow.Item(s)
        Next
        newData.T_ShzVR060KazeiJigyo.AddT_ShzVR060KazeiJigyoRow(newRow)
        ' AcceptChanges marks the row Unchanged, so newDs receives it as existing data rather than
        ' a pending insert.
        newData.T_ShzVR060KazeiJigyo.AcceptChanges()
        newDs.Tables.Add(newData.T_ShzVR060KazeiJigyo.Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Nogyo variant of the VR060 transfer: only NogyoKazeiName27 to 29 are carried over; the flow
    ''' is the same as the Jigyo transfer.
    ''' </summary>
    Private Function TransferShzVR060KazeiNogyo(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldData As New ShzVR060KazeiNogyoData()
        oldData.Merge(oldDs)

        Dim oldRow As ShzVR060KazeiNogyoData.T_ShzVR060KazeiNogyoRow = Nothing

        If oldData.T_ShzVR060KazeiNogyo.Count = 0 Then
            oldRow = oldData.T_ShzVR060KazeiNogyo.NewT_ShzVR060KazeiNogyoRow()
        Else
            oldRow = oldData.T_ShzVR060KazeiNogyo(0)
        End If

        Dim newData As New ShzVR060KazeiNogyoData()
        Dim newRow As ShzVR060KazeiNogyoData.T_ShzVR060KazeiNogyoRow = newData.T_ShzVR060KazeiNogyo.NewT_ShzVR060KazeiNogyoRow()
        SetDataRowInitilValue(newRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)

        ' Three names mean three assignments; columns not listed keep their initial values.
        Dim ss As String() = {"NogyoKazeiName27", "NogyoKazeiName28", "NogyoKazeiName29"}
        For Each s In ss
            newRow.Item(s) = oldRow.Item(s)
        Next
        newData.T_ShzVR060KazeiNogyo.AddT_ShzVR060KazeiNogyoRow(newRow)
        newData.T_ShzVR060KazeiNogyo.AcceptChanges()
        newDs.Tables.Add(newData.T_ShzVR060KazeiNogyo.Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Fudosan variant: only columns 3 and 12 are carried, not a contiguous range.
    ''' </summary>
    Private Function TransferShzVR060KazeiFudosan(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldData As New ShzVR060KazeiFudosanData()
        oldData.Merge(oldDs)

        Dim oldRow As ShzVR060KazeiFudosanData.T_ShzVR060KazeiFudosanRow = Nothing

        If oldData.T_ShzVR060KazeiFudosan.Count = 0 Then
            oldRow = oldData.T_ShzVR060KazeiFudosan.NewT_ShzVR060KazeiFudosanRow()
        Else
            oldRow = oldData.T_ShzVR060KazeiFudosan(0)
        End If

        Dim newData As New ShzVR060KazeiFudosanData()
        Dim newRow As ShzVR060KazeiFudosanData.T_ShzVR060KazeiFudosanRow = newData.T_ShzVR060KazeiFudosan.NewT_ShzVR060KazeiFudosanRow()
        SetDataRowInitilValue(newRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)

        ' To carry another name column, add its exact column name here.
        Dim ss As String() = {"FudosanKazeiName3", "FudosanKazeiName12"}
        For Each s In ss
            newRow.Item(s) = oldRow.Item(s)
        Next
        newData.T_ShzVR060KazeiFudosan.AddT_ShzVR060KazeiFudosanRow(newRow)
        newData.T_ShzVR060KazeiFudosan.AcceptChanges()
        newDs.Tables.Add(newData.T_ShzVR060KazeiFudosan.Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Uriage variant, carrying the single KazeiUriageShotokuName column.
    ''' </summary>
    Private Function TransferShzVR060KazeiUriage(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldData As New ShzVR060KazeiUriageData()
        oldData.Merge(oldDs)

        Dim oldRow As ShzVR060KazeiUriageData.T_ShzVR060KazeiUriageRow = Nothing

        If oldData.T_ShzVR060KazeiUriage.Count = 0 Then
            oldRow = oldData.T_ShzVR060KazeiUriage.NewT_ShzVR060KazeiUriageRow()
        Else
            oldRow = oldData.T_ShzVR060KazeiUriage(0)
        End If

        Dim newData As New ShzVR060KazeiUriageData()
        Dim newRow As ShzVR060KazeiUriageData.T_ShzVR060KazeiUriageRow = newData.T_ShzVR060KazeiUriage.NewT_ShzVR060KazeiUriageRow()
        SetDataRowInitilValue(newRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)

        Dim ss As String() = {"KazeiUriageShotokuName"}
        For Each s In ss
            newRow.Item(s) = oldRow.Item(s)
        Next
        newData.T_ShzVR060KazeiUriage.AddT_ShzVR060KazeiUriageRow(newRow)
        newData.T_ShzVR060KazeiUriage.AcceptChanges()
        newDs.Tables.Add(newData.T_ShzVR060KazeiUriage.Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Shiire variant, carrying the single KazeiShiireShotokuName column.
    ''' </summary>
    Private Function TransferShzVR060KazeiShiire(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldData As New ShzVR060KazeiShiireData()
        oldData.Merge(oldDs)

        Dim oldRow As ShzVR060KazeiShiireData.T_ShzVR060KazeiShiireRow = Nothing

        If oldData.T_ShzVR060KazeiShiire.Count = 0 Then
            oldRow = oldData.T_ShzVR060KazeiShiire.NewT_ShzVR060KazeiShiireRow()
        Else
            oldRow = oldData.T_ShzVR060KazeiShiire(0)
        End If

        Dim newData As New ShzVR060KazeiShiireData()
        Dim newRow As ShzVR060KazeiShiireData.T_ShzVR060KazeiShiireRow = newData.T_ShzVR060KazeiShiire.NewT_ShzVR060KazeiShiireRow()
        SetDataRowInitilValue(newRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)

        Dim ss As String() = {"KazeiShiireShotokuName"}
        For Each s In ss
            newRow.Item(s) = oldRow.Item(s)
        Next
        newData.T_ShzVR060KazeiShiire.AddT_ShzVR060KazeiShiireRow(newRow)
        newData.T_ShzVR060KazeiShiire.AcceptChanges()
        ' Takes the table by position rather than by property as the other VR060 transfers do, so
        ' it depends on T_ShzVR060KazeiShiire being the first table of ShzVR060KazeiShiireData.
        newDs.Tables.Add(newData.Tables(0).Copy)

        Return newDs
    End Function

    ''' <summary>
    ''' Fills the first T_Shz8perShinkokushoIppan row in newDs from the first T_ShzShinkokushoIppan
    ''' row in newDs, editing it in place; both tables must already be present, so this runs after
    ''' they have been added.
    ''' </summary>
    Private Function TransferShz8PerShinkokushoIppanConvert(ByVal userContext As UserContextData, ByVal newDs As DataSet) As DataSet
        Dim convertedData As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanDataTable
        Dim convertedRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow

        Dim shinkokushoData As ShzShinkokushoIppanData.T_ShzShinkokushoIppanDataTable
        Dim shinkokushoRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow
        'DBから取得した変換前データを設定する
        shinkokushoData = CType(newDs.Tables("T_ShzShinkokushoIppan"), ShzShinkokushoIppanData.T_ShzShinkokushoIppanDataTable)
        ' CType needs the named table to be the typed class, so a plain DataTable throws
        ' InvalidCastException. A missing table gives Nothing and the index fails, and index 0
        ' needs at least one row.
        shinkokushoRow = shinkokushoData(0)

        'DBから取得した変換後データを設定する
        convertedData = CType(newDs.Tables("T_Shz8perShinkokushoIppan"), Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanDataTable)
        ' Only the first row of the target table is updated; any other rows are left unchanged.
        convertedRow = convertedData(0)

        '変換後データに項目を設定する
        With convertedRow
            ' Typed getters throw StrongTypingException on DBNull unless the schema gives a null
            ' value, so the source columns read here need values.
            .NShinkokushoSofuKbn = shinkokushoRow.NShinkokushoSofuKbn
            .NShokan = shinkokushoRow.NShokan
            .NYohi = shinkokushoRow.NYohi
            .NZeimuShochoName = shinkokushoRow.NZeimuShochoName
            .NZeimuShochoNameKbn = shinkokushoRow.NZeimuShochoNameKbn

            .NNozeichiAddressInyoMotoKbn = shinkokushoRow.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = shinkokushoRow.NNozeichiAddress1
            .NNozeichiAddress2 = shinkokushoRow.NNozeichiAddress2
            .NNozeichiAddressKbn = shinkokushoRow.NNozeichiAddressKbn

            .NNozeichiTel = shinkokushoRow.NNozeichiTel
            .NNozeichiTelKbn = shinkokushoRow.NNozeichiTelKbn

            .NYagoFurigana = shinkokushoRow.NYagoFurigana
            .NYagoFuriganaKbn = shinkokushoRow.NYagoFuriganaKbn
            .NYago = shinkokushoRow.NYago
            .NYagoKbn = shinkokushoRow.NYagoKbn
            .NDaihyoshaFurigana = shinkokushoRow.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = shinkokushoRow.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = shinkokushoRow.NDaihyoshaName
            .NDaihyoshaNameKbn = shinkokushoRow.NDaihyoshaNameKbn

            .NKeiriTantoshaName = shinkokushoRow.NKeiriTantoshaName
            .NKeiriTantoshaNameKbn = shinkokushoRow.NKeiriTantoshaNameKbn

            '課税標準額に対する消費税額の計算の○年４月１日から○年３月３１日まで　対応 2020/07/01 BEGIN
            '変換元から項目を設定する
            .NKappuKijunYuko = shinkokushoRow.NKappuKijunYuko
            ' Each Yuko/Muko pair is copied as it stands; no consistency between the two members
            ' is checked.
            .NKappuKijunMuko = shinkokushoRow.NKappuKijunMuko
            .NNobebaraiKijunYuko = shinkokushoRow.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = shinkokushoRow.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = shinkokushoRow.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = shinkokushoRow.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = shinkokushoRow.NGenkinShugiYuko
            .NGenkinShugiMuko = shinkokushoRow.NGenkinShugiMuko
            .NTokureiYuko = shinkokushoRow.NTokureiYuko
            .NTokureiMuko = shinkokushoRow.NTokureiMuko
            '課税標準額に対する消費税額の計算の○年４月１日から○年３月３１日まで　対応 2020/07/01 END

            .NKoujoZeigakuCalc = shinkokushoRow.NKoujoZeigakuCalc
            .NBankName = shinkokushoRow.NBankName
            .NBankKbn = shinkokushoRow.NBankKbn

            '2012/02/16 全銀協フォーマット対応 14年度改正 Start
            .NShitenName = shinkokushoRow.NShitenName

            '支店名区分は存在しないため、falseを設定
            .ShitenNameKbn = False

            ' NShitenKbn is copied from the source even though ShitenNameKbn is fixed.
            .NShitenKbn = shinkokushoRow.NShitenKbn

            .NYokinName = shinkokushoRow.NYokinName
            .NKozaBango = shinkokushoRow.NKozaBango

            '口座番号区分は存在しないため、falseを設定
            .KozaBangoKbn = False
            '2012/02/16 全銀協フォーマット対応 14年度改正 End

            .NYubinkyokuName = shinkokushoRow.NYubinkyokuName

            '2016/08/22 消費税額変更対応 Start
            .NYokinNo1 = shinkokushoRow.NYokinNo1
            ' Both deposit-number parts are copied separately, with no joining or validation.
            .NYokinNo2 = shinkokushoRow.NYokinNo2
            '2016/08/22 消費税額変更対応 End

            '2020/04/06 消費税電子申告対応 Start
            .NRangaiUpper1 = shinkokushoRow.NRangaiUpper1
            ' The upper and lower margin fields pass over unchanged, two of each.
            .NRangaiUpper2 = shinkokushoRow.NRangaiUpper2
            .NRangaiLower1 = shinkokushoRow.NRangaiLower1
            .NRangaiLower2 = shinkokushoRow.NRangaiLower2
            '2020/04/06 消費税電子申告対応 End

            .LastUpdateUserID = userContext.User.UserID
        End With
        ' Returns the same newDs; an Unchanged target row now shows as Modified, so a later save
        ' treats it as an update.
        Return newDs
    End Function
End Class
