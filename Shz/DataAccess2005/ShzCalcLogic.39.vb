' Fills the amount columns of the first row of T_Shz10PerShinkokushoIppan and returns the same
' DataSet. Each IppanKingakuN whose matching Kbn flag is false is copied from
' T_Shz10PerKazeihyojun or from an appendix (付表) row; a flagged amount keeps the entered value.
' ShinkokushoYoshikiKbn "5" with FuhyoYoshikiKbn "0" switches the appendix source to the VR030
' 1-3/2-3 tables. Totals are derived top to bottom, so each later column reads ones already
' written above it, and ShinkokushoKbn 1–4 decides which results are forced to zero or clamped.
' Last, DatasetLimitCheck bounds the table to ±99999999999999.
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' 確定申告書(一般用）
    ''' </summary>
    ''' <param name="userContext">使用者內容資料</param>
    ''' <param name="ds">計算スキームデータ格納用データセット</param>
    ''' <returns>計算スキームデータ格納用データセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function Shz10PerShinkokushoIppan(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

        '確定申告書(一般用）情報が無い時は処理を行わない
        If Not ds.Tables.Contains("T_Shz10PerShinkokushoIppan") Then
            ' Only the main table is checked. The later Rows(0) reads on T_Shz10PerKazeihyojun,
            ' T_ShzBase and T_Shz10PerFhyo1_1Ippan assume each of those tables exists and has a
            ' row.
            Return ds
        End If

        '確定申告書(一般用）
        Dim dr As System.Data.DataRow
        '基本情報
        Dim drShzBase As System.Data.DataRow
        '付表1-1_一般用
        Dim drShz10PerFhyo1_1Ippan As System.Data.DataRow
        '付表1-3_全部_一般用
        Dim drShzVR030Fhyo1_3Ippan As System.Data.DataRow = Nothing
        '付表2-3_全部_一般用
        Dim drShzVR030Fhyo2_3Ippan As System.Data.DataRow = Nothing
        '付表2-1_一般用
        Dim drShzFhyo2_1Ippan As System.Data.DataRow
        '課税標準額等
        Dim drShz10PerKazeihyojun As System.Data.DataRow

        '確定申告書（一般用）
        dr = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)

        '申告書区分がない、または１～４以外の場合
        If ShzNullReplace.NInt(dr("ShinkokushoKbn")) < 1 OrElse ShzNullReplace.NInt(dr("ShinkokushoKbn")) > 4 Then
            ' Anything NInt reads as below 1 or above 4 becomes "1". This way every later string
            ' comparison sees one of "1" to "4". The value is written as a string, which is what
            ' those NStr comparisons expect.
            dr("ShinkokushoKbn") = "1"
        End If

        '申告書区分が"２：中間"、”4：中間＋”以外は、
        '中間申告対象期間を初期化する
        If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) <> "2" AndAlso ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) <> "4" Then
            ' For ShinkokushoKbn 1 and 3, any entered interim period is discarded, so it never
            ' survives into the returned row.
            dr("FromChukanShinkokuKikan") = DBNull.Value
            dr("ToChukanShinkokuKikan") = DBNull.Value
        End If

        '課税期間が空の場合
        If IsDBNull(dr("FromKazeiKikan")) Then
            ' Fills only a DBNull start date, using the user context's fiscal year start; an
            ' entered date is kept.
            dr("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
        End If
        '課税期間が空の場合
        If IsDBNull(dr("ToKazeiKikan")) Then
            ' Same default as the start date, taken from the fiscal year end.
            dr("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
        End If

        '課税標準額等
        drShz10PerKazeihyojun = ds.Tables("T_Shz10PerKazeihyojun").Rows(0)

        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku1Kbn")) Then
            '課税標準額等から取得
            dr("IppanKingaku1") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(drShz10PerKazeihyojun("Kingaku1"), False), -3)

        Else
            '入力値を切捨て
            dr("IppanKingaku1") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku1"), False), -3)
        End If

        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku2Kbn")) Then
            '課税標準額等から取得
            dr("IppanKingaku2") = ShzNullReplace.NDec(drShz10PerKazeihyojun("Kingaku11"), False)
        End If

        '全ての付表の情報を取得
        drShzBase = ds.Tables("T_ShzBase").Rows(0)
        ' Kingaku3, 4, 6 and 17–20 read this row whenever the VR030 switch below is off.
        drShz10PerFhyo1_1Ippan = ds.Tables("T_Shz10PerFhyo1_1Ippan").Rows(0)

        'VRの場合、「全部」を使用
        If drShzBase("ShinkokushoYoshikiKbn").Equals("5") Then
            ' ShinkokushoYoshikiKbn "5" loads all three VR030 rows whatever FuhyoYoshikiKbn is, so
            ' those tables must hold a row in that case. The 2-1 row chosen here is read only when
            ' the switch below is off.
            drShzFhyo2_1Ippan = ds.Tables("T_ShzVR030Fhyo2_1Ippan").Rows(0)
            drShzVR030Fhyo1_3Ippan = ds.Tables("T_ShzVR030Fhyo1_3Ippan").Rows(0)
            drShzVR030Fhyo2_3Ippan = ds.Tables("T_ShzVR030Fhyo2_3Ippan").Rows(0)
        Else
            ' For other forms the two VR030 rows stay Nothing. That works only because the switch
            ' below can be True only for form "5".
            drShzFhyo2_1Ippan = ds.Tables("T_Shz10PerFhyo2_1Ippan").Rows(0)
        End If

        '「全部」の付表を使用するかの判定
        Dim isIppanKingaku3_4_6 As Boolean = False
        ' Object.Equals against the String "5" matches only when the stored value is that exact
        ' string.
        If drShzBase("ShinkokushoYoshikiKbn").Equals("5") _
            AndAlso drShzBase("FuhyoYoshikiKbn").Equals("0") Then
            isIppanKingaku3_4_6 = True
        End If

        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku3Kbn")) Then
            '付表の判定
            If isIppanKingaku3_4_6 Then
                '付表1-3_全部_一般用
                dr("IppanKingaku3") = ShzNullReplace.NDec(drShzVR030Fhyo1_3Ippan("Fhyo1_3Kingaku3C"), False)
                isIppanKingaku3_4_6 = True
            Else
                '付表1-1_一般用
                dr("IppanKingaku3") = ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku3F"), False)
            End If
        End If

        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku4Kbn")) Then
            '付表の判定
            If isIppanKingaku3_4_6 Then
                '付表1-3_全部_一般用
                dr("IppanKingaku4") = ShzNullReplace.NDec(drShzVR030Fhyo1_3Ippan("Fhyo1_3Kingaku4C"), False)
            Else
                '付表1-1_一般用
                dr("IppanKingaku4") = ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku4F"), False)
            End If
        End If

        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku5Kbn")) Then
            '課税標準額等から取得
            dr("IppanKingaku5") = ShzNullReplace.NDec(drShz10PerKazeihyojun("Kingaku17"), False)
        End If

        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku6Kbn")) Then
            '付表の判定
            If isIppanKingaku3_4_6 Then
                '付表1-3_全部_一般用
                dr("IppanKingaku6") = ShzNullReplace.NDec(drShzVR030Fhyo1_3Ippan("Fhyo1_3Kingaku6C"), False)
            Else
                '付表1-1_一般用
                dr("IppanKingaku6") = ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku6F"), False)
            End If
        End If

        ' Kingaku7 is the sum of 4, 5 and 6, whether each came from its source or from entry.
        dr("IppanKingaku7") = ShzNullReplace.NDec(dr("IppanKingaku4"), False) + ShzNullReplace.NDec(dr("IppanKingaku5"), False) + ShzNullReplace.NDec(dr("IppanKingaku6"), False)
        ' 控除不足還付税額と差引税額
        If (ShzNullReplace.NDec(dr("IppanKingaku2"), False) + ShzNullReplace.NDec(dr("IppanKingaku3"), False) - ShzNullReplace.NDec(dr("IppanKingaku7"), False)) < 0 Then
            ' When 2+3 falls short of 7, the shortfall goes to Kingaku8 as a positive amount and 9
            ' is zero. For example, 2=50,000, 3=1,000 and 7=80,000 give 8=29,000.
            dr("IppanKingaku8") = ShzNullReplace.NDec(dr("IppanKingaku7"), False) - ShzNullReplace.NDec(dr("IppanKingaku2"), False) - ShzNullReplace.NDec(dr("IppanKingaku3"), False)
            dr("IppanKingaku9") = 0D
        Else
            dr("IppanKingaku8") = 0D
            ' Otherwise the surplus goes to Kingaku9, rounded down at the hundreds digit (-2). For
            ' example, 2=100,000, 3=0 and 7=30,050 give 69,950, which becomes 69,900.
            dr("IppanKingaku9") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku2"), False) + ShzNullReplace.NDec(dr("IppanKingaku3"), False) - ShzNullReplace.NDec(dr("IppanKingaku7"), False), -2)
        End If

        ' Form "4" with ShinkokushoKbn 2 or 4 drops any amount computed into Kingaku8.
        If drShzBase("ShinkokushoYoshikiKbn").Equals("4") Then
            'Yoshiki4の場合
            If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
                dr("IppanKingaku8") = 0D
            End If
        End If
        ' 中間納付税額
        If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
            ' Kingaku10 is entry-only. It is zeroed for ShinkokushoKbn 2 and 4 and otherwise
            ' rounded down at the hundreds digit before it is netted against 9.
            dr("IppanKingaku10") = 0D
        Else
            dr("IppanKingaku10") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku10"), False), -2)
        End If

        ' 納付税額と中間納付還付税額
        If (ShzNullReplace.NDec(dr("IppanKingaku9"), False) - ShzNullReplace.NDec(dr("IppanKingaku10"), False)) >= 0 Then
            ' Of 11 and 12, at most one is non-zero. For example, 9=69,900 and 10=20,000 give
            ' 11=49,900; 9=0 and 10=20,000 give 12=20,000.
            dr("IppanKingaku11") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku9"), False) - ShzNullReplace.NDec(dr("IppanKingaku10"), False), -2)
            dr("IppanKingaku12") = 0D
        Else
            dr("IppanKingaku11") = 0D
            dr("IppanKingaku12") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku10"), False) - ShzNullReplace.NDec(dr("IppanKingaku9"), False), -2)
        End If
        ' 申告書区分
        If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
            ' Applied after the split, so ShinkokushoKbn 2 and 4 never report Kingaku12 even when
            ' 10 exceeded 9.
            dr("IppanKingaku12") = 0D
        End If

        If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "1" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" Then
            ' 申告書区分 1 通常
            ' 申告書区分 2 中間
            dr("IppanKingaku13") = 0D
            ' For ShinkokushoKbn 1 and 2, both 13 and the difference 14 are cleared, including any
            ' entered 13.
            dr("IppanKingaku14") = 0D
        Else
            ' Kingaku14 = −8 + 11 − 12 − 13, rounded down at the hundreds digit. Kingaku13 is read
            ' as entered. For example, 8=0, 11=49,900 and 13=30,000 give 19,900.
            dr("IppanKingaku14") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku8"), False) * (-1) + ShzNullReplace.NDec(dr("IppanKingaku11"), False) - ShzNullReplace.NDec(dr("IppanKingaku12"), False) - ShzNullReplace.NDec(dr("IppanKingaku13"), False), -2)
            If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" _
                AndAlso ShzNullReplace.NDec(dr("IppanKingaku14"), False) < 0 Then
                ' Only ShinkokushoKbn 4 clamps a negative difference to zero; under 3 it may stay
                ' negative.
                dr("IppanKingaku14") = 0D
            End If
        End If

        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku15Kbn")) Then
            '付表2-3_全部_一般用
            If isIppanKingaku3_4_6 Then
                ' With the VR030 switch on, 15 and 16 come from 2-3 column C; otherwise they come
                ' from the 2-1 row picked earlier, column F.
                dr("IppanKingaku15") = ShzNullReplace.NDec(drShzVR030Fhyo2_3Ippan("Fhyo2_3Kingaku4C"), False)
            Else
                '付表2-1_一般用
                dr("IppanKingaku15") = ShzNullReplace.NDec(drShzFhyo2_1Ippan("Fhyo2_1Kingaku4F"), False)
            End If
        End If

        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku16Kbn")) Then
            '付表2-3_全部_一般用
            If isIppanKingaku3_4_6 Then
                dr("IppanKingaku16") = ShzNullReplace.NDec(drShzVR030Fhyo2_3Ippan("Fhyo2_3Kingaku7C"), False)
            Else
                '付表2-1_一般用
                dr("IppanKingaku16") = ShzNullReplace.NDec(drShzFhyo2_1Ippan("Fhyo2_1Kingaku7F"), False)
            End If
        End If

        ' The two flags give four cases. If neither is set, both are derived. If only 18 is
        ' flagged, 17 is zeroed and the entered 18 is kept. If only 17 is flagged, 18 is zeroed.
        ' If both are flagged, both entries are kept.
        If Not ShzNullReplace.NBool(dr("IppanKingaku17Kbn")) Then
            If Not ShzNullReplace.NBool(dr("IppanKingaku18Kbn")) Then
                '付表1-3_全部_一般用
                If isIppanKingaku3_4_6 Then
                    dr("IppanKingaku17") = ShzNullReplace.NDec(drShzVR030Fhyo1_3Ippan("Fhyo1_3Kingaku10C"), False)
                    dr("IppanKingaku18") = ShzNullReplace.NDec(drShzVR030Fhyo1_3Ippan("Fhyo1_3Kingaku11C"), False)
                Else
                    '付表1-1_一般用
                    If ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku13F"), False) < 0 Then
                        ' A negative appendix 13F is reported as a positive amount in 17. A
                        ' non-negative one is reported in 18, so only one of the two is non-zero.
                        dr("IppanKingaku17") = ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku13F"), False) * (-1)
                        dr("IppanKingaku18") = 0D
                    Else
                        dr("IppanKingaku17") = 0D
                        ' This rounding is repeated for every case of 18 further below.
                        dr("IppanKingaku18") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku13F"), False), -2)
                    End If
                End If
            Else
                dr("IppanKingaku17") = 0D
            End If
        Else
            If Not ShzNullReplace.NBool(dr("IppanKingaku18Kbn")) Then
                dr("IppanKingaku18") = 0D
            End If
        End If

        If drShzBase("ShinkokushoYoshikiKbn").Equals("4") Then
            'Yoshiki4の場合
            If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
                ' Same rule as for Kingaku8: form "4" with ShinkokushoKbn 2 or 4 zeroes 17, even
                ' when it was entered.
                dr("IppanKingaku17") = 0D
            End If
        End If

        ' Kingaku19 and 20 have no Kbn flag, so they are always overwritten from the appendix.
        If isIppanKingaku3_4_6 Then
            '付表1-3_全部_一般用
            dr("IppanKingaku19") = ShzNullReplace.NDec(drShzVR030Fhyo1_3Ippan("Fhyo1_3Kingaku12C"), False)

            dr("IppanKingaku20") = ShzNullReplace.NDec(drShzVR030Fhyo1_3Ippan("Fhyo1_3Kingaku13C"), False)
        Else
            If ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku16F"), False) < 0 Then
                ' As with 17/18, a negative appendix 16F goes to 19 as a positive amount and a
                ' non-negative one goes to 20.
                dr("IppanKingaku19") = ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku16F"), False) * (-1)

                dr("IppanKingaku20") = 0D
            Else
                dr("IppanKingaku19") = 0D

                dr("IppanKingaku20") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(drShz10PerFhyo1_1Ippan("Fhyo1_1Kingaku16F"), False), -2)
            End If
        End If

        ' Entered or derived, 18 is rounded down at the hundreds digit here. This covers the
        ' flagged paths that skipped the rounding above.
        dr("IppanKingaku18") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku18"), False), -2)

        If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
            ' Runs after 19 is set, so ShinkokushoKbn 2 and 4 always end with 19 at zero.
            dr("IppanKingaku19") = 0D
        End If

        ' 申告書区分
        If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
            dr("IppanKingaku21") = 0D
        Else
            ' Kingaku21 is entry-only and is rounded down at the hundreds digit before being
            ' netted against 20.
            dr("IppanKingaku21") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku21"), False), -2)
        End If

        ' Same one-sided split as 11/12. For example, 20=30,000 and 21=45,000 give 22=0 and
        ' 23=15,000.
        If ShzNullReplace.NDec(dr("IppanKingaku20"), False) - ShzNullReplace.NDec(dr("IppanKingaku21"), False) >= 0 Then
            dr("IppanKingaku22") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku20"), False) - ShzNullReplace.NDec(dr("IppanKingaku21"), False), -2)
            dr("IppanKingaku23") = 0D
        Else
            dr("IppanKingaku22") = 0D
            dr("IppanKingaku23") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku21"), False) - ShzNullReplace.NDec(dr("IppanKingaku20"), False), -2)
        End If

        ' 申告書区分
        If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
            dr("IppanKingaku23") = 0D
        End If

        ' Kingaku25 = −19 + 22 − 23 − 24, rounded down at the hundreds digit. It is computed
        ' before 24 is cleared, but for the kinds where 24 is cleared, 25 is cleared with it.
        dr("IppanKingaku25") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(dr("IppanKingaku19"), False) * (-1) + (ShzNullReplace.NDec(dr("IppanKingaku22"), False)) - (ShzNullReplace.NDec(dr("IppanKingaku23"), False)) - (ShzNullReplace.NDec(dr("IppanKingaku24"), False)), -2)

        ' 申告書区分
        If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "1" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" Then
            ' １：通常、２：中間
            dr("IppanKingaku24") = 0D
            dr("IppanKingaku25") = 0D
        ElseIf ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
            ' ４：中間＋
            If ShzNullReplace.NDec(dr("IppanKingaku25"), False) < 0 Then
                ' Only ShinkokushoKbn 4 clamps a negative 25; under 3 it may stay negative.
                dr("IppanKingaku25") = 0D
            End If
        End If
        '区分が立っていない場合
        If Not ShzNullReplace.NBool(dr("IppanKingaku26Kbn")) Then
            ' 申告書区分
            If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "1" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" Then
                ' １：通常、２：中間
                dr("IppanKingaku26") = (ShzNullReplace.NDec(dr("IppanKingaku11"), False) + ShzNullReplace.NDec(dr("IppanKingaku22"), False)) - (ShzNullReplace.NDec(dr("IppanKingaku8"), False) + ShzNullReplace.NDec(dr("IppanKingaku12"), False) + ShzNullReplace.NDec(dr("IppanKingaku19"), False) + ShzNullReplace.NDec(dr("IppanKingaku23"), False))
            ElseIf ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "3" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
                ' ３：修正、４：修正＋
                dr("IppanKingaku26") = ShzNullReplace.NDec(dr("IppanKingaku14"), False) + ShzNullReplace.NDec(dr("IppanKingaku25"), False)
            End If
            ' Kingaku26 is (11+22) − (8+12+19+23) for ShinkokushoKbn 1 and 2, and 14+25 for 3 and
            ' 4. For 2 and 4, a negative result is then clamped to zero.
            If ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "2" OrElse ShzNullReplace.NStr(dr("ShinkokushoKbn"), False) = "4" Then
                ' ２：中間、４：中間＋
                If ShzNullReplace.NDec(dr("IppanKingaku26"), False) < 0 Then
                    dr("IppanKingaku26") = 0D
                End If
            End If
        End If
        ' Clearing the local reference leaves the row in the table. The limit check reads the
        ' table again by name.
        dr = Nothing
        '項目チェック
        ds = DatasetLimitCheck(ds, "T_Shz10PerShinkokushoIppan", 99999999999999D, -99999999999999D)

        '-----------------------------------------------------
        ' 【返却】計算スキームデータ
        '-----------------------------------------------------
        Return ds

    End Function

End Class
