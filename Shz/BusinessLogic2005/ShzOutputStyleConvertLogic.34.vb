' Rebuilds the simplified-taxation Table 5-(2) row from the older Table 5 row. Both rows live in
' the shared dataResultDs, and only the first row of each table is used. For each numbered line
' from 1 to 37, the target has A, B, C and X columns. Columns A, B and X are cleared, and their
' A/B flags are forced to False. Column C receives the source value with the same line number,
' plus its flag where one exists. The target row is changed in place and nothing is returned, so
' callers must have both rows in place before calling and will see the rewritten row in
' dataResultDs afterwards.
Option Strict Off
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005


Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "  消費税・地方消費税申告書（一般／簡易用）（第[5－(2)]表）の再作成"

    ' ********************************************************************************************************
    '  消費税・地方消費税申告書（一般／簡易用）（第[5－(2)]表）の再作成
    ' ********************************************************************************************************
    Private Sub Set10PerFhyo5_2KaniDataFrom6ShuFhyo5Kani()

        ' This is a reference to a row held inside dataResultDs, so each assignment below changes
        ' the dataset directly and no new row is created.
        Dim TargetData As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow
        ' The source row is only read here; none of its columns are written.
        Dim SourceData As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow

        ' Only index 0 is used, and any further rows are ignored. If the source table has no rows,
        ' indexing throws, so a source row must already be loaded.
        SourceData = dataResultDs.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0)
        ' The target row must already exist, because this routine fills an existing row and never
        ' adds one.
        TargetData = dataResultDs.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)

        ' The keys are copied first so that the rebuilt Table 5-(2) row stays tied to the same
        ' office and internal ID as the Table 5 row it came from.
        TargetData.NJimushoID = SourceData.NJimushoID
        TargetData.NNaibuID = SourceData.NNaibuID

        'A 旧93条5項表5旧1項1号イ
        TargetData.SetFhyo5_2Kingaku1ANull()
        ' SetXNull clears only the amount column and leaves the separate Kbn flag alone, so the
        ' flag is reset to False explicitly to keep the cleared A column consistent.
        TargetData.Fhyo5_2Kingaku1AKbn = False
        'B 旧93条5項表5旧1項2号ロの1
        TargetData.SetFhyo5_2Kingaku1BNull()
        TargetData.Fhyo5_2Kingaku1BKbn = False
        'C
        TargetData.NFhyo5_2Kingaku1C = SourceData.NFhyo5Kingaku1
        ' The flag is copied with the amount so that C keeps the same state the source had marked.
        TargetData.NFhyo5_2Kingaku1CKbn = SourceData.NFhyo5Kingaku1Kbn
        'X
        TargetData.SetFhyo5_2Kingaku1XNull()

        TargetData.SetFhyo5_2Kingaku2ANull()
        TargetData.SetFhyo5_2Kingaku2BNull()
        TargetData.NFhyo5_2Kingaku2C = SourceData.NFhyo5Kingaku2
        TargetData.SetFhyo5_2Kingaku2XNull()

        TargetData.SetFhyo5_2Kingaku3ANull()
        TargetData.SetFhyo5_2Kingaku3BNull()
        TargetData.NFhyo5_2Kingaku3C = SourceData.NFhyo5Kingaku3
        TargetData.SetFhyo5_2Kingaku3XNull()

        TargetData.SetFhyo5_2Kingaku4ANull()
        TargetData.SetFhyo5_2Kingaku4BNull()
        TargetData.NFhyo5_2Kingaku4C = SourceData.NFhyo5Kingaku4
        TargetData.SetFhyo5_2Kingaku4XNull()

        TargetData.SetFhyo5_2Kingaku5ANull()
        TargetData.SetFhyo5_2Kingaku5BNull()
        TargetData.NFhyo5_2Kingaku5C = SourceData.NFhyo5Kingaku5
        TargetData.SetFhyo5_2Kingaku5XNull()

        'A
        TargetData.SetFhyo5_2Kingaku6ANull()
        TargetData.Fhyo5_2Kingaku6AKbn = False
        'B 旧93条5項表5旧の1項1号ロ、旧1項2号イ
        TargetData.SetFhyo5_2Kingaku6BNull()
        TargetData.Fhyo5_2Kingaku6BKbn = False
        'C
        TargetData.NFhyo5_2Kingaku6C = SourceData.NFhyo5KazeiUriage6
        TargetData.NFhyo5_2Kingaku6CKbn = SourceData.NFhyo5KazeiUriage6Kbn
        'X
        TargetData.SetFhyo5_2Kingaku6XNull()

        TargetData.SetFhyo5_2Kingaku7ANull()
        TargetData.SetFhyo5_2Kingaku7BNull()
        TargetData.NFhyo5_2Kingaku7C = SourceData.NFhyo5KazeiUriage7
        TargetData.SetFhyo5_2Kingaku7XNull()

        TargetData.SetFhyo5_2Kingaku8ANull()
        TargetData.SetFhyo5_2Kingaku8BNull()
        TargetData.NFhyo5_2Kingaku8C = SourceData.NFhyo5KazeiUriage8
        TargetData.SetFhyo5_2Kingaku8XNull()

        TargetData.SetFhyo5_2Kingaku9ANull()
        TargetData.SetFhyo5_2Kingaku9BNull()
        TargetData.NFhyo5_2Kingaku9C = SourceData.NFhyo5KazeiUriage9
        TargetData.SetFhyo5_2Kingaku9XNull()

        TargetData.SetFhyo5_2Kingaku10ANull()
        TargetData.SetFhyo5_2Kingaku10BNull()
        TargetData.NFhyo5_2Kingaku10C = SourceData.NFhyo5KazeiUriage10
        TargetData.SetFhyo5_2Kingaku10XNull()

        TargetData.SetFhyo5_2Kingaku11ANull()
        TargetData.SetFhyo5_2Kingaku11BNull()
        TargetData.NFhyo5_2Kingaku11C = SourceData.NFhyo5KazeiUriage11
        TargetData.SetFhyo5_2Kingaku11XNull()

        TargetData.SetFhyo5_2Kingaku12ANull()
        TargetData.SetFhyo5_2Kingaku12BNull()
        TargetData.NFhyo5_2Kingaku12C = SourceData.NFhyo5KazeiUriage12
        TargetData.SetFhyo5_2Kingaku12XNull()

        TargetData.SetFhyo5_2Kingaku13ANull()
        TargetData.SetFhyo5_2Kingaku13BNull()
        TargetData.NFhyo5_2Kingaku13C = SourceData.NFhyo5Shouhizei13
        TargetData.SetFhyo5_2Kingaku13XNull()

        TargetData.SetFhyo5_2Kingaku14ANull()
        TargetData.Fhyo5_2Kingaku14AKbn = False
        TargetData.SetFhyo5_2Kingaku14BNull()
        TargetData.Fhyo5_2Kingaku14BKbn = False
        TargetData.NFhyo5_2Kingaku14C = SourceData.NFhyo5Shouhizei14
        TargetData.NFhyo5_2Kingaku14CKbn = SourceData.NFhyo5Shouhizei14Kbn
        TargetData.SetFhyo5_2Kingaku14XNull()

        TargetData.SetFhyo5_2Kingaku15ANull()
        TargetData.Fhyo5_2Kingaku15AKbn = False
        TargetData.SetFhyo5_2Kingaku15BNull()
        TargetData.Fhyo5_2Kingaku15BKbn = False
        TargetData.NFhyo5_2Kingaku15C = SourceData.NFhyo5Shouhizei15
        TargetData.NFhyo5_2Kingaku15CKbn = SourceData.NFhyo5Shouhizei15Kbn
        TargetData.SetFhyo5_2Kingaku15XNull()

        TargetData.SetFhyo5_2Kingaku16ANull()
        TargetData.Fhyo5_2Kingaku16AKbn = False
        TargetData.SetFhyo5_2Kingaku16BNull()
        TargetData.Fhyo5_2Kingaku16BKbn = False
        TargetData.NFhyo5_2Kingaku16C = SourceData.NFhyo5Shouhizei16
        TargetData.NFhyo5_2Kingaku16CKbn = SourceData.NFhyo5Shouhizei16Kbn
        TargetData.SetFhyo5_2Kingaku16XNull()

        TargetData.SetFhyo5_2Kingaku17ANull()
        TargetData.Fhyo5_2Kingaku17AKbn = False
        TargetData.SetFhyo5_2Kingaku17BNull()
        TargetData.Fhyo5_2Kingaku17BKbn = False
        TargetData.NFhyo5_2Kingaku17C = SourceData.NFhyo5Shouhizei17
        TargetData.NFhyo5_2Kingaku17CKbn = SourceData.NFhyo5Shouhizei17Kbn
        TargetData.SetFhyo5_2Kingaku17XNull()

        TargetData.SetFhyo5_2Kingaku18ANull()
        TargetData.Fhyo5_2Kingaku18AKbn = False
        TargetData.SetFhyo5_2Kingaku18BNull()
        TargetData.Fhyo5_2Kingaku18BKbn = False
        TargetData.NFhyo5_2Kingaku18C = SourceData.NFhyo5Shouhizei18
        TargetData.NFhyo5_2Kingaku18CKbn = SourceData.NFhyo5Shouhizei18Kbn
        TargetData.SetFhyo5_2Kingaku18XNull()

        TargetData.SetFhyo5_2Kingaku19ANull()
        TargetData.Fhyo5_2Kingaku19AKbn = False
        TargetData.SetFhyo5_2Kingaku19BNull()
        TargetData.Fhyo5_2Kingaku19BKbn = False
        TargetData.NFhyo5_2Kingaku19C = SourceData.NFhyo5Shouhizei19
        TargetData.NFhyo5_2Kingaku19CKbn = SourceData.NFhyo5Shouhizei19Kbn
        TargetData.SetFhyo5_2Kingaku19XNull()

        TargetData.SetFhyo5_2Kingaku20ANull()
        TargetData.Fhyo5_2Kingaku20AKbn = False
        TargetData.SetFhyo5_2Kingaku20BNull()
        TargetData.Fhyo5_2Kingaku20BKbn = False
        TargetData.NFhyo5_2Kingaku20C = SourceData.NFhyo5Sanshutsu20
        TargetData.NFhyo5_2Kingaku20CKbn = SourceData.NFhyo5Sanshutsu20Kbn
        TargetData.SetFhyo5_2Kingaku20XNull()

        TargetData.SetFhyo5_2Kingaku21AMinashiNull()
        TargetData.SetFhyo5_2Kingaku21ANull()
        TargetData.Fhyo5_2Kingaku21AKbn = False
        TargetData.SetFhyo5_2Kingaku21BMinashiNull()
        TargetData.SetFhyo5_2Kingaku21BNull()
        TargetData.Fhyo5_2Kingaku21BKbn = False
        TargetData.SetFhyo5_2Kingaku21CMinashiNull()
        TargetData.NFhyo5_2Kingaku21C = SourceData.NFhyo5Sanshutsu21
        TargetData.NFhyo5_2Kingaku21CKbn = SourceData.NFhyo5Sanshutsu21Kbn
        TargetData.NFhyo5_2Kingaku21XMinashi = SourceData.NFhyo5Sanshutsu21MinashiKbn
        TargetData.SetFhyo5_2Kingaku21XNull()

        TargetData.SetFhyo5_2Kingaku22ANull()
        TargetData.Fhyo5_2Kingaku22AKbn = False
        TargetData.SetFhyo5_2Kingaku22BNull()
        TargetData.Fhyo5_2Kingaku22BKbn = False
        TargetData.NFhyo5_2Kingaku22C = SourceData.NFhyo5Sanshutsu22
        TargetData.NFhyo5_2Kingaku22CKbn = SourceData.NFhyo5Sanshutsu22Kbn
        TargetData.SetFhyo5_2Kingaku22XNull()

        TargetData.SetFhyo5_2Kingaku23ANull()
        TargetData.Fhyo5_2Kingaku23AKbn = False
        TargetData.SetFhyo5_2Kingaku23BNull()
        TargetData.Fhyo5_2Kingaku23BKbn = False
        TargetData.NFhyo5_2Kingaku23C = SourceData.NFhyo5Sanshutsu23
        TargetData.NFhyo5_2Kingaku23CKbn = SourceData.NFhyo5Sanshutsu23Kbn
        TargetData.SetFhyo5_2Kingaku23XNull()

        TargetData.SetFhyo5_2Kingaku24ANull()
        TargetData.Fhyo5_2Kingaku24AKbn = False
        TargetData.SetFhyo5_2Kingaku24BNull()
        TargetData.Fhyo5_2Kingaku24BKbn = False
        TargetData.NFhyo5_2Kingaku24C = SourceData.NFhyo5Sanshutsu24
        TargetData.NFhyo5_2Kingaku24CKbn = SourceData.NFhyo5Sanshutsu24Kbn
        TargetData.SetFhyo5_2Kingaku24XNull()

        TargetData.SetFhyo5_2Kingaku25ANull()
        TargetData.Fhyo5_2Kingaku25AKbn = False
        TargetData.SetFhyo5_2Kingaku25BNull()
        TargetData.Fhyo5_2Kingaku25BKbn = False
        TargetData.NFhyo5_2Kingaku25C = SourceData.NFhyo5Sanshutsu25
        TargetData.NFhyo5_2Kingaku25CKbn = SourceData.NFhyo5Sanshutsu25Kbn
        TargetData.SetFhyo5_2Kingaku25XNull()

        TargetData.SetFhyo5_2Kingaku26ANull()
        TargetData.Fhyo5_2Kingaku26AKbn = False
        TargetData.SetFhyo5_2Kingaku26BNull()
        TargetData.Fhyo5_2Kingaku26BKbn = False
        TargetData.NFhyo5_2Kingaku26C = SourceData.NFhyo5Sanshutsu26
        TargetData.NFhyo5_2Kingaku26CKbn = SourceData.NFhyo5Sanshutsu26Kbn
        TargetData.SetFhyo5_2Kingaku26XNull()

        TargetData.SetFhyo5_2Kingaku27ANull()
        TargetData.Fhyo5_2Kingaku27AKbn = False
        TargetData.SetFhyo5_2Kingaku27BNull()
        TargetData.Fhyo5_2Kingaku27BKbn = False
        TargetData.NFhyo5_2Kingaku27C = SourceData.NFhyo5Sanshutsu27
        TargetData.NFhyo5_2Kingaku27CKbn = SourceData.NFhyo5Sanshutsu27Kbn
        TargetData.SetFhyo5_2Kingaku27XNull()

        TargetData.SetFhyo5_2Kingaku28ANull()
        TargetData.Fhyo5_2Kingaku28AKbn = False
        TargetData.SetFhyo5_2Kingaku28BNull()
        TargetData.Fhyo5_2Kingaku28BKbn = False
        TargetData.NFhyo5_2Kingaku28C = SourceData.NFhyo5Sanshutsu28
        TargetData.NFhyo5_2Kingaku28CKbn = SourceData.NFhyo5Sanshutsu28Kbn
        TargetData.SetFhyo5_2Kingaku28XNull()

        TargetData.SetFhyo5_2Kingaku29ANull()
        TargetData.Fhyo5_2Kingaku29AKbn = False
        TargetData.SetFhyo5_2Kingaku29BNull()
        TargetData.Fhyo5_2Kingaku29BKbn = False
        TargetData.NFhyo5_2Kingaku29C = SourceData.NFhyo5Sanshutsu29
        TargetData.NFhyo5_2Kingaku29CKbn = SourceData.NFhyo5Sanshutsu29Kbn
        TargetData.SetFhyo5_2Kingaku29XNull()

        TargetData.SetFhyo5_2Kingaku30ANull()
        TargetData.Fhyo5_2Kingaku30AKbn = False
        TargetData.SetFhyo5_2Kingaku30BNull()
        TargetData.Fhyo5_2Kingaku30BKbn = False
        TargetData.NFhyo5_2Kingaku30C = SourceData.NFhyo5Sanshutsu30
        TargetData.NFhyo5_2Kingaku30CKbn = SourceData.NFhyo5Sanshutsu30Kbn
        TargetData.SetFhyo5_2Kingaku30XNull()

        TargetData.SetFhyo5_2Kingaku31ANull()
        TargetData.Fhyo5_2Kingaku31AKbn = False
        TargetData.SetFhyo5_2Kingaku31BNull()
        TargetData.Fhyo5_2Kingaku31BKbn = False
        TargetData.NFhyo5_2Kingaku31C = SourceData.NFhyo5Sanshutsu31
        TargetData.NFhyo5_2Kingaku31CKbn = SourceData.NFhyo5Sanshutsu31Kbn
        TargetData.SetFhyo5_2Kingaku31XNull()

        TargetData.SetFhyo5_2Kingaku32ANull()
        TargetData.Fhyo5_2Kingaku32AKbn = False
        TargetData.SetFhyo5_2Kingaku32BNull()
        TargetData.Fhyo5_2Kingaku32BKbn = False
        TargetData.NFhyo5_2Kingaku32C = SourceData.NFhyo5Sanshutsu32
        TargetData.NFhyo5_2Kingaku32CKbn = SourceData.NFhyo5Sanshutsu32Kbn
        TargetData.SetFhyo5_2Kingaku32XNull()

        TargetData.SetFhyo5_2Kingaku33ANull()
        TargetData.Fhyo5_2Kingaku33AKbn = False
        TargetData.SetFhyo5_2Kingaku33BNull()
        TargetData.Fhyo5_2Kingaku33BKbn = False
        TargetData.NFhyo5_2Kingaku33C = SourceData.NFhyo5Sanshutsu33
        TargetData.NFhyo5_2Kingaku33CKbn = SourceData.NFhyo5Sanshutsu33Kbn
        TargetData.SetFhyo5_2Kingaku33XNull()

        TargetData.SetFhyo5_2Kingaku34ANull()
        TargetData.Fhyo5_2Kingaku34AKbn = False
        TargetData.SetFhyo5_2Kingaku34BNull()
        TargetData.Fhyo5_2Kingaku34BKbn = False
        TargetData.NFhyo5_2Kingaku34C = SourceData.NFhyo5Sanshutsu34
        TargetData.NFhyo5_2Kingaku34CKbn = SourceData.NFhyo5Sanshutsu34Kbn
        TargetData.SetFhyo5_2Kingaku34XNull()

        TargetData.SetFhyo5_2Kingaku35ANull()
        TargetData.Fhyo5_2Kingaku35AKbn = False
        TargetData.SetFhyo5_2Kingaku35BNull()
        TargetData.Fhyo5_2Kingaku35BKbn = False
        TargetData.NFhyo5_2Kingaku35C = SourceData.NFhyo5Sanshutsu35
        TargetData.NFhyo5_2Kingaku35CKbn = SourceData.NFhyo5Sanshutsu35Kbn
        TargetData.SetFhyo5_2Kingaku35XNull()

        TargetData.SetFhyo5_2Kingaku36ANull()
        TargetData.Fhyo5_2Kingaku36AKbn = False
        TargetData.SetFhyo5_2Kingaku36BNull()
        TargetData.Fhyo5_2Kingaku36BKbn = False
        TargetData.NFhyo5_2Kingaku36C = SourceData.NFhyo5Sanshutsu36
        TargetData.NFhyo5_2Kingaku36CKbn = SourceData.NFhyo5Sanshutsu36Kbn
        TargetData.SetFhyo5_2Kingaku36XNull()

        TargetData.SetFhyo5_2Keisanshiki37ANull()
        TargetData.Fhyo5_2Keisanshiki37AKbn = False
        TargetData.SetFhyo5_2Kingaku37ANull()
        TargetData.Fhyo5_2Kingaku37AKbn = False
        TargetData.SetFhyo5_2Keisanshiki37BNull()
        TargetData.Fhyo5_2Keisanshiki37BKbn = False
        TargetData.SetFhyo5_2Kingaku37BNull()
        TargetData.Fhyo5_2Kingaku37BKbn = False
        TargetData.SetFhyo5_2Keisanshiki37CNull()
        TargetData.Fhyo5_2Keisanshiki37CKbn = False
        TargetData.NFhyo5_2Kingaku37C = SourceData.NFhyo5Sanshutsu37
        TargetData.NFhyo5_2Kingaku37CKbn = SourceData.NFhyo5Sanshutsu37Kbn

        ' The null check must run before the read. Reading a null column through a typed DataRow
        ' property throws StrongTypingException, so a null source selection is carried over as a
        ' null target value rather than being converted.
        If SourceData.IsFhyo5Sanshutsu37SelectNull = True Then
            TargetData.SetFhyo5_2Keisanshiki37XNull()

        Else
            ' CStr turns the source selection into the text form the target column holds. If the
            ' selection were the number 2, the target would receive "2".
            TargetData.NFhyo5_2Keisanshiki37X = CStr(SourceData.NFhyo5Sanshutsu37Select)
        End If

        ' The flag is copied after the If block and outside both branches, so the target flag
        ' matches the source flag even when the selection value itself is null.
        TargetData.NFhyo5_2Keisanshiki37XKbn = SourceData.NFhyo5Sanshutsu37SelectKbn
        TargetData.SetFhyo5_2Kingaku37XNull()

    End Sub

#End Region

End Class
