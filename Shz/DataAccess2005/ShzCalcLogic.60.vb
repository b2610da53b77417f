' Fills the single row of the general-method consumption tax return table by copying amounts from
' the tax-base row and the attached schedule rows, then deriving the difference, interim and total
' columns from them. Most amount columns have a matching "Kbn" flag: when the flag is false the
' value is recalculated, when true the value already in the row is kept, sometimes only truncated.
' The source for a column depends on two switches in T_ShzBase: the two-tenths special rule flag
' selects the Fhyo6x row; otherwise FuhyoYoshikiKbn picks the Fhyo1_3/Fhyo2_3 rows or the
' Fhyo1_1/Fhyo2_1 rows. ShinkokushoKbn, forced into 1 to 4, then zeroes or clamps columns, so the
' steps must run top to bottom because later columns read earlier results.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005


Partial Public Class ShzCalcLogic

#Region "作成機能"

#Region "消費・地方消費税 作成機能"

#Region "消費税申告書（一般用）"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 消費税申告書（一般用）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds">計算対象データセット</param>
    ''' <returns>計算後データセット</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function ShzVR051ShinkokushoIppan(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet


        ' Without the return table there is nothing to compute, so the data set is handed back
        ' untouched and no other table is read.
        If Not (ds.Tables.Contains("T_ShzVR051ShinkokushoIppan")) Then
            Return ds
        End If

        ' Only row 0 is used, here and in every other table below, so each table must hold at
        ' least one row or the Rows(0) access throws.
        With ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)

            '申告書区分　異常値補正
            If (ShzNullReplace.NInt(.Item("ShinkokushoKbn"))) < 1 OrElse _
               (ShzNullReplace.NInt(.Item("ShinkokushoKbn"))) > 4 Then
                ' Any kind outside 1 to 4, including a null that converts below 1, falls back to
                ' "1"; every later branch only tests the values "1" to "4".
                .Item("ShinkokushoKbn") = "1"
            End If

            '中間申告期間　クリア判定
            If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False)) <> "2" AndAlso _
               (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False)) <> "4" Then
                ' Only kinds 2 and 4 keep the interim period dates; the same two kinds also zero
                ' several columns further down.
                .Item("FromChukanShinkokuKikan") = System.DBNull.Value
                .Item("ToChukanShinkokuKikan") = System.DBNull.Value
            End If

            '課税期間のClass設定値
            '（画面入力の事業年度条件）
            If IsDBNull(.Item("FromKazeiKikan")) Then
                ' Each missing taxable-period bound falls back separately to the fiscal-year bound
                ' of the client in the user context, so an entered start date survives even when
                ' the end date is defaulted.
                .Item("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
            End If
            If IsDBNull(.Item("ToKazeiKikan")) Then
                .Item("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
            End If

            ' The tax-base row holds the two switches used below: the two-tenths special rule flag
            ' and the schedule layout flag.
            Dim drBase As DataRow = ds.Tables("T_ShzBase").Rows(0)

            '二割特例適用の場合
            If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then
                ' Under the special rule the deduction calculation choice is overwritten with "8",
                ' whatever the user chose.
                .Item("KoujoZeigakuCalc") = "8"
            End If

            ' This tax-base standard row is both a source for columns 1, 2 and 5 and, under the
            ' special rule, a target written near the end.
            Dim drKazeihyojun As DataRow = ds.Tables("T_Shz10PerKazeihyojun").Rows(0)

            '「一般」１　0，000の位を切り捨て（Floor)
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku1Kbn"))) Then
                ' When not entered by hand, column 1 takes Kingaku1 with the digits below the
                ' thousands place cut off, as the column note says; a hand-entered value gets the
                ' same cut, so column 1 always ends in whole thousands.
                .Item("IppanKingaku1") = Math.RoundDown(ShzNullReplace.NDec(drKazeihyojun.Item("Kingaku1"), False), -3)
            Else
                .Item("IppanKingaku1") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku1"), False), -3)
            End If


            '「一般」　２
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku2Kbn"))) Then
                ' Column 2 is copied without rounding, unlike column 1.
                .Item("IppanKingaku2") = ShzNullReplace.NDec(drKazeihyojun.Item("Kingaku11"), False)
            End If

            ' All five schedule rows are fetched whichever branch later reads them, so all five
            ' tables must exist even when only some are used.
            Dim drFhyo1_1 As DataRow = ds.Tables("T_Shz10PerFhyo1_1Ippan").Rows(0)
            Dim drFhyo2_1 As DataRow = ds.Tables("T_ShzVR051Fhyo2_1Ippan").Rows(0)
            Dim drFhyo1_3 As DataRow = ds.Tables("T_ShzVR030Fhyo1_3Ippan").Rows(0)
            Dim drFhyo2_3 As DataRow = ds.Tables("T_ShzVR051Fhyo2_3Ippan").Rows(0)
            Dim drFhyo6 As DataRow = ds.Tables("T_ShzVR051Fhyo6x").Rows(0)

            '課税書式判定
            Dim blnKazeiHoushiki As Boolean = False

            ' The flag is true only when the layout column compares equal to the string "0"; it is
            ' then used to pick Fhyo1_3/Fhyo2_3 over Fhyo1_1/Fhyo2_1 for columns 3, 4, 6, 15 to
            ' 20.
            If drBase.Item("FuhyoYoshikiKbn").Equals("0") Then
                blnKazeiHoushiki = True
            End If

            '「一般」　３
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku3Kbn"))) Then

                ' The special rule is tested before the layout flag, so when it is on the Fhyo6x
                ' row wins whatever the layout is.
                If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then
                    '二割特例適用の場合
                    .Item("IppanKingaku3") = ShzNullReplace.NDec(drFhyo6.Item("Fhyo6Kingaku4C"), False)

                Else
                    '二割特例適用でない場合
                    If (blnKazeiHoushiki = True) Then
                        .Item("IppanKingaku3") = ShzNullReplace.NDec(drFhyo1_3.Item("Fhyo1_3Kingaku3C"), False)
                        blnKazeiHoushiki = True
                    Else
                        .Item("IppanKingaku3") = ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku3F"), False)
                    End If
                End If

            End If

            '「一般」　４
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku4Kbn"))) Then

                ' Column 4 follows the same three-way source choice as column 3, reading the
                ' Kingaku4 columns of the chosen schedule.
                If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then
                    '二割特例適用の場合
                    .Item("IppanKingaku4") = ShzNullReplace.NDec(drFhyo6.Item("Fhyo6Kingaku7C"), False)
                Else
                    If (blnKazeiHoushiki = True) Then
                        .Item("IppanKingaku4") = ShzNullReplace.NDec(drFhyo1_3.Item("Fhyo1_3Kingaku4C"), False)
                    Else
                        .Item("IppanKingaku4") = ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku4F"), False)
                    End If
                End If

            End If

            '「一般」　５
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku5Kbn"))) Then
                ' Column 5 always comes from the tax-base row, with no dependence on the special
                ' rule or the layout flag.
                .Item("IppanKingaku5") = ShzNullReplace.NDec(drKazeihyojun.Item("Kingaku17"), False)
            End If

            '「一般」　６
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku6Kbn"))) Then
                ' Column 6 repeats the three-way choice, taking Fhyo6Kingaku8C under the special
                ' rule.
                If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then
                    '二割特例適用の場合
                    .Item("IppanKingaku6") = ShzNullReplace.NDec(drFhyo6.Item("Fhyo6Kingaku8C"), False)
                Else
                    If (blnKazeiHoushiki = True) Then
                        .Item("IppanKingaku6") = ShzNullReplace.NDec(drFhyo1_3.Item("Fhyo1_3Kingaku6C"), False)
                    Else
                        .Item("IppanKingaku6") = ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku6F"), False)
                    End If
                End If

            End If

            '「一般」　７　＝　４＋５＋６
            .Item("IppanKingaku7") = ShzNullReplace.NDec(.Item("IppanKingaku4"), False) + ShzNullReplace.NDec(.Item("IppanKingaku5"), False) + ShzNullReplace.NDec(.Item("IppanKingaku6"), False)

            ' Columns 8 and 9 split the net of 2+3 against 7 so only one is non-zero; e.g. 2=500,
            ' 3=0, 7=800 gives 500-800=-300, so 8=300 and 9=0, while 7=200 would give 8=0 and
            ' 9=300 truncated to hundreds.
            If ShzNullReplace.NDec(.Item("IppanKingaku2"), False) + ShzNullReplace.NDec(.Item("IppanKingaku3"), False) - ShzNullReplace.NDec(.Item("IppanKingaku7"), False) < 0 Then
                '「一般」　８　＝　７－（２＋３）
                .Item("IppanKingaku8") = ShzNullReplace.NDec(.Item("IppanKingaku7"), False) - ShzNullReplace.NDec(.Item("IppanKingaku2"), False) - ShzNullReplace.NDec(.Item("IppanKingaku3"), False)

                '「一般」　９　=  ０
                .Item("IppanKingaku9") = (0D)
            Else
                '「一般」　８　=  ０
                .Item("IppanKingaku8") = (0D)
                '「一般」　９　= ２＋３－７
                .Item("IppanKingaku9") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku2"), False) + ShzNullReplace.NDec(.Item("IppanKingaku3"), False) - ShzNullReplace.NDec(.Item("IppanKingaku7"), False), -2)
            End If


            '「一般」　10
            If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4") Then
                ' Interim kinds 2 and 4 never carry a prior interim payment in column 10; the
                ' other kinds keep the entered value truncated to hundreds.
                .Item("IppanKingaku10") = 0D
            Else
                '「一般」　10
                .Item("IppanKingaku10") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku10"), False), -2)
            End If


            ' Columns 11 and 12 split 9 minus 10 the same way; e.g. 9=1200 and 10=500 give 11=700
            ' and 12=0, while 10=1500 gives 11=0 and 12=300.
            If (ShzNullReplace.NDec(.Item("IppanKingaku9"), False) - ShzNullReplace.NDec(.Item("IppanKingaku10"), False) >= 0) Then
                .Item("IppanKingaku11") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku9"), False) - ShzNullReplace.NDec(.Item("IppanKingaku10"), False), -2)
                .Item("IppanKingaku12") = (0D)
            Else
                .Item("IppanKingaku11") = (0D)
                .Item("IppanKingaku12") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku10"), False) - ShzNullReplace.NDec(.Item("IppanKingaku9"), False), -2)
            End If

            ' For kinds 2 and 4 the refund side is dropped after the split, so a negative 9 minus
            ' 10 leaves both 11 and 12 at zero.
            If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4") Then
                .Item("IppanKingaku12") = (0D)
            End If

            ' Kinds 1 and 2 clear columns 13 and 14; kinds 3 and 4 compute 14 from the values
            ' already in 13 and the columns above.
            If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "1") OrElse ((ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2")) Then
                .Item("IppanKingaku13") = (0D)
                .Item("IppanKingaku14") = (0D)

            Else
                ' Column 14 is minus 8 plus 11 minus 12 minus 13, truncated to hundreds; column 13
                ' is not set by this method, so whatever is already stored in it is used.
                .Item("IppanKingaku14") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku8"), False) * (-1) + ShzNullReplace.NDec(.Item("IppanKingaku11"), False) - ShzNullReplace.NDec(.Item("IppanKingaku12"), False) - ShzNullReplace.NDec(.Item("IppanKingaku13"), False), -2)

                'Mantis #8401 消費税申告書（一般用）（様式第11号）全般 中間申告のみの時も計算項目「[17] 差引税額  又は損失額　14欄」0円以上で記載するよう修正して下さい。
                If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4") Then '4.中間申告のみの場合
                    ' For kind 4 only, a negative column 14 is raised to zero; kind 3 may keep a
                    ' negative result.
                    If (ShzNullReplace.NDec(.Item("IppanKingaku14"), False)) < 0 Then
                        .Item("IppanKingaku14") = 0D
                    End If
                End If

            End If

            '「一般」　15
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku15Kbn"))) Then
                ' Under the special rule columns 15 and 16 are forced to zero, even though their
                ' flags were false; the other cases read Kingaku4 and Kingaku7 of the Fhyo2
                ' schedule chosen by the layout flag.
                If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then
                    '二割特例適用の場合
                    .Item("IppanKingaku15") = 0D
                Else
                    '二割特例適用でない場合
                    If (blnKazeiHoushiki = True) Then
                        .Item("IppanKingaku15") = ShzNullReplace.NDec(drFhyo2_3.Item("Fhyo2_3Kingaku4C"), False)
                    Else
                        .Item("IppanKingaku15") = ShzNullReplace.NDec(drFhyo2_1.Item("Fhyo2_1Kingaku4F"), False)
                    End If
                End If
            End If

            '「一般」　16
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku16Kbn"))) Then
                If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then
                    '二割特例適用の場合
                    .Item("IppanKingaku16") = 0D
                Else
                    If (blnKazeiHoushiki = True) Then
                        .Item("IppanKingaku16") = ShzNullReplace.NDec(drFhyo2_3.Item("Fhyo2_3Kingaku7C"), False)
                    Else
                        .Item("IppanKingaku16") = ShzNullReplace.NDec(drFhyo2_1.Item("Fhyo2_1Kingaku7F"), False)
                    End If
                End If
            End If

            '「一般」　17
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku17Kbn"))) Then
                '「一般」　18
                If Not (ShzNullReplace.NBool(.Item("IppanKingaku18Kbn"))) Then
                    ' Both flags false means 17 and 18 are derived together; under the special
                    ' rule they mirror columns 8 and 9, with 18 truncated to hundreds.
                    If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then
                        '二割特例適用の場合
                        .Item("IppanKingaku17") = ShzNullReplace.NDec(.Item("IppanKingaku8"), False)
                        .Item("IppanKingaku18") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku9"), False), -2)
                    Else
                        '二割特例適用でない場合
                        If (blnKazeiHoushiki = True) Then
                            .Item("IppanKingaku17") = ShzNullReplace.NDec(drFhyo1_3.Item("Fhyo1_3Kingaku10C"), False)
                            .Item("IppanKingaku18") = Math.RoundDown(ShzNullReplace.NDec(drFhyo1_3.Item("Fhyo1_3Kingaku11C"), False), -2)
                        Else
                            ' On the Fhyo1_1 path a single signed amount feeds both columns: a
                            ' negative 13F goes to 17 as a positive number with 18 zero, otherwise
                            ' 18 gets it truncated and 17 is zero; e.g. -400 gives 17=400, 18=0.
                            If ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku13F"), False) < 0 Then
                                .Item("IppanKingaku17") = ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku13F"), False) * (-1)
                                .Item("IppanKingaku18") = (0D)
                            Else
                                .Item("IppanKingaku17") = (0D)
                                .Item("IppanKingaku18") = Math.RoundDown(ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku13F"), False), -2)
                            End If
                        End If
                    End If
                Else
                    ' A hand-entered 18 with a calculated 17 keeps only 18, truncated, and clears
                    ' 17.
                    .Item("IppanKingaku17") = (0D)
                    .Item("IppanKingaku18") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku18"), False), -2)
                End If
            Else
                ' When 17 is hand-entered it is left as is, and 18 is cleared unless it is
                ' hand-entered too.
                If Not (ShzNullReplace.NBool(.Item("IppanKingaku18Kbn"))) Then
                    .Item("IppanKingaku18") = (0D)
                Else
                    .Item("IppanKingaku18") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku18"), False), -2)

                End If
            End If

            '「一般」　19
            If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then
                '二割特例適用の場合
                .Item("IppanKingaku19") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku17"), False) * 22 / 78, 0)
                ' Under the special rule 19 and 20 are 22/78 of 17 and 18; e.g. 17=7800 gives
                ' 7800*22/78=2200, and 20 is additionally truncated to hundreds.
                .Item("IppanKingaku20") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku18"), False) * 22 / 78, -2)
            Else
                '二割特例適用でない場合
                If (blnKazeiHoushiki = True) Then
                    .Item("IppanKingaku19") = ShzNullReplace.NDec(drFhyo1_3.Item("Fhyo1_3Kingaku12C"), False)
                    .Item("IppanKingaku20") = ShzNullReplace.NDec(drFhyo1_3.Item("Fhyo1_3Kingaku13C"), False)
                Else
                    ' The Fhyo1_1 path splits the signed 16F between 19 and 20 exactly as 13F was
                    ' split between 17 and 18.
                    If ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku16F"), False) < 0 Then
                        .Item("IppanKingaku19") = ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku16F"), False) * (-1)
                        .Item("IppanKingaku20") = (0D)
                    Else
                        .Item("IppanKingaku19") = (0D)
                        .Item("IppanKingaku20") = Math.RoundDown(ShzNullReplace.NDec(drFhyo1_1.Item("Fhyo1_1Kingaku16F"), False), -2)
                    End If
                End If
            End If

            ' Column 19 is dropped for kinds 2 and 4 after it was derived, mirroring the column 12
            ' rule.
            If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4") Then
                .Item("IppanKingaku19") = (0D)
            End If

            ' Column 21 is cleared for kinds 2 and 4, as column 10 was; otherwise the entered
            ' value is truncated to hundreds.
            If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4") Then
                .Item("IppanKingaku21") = (0D)
            Else
                .Item("IppanKingaku21") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku21"), False), -2)
            End If

            ' Columns 22 and 23 split 20 minus 21 the same way columns 11 and 12 split 9 minus 10.
            If ShzNullReplace.NDec(.Item("IppanKingaku20"), False) - ShzNullReplace.NDec(.Item("IppanKingaku21"), False) >= 0 Then
                .Item("IppanKingaku22") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku20"), False) - ShzNullReplace.NDec(.Item("IppanKingaku21"), False), -2)
                .Item("IppanKingaku23") = (0D)
            Else
                .Item("IppanKingaku22") = (0D)
                .Item("IppanKingaku23") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku21"), False) - ShzNullReplace.NDec(.Item("IppanKingaku20"), False), -2)

            End If

            ' Kinds 2 and 4 lose the refund side 23, as they lost 12.
            If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4") Then
                .Item("IppanKingaku23") = (0D)
            End If

            '[25]
            .Item("IppanKingaku25") = Math.RoundDown(ShzNullReplace.NDec(.Item("IppanKingaku19"), False) * (-1) + ShzNullReplace.NDec(.Item("IppanKingaku22"), False) - ShzNullReplace.NDec(.Item("IppanKingaku23"), False) - ShzNullReplace.NDec(.Item("IppanKingaku24"), False), -2)


            ' Column 25, set just above as minus 19 plus 22 minus 23 minus 24, uses 24 before this
            ' block clears it, so the clearing for kinds 1 and 2 must follow; kinds 3 and 4 keep
            ' the stored 24, and kind 4 alone has a negative 25 raised to zero.
            If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "1") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2") Then
                .Item("IppanKingaku24") = (0D)
                .Item("IppanKingaku25") = (0D)
            Else
                If ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                    If ShzNullReplace.NDec(.Item("IppanKingaku25"), False) < 0 Then
                        .Item("IppanKingaku25") = (0D)
                    End If
                End If
            End If

            ' Column 26 is only recalculated when not hand-entered; if the kind is none of 1 to 4
            ' it would keep its old value, but the kind was forced into that range at the start.
            If Not (ShzNullReplace.NBool(.Item("IppanKingaku26Kbn"))) Then
                If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "1") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2") Then
                    .Item("IppanKingaku26") = ShzNullReplace.NDec(.Item("IppanKingaku11"), False) + ShzNullReplace.NDec(.Item("IppanKingaku22"), False) - (ShzNullReplace.NDec(.Item("IppanKingaku8"), False) + ShzNullReplace.NDec(.Item("IppanKingaku12"), False) + ShzNullReplace.NDec(.Item("IppanKingaku19"), False) + ShzNullReplace.NDec(.Item("IppanKingaku23"), False))
                ElseIf (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "3") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4") Then
                    ' For kinds 3 and 4 the total is 14 plus 25; e.g. 14=3000 and 25=800 give
                    ' 3800. Kinds 1 and 2 net 11 and 22 against 8, 12, 19 and 23, e.g. 11=700,
                    ' 22=200, others 0 give 900.
                    .Item("IppanKingaku26") = ShzNullReplace.NDec(.Item("IppanKingaku14"), False) + ShzNullReplace.NDec(.Item("IppanKingaku25"), False)

                End If

                ' Kinds 2 and 4 never report a negative total, so 26 is raised to zero there.
                If (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "2") OrElse (ShzNullReplace.NStr(.Item("ShinkokushoKbn"), False) = "4") Then
                    If ShzNullReplace.NDec(.Item("IppanKingaku26"), False) < 0 Then
                        .Item("IppanKingaku26") = (0D)
                    End If
                End If
            End If

            '二割特例適用時の按分計算
            If ShzNullReplace.NBool(drBase.Item("NiwaritokureiKbn")) Then

                ' Under the special rule the result is written back into the tax-base standard
                ' row: Kingaku23 becomes 18 minus 17 unless it is hand-entered.
                If Not (ShzNullReplace.NBool(drKazeihyojun.Item("Kingaku23Kbn"))) Then
                    drKazeihyojun.Item("Kingaku23") = ShzNullReplace.NDec(.Item("IppanKingaku18"), False) - ShzNullReplace.NDec(.Item("IppanKingaku17"), False)
                End If

                ' Kingaku20 is always rebuilt under the special rule as 21+22+23, so it reflects
                ' the Kingaku23 just written or the hand-entered one.
                drKazeihyojun.Item("Kingaku20") = ShzNullReplace.NDec(drKazeihyojun.Item("Kingaku21"), False) + ShzNullReplace.NDec(drKazeihyojun.Item("Kingaku22"), False) + ShzNullReplace.NDec(drKazeihyojun.Item("Kingaku23"), False)

            End If

        End With

        ' The limit check is called with plus and minus 99999999999999 on the return table after
        ' all columns are set.
        ds = DatasetLimitCheck(ds, "T_ShzVR051ShinkokushoIppan", 99999999999999D, -99999999999999D)

        ' The tax-base standard table gets the same check because the special-rule branch may have
        ' written Kingaku20 and Kingaku23 into it.
        ds = DatasetLimitCheck(ds, "T_Shz10PerKazeihyojun", 99999999999999D, -99999999999999D)

        ' The returned data set is whatever the last limit check returned, so callers should use
        ' the return value rather than the object they passed in.
        Return ds

    End Function

#End Region

#End Region

#End Region

End Class
