Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic
    '
    '前方互換性保持のため、なるべくメソッドは追加するようにする
    '

    Public Function ShireKojoMeisai(userContext As UserContextData, ds As DataSet) As DataSet

        ' Only the first row of each table is read or written, so each of these four tables
        ' must hold at least one row.
        Dim drShiire As DataRow = ds.Tables("T_ShzShiireKojo").Rows(0)
        Dim drJigyo As DataRow = ds.Tables("T_ShzJigyoKazei").Rows(0)
        Dim drNougyo As DataRow = ds.Tables("T_ShzNogyoKazei").Rows(0)
        Dim drFudosan As DataRow = ds.Tables("T_ShzFudosanKazei").Rows(0)

        ' Order matters inside this block. The Kbn-controlled copies come first, then the per-line
        ' differences, and then the subtotals, because each later step reads values written by the
        ' earlier ones.
        With drShiire
            ' When a Kbn flag is False, the amount is copied from the schedule and overwrites
            ' the row. When it is True, the amount already in the row is kept, which lets an
            ' entered figure override the schedule.
            If ShzNullReplace.NBool(.Item("ShiireKojo1IranKbn")) = False Then
                ' Column A of a schedule always feeds the Iran column and column B feeds the Roran
                ' column. Each column has its own flag, so a row can keep an entered Iran amount
                ' while its Roran amount is still copied.
                .Item("ShiireKojo1Iran") = ShzNullReplace.NDec(drJigyo.Item("JigyoKazei3A"), False)
            End If

            If ShzNullReplace.NBool(.Item("ShiireKojo1RoranKbn")) = False Then
                .Item("ShiireKojo1Roran") = ShzNullReplace.NDec(drJigyo.Item("JigyoKazei3B"), False)
            End If

            If ShzNullReplace.NBool(.Item("ShiireKojo2IranKbn")) = False Then
                .Item("ShiireKojo2Iran") = ShzNullReplace.NDec(drJigyo.Item("JigyoKazei32A"), False) + ShzNullReplace.NDec(drNougyo.Item("NogyoKazei31A"), False)
            End If

            If ShzNullReplace.NBool(.Item("ShiireKojo2RoranKbn")) = False Then
                .Item("ShiireKojo2Roran") = ShzNullReplace.NDec(drJigyo.Item("JigyoKazei32B"), False) + ShzNullReplace.NDec(drNougyo.Item("NogyoKazei31B"), False)
            End If

            If ShzNullReplace.NBool(.Item("ShiireKojo5IranKbn")) = False Then
                .Item("ShiireKojo5Iran") = ShzNullReplace.NDec(drFudosan.Item("FudosanKazei14A"), False)
            End If

            If ShzNullReplace.NBool(.Item("ShiireKojo5RoranKbn")) = False Then
                .Item("ShiireKojo5Roran") = ShzNullReplace.NDec(drFudosan.Item("FudosanKazei14B"), False)
            End If

            ' Each detail line's Kazeishiire is its Iran minus its Roran. For example, Iran 1000
            ' and Roran 250 give 750, and a Roran larger than Iran gives a negative result.
            .Item("ShiireKojo1Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo1Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo1Roran"), False)
            .Item("ShiireKojo2Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo2Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo2Roran"), False)
            .Item("ShiireKojo3Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo3Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo3Roran"), False)
            .Item("ShiireKojo5Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo5Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo5Roran"), False)
            .Item("ShiireKojo6Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo6Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo6Roran"), False)
            .Item("ShiireKojo8Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo8Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo8Roran"), False)
            .Item("ShiireKojo9Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo9Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo9Roran"), False)
            .Item("ShiireKojo10Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo10Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo10Roran"), False)

            .Item("ShiireKojo4Iran") = ShzNullReplace.NDec(.Item("ShiireKojo1Iran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo2Iran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo3Iran"), False)
            .Item("ShiireKojo4Roran") = ShzNullReplace.NDec(.Item("ShiireKojo1Roran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo2Roran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo3Roran"), False)
            .Item("ShiireKojo4Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo1Kazeishiire"), False) + ShzNullReplace.NDec(.Item("ShiireKojo2Kazeishiire"), False) + ShzNullReplace.NDec(.Item("ShiireKojo3Kazeishiire"), False)

            .Item("ShiireKojo7Iran") = ShzNullReplace.NDec(.Item("ShiireKojo5Iran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo6Iran"), False)
            .Item("ShiireKojo7Roran") = ShzNullReplace.NDec(.Item("ShiireKojo5Roran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo6Roran"), False)
            .Item("ShiireKojo7Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo5Kazeishiire"), False) + ShzNullReplace.NDec(.Item("ShiireKojo6Kazeishiire"), False)

            .Item("ShiireKojo11Iran") = ShzNullReplace.NDec(.Item("ShiireKojo8Iran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo9Iran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo10Iran"), False)
            .Item("ShiireKojo11Roran") = ShzNullReplace.NDec(.Item("ShiireKojo8Roran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo9Roran"), False) + ShzNullReplace.NDec(.Item("ShiireKojo10Roran"), False)
            .Item("ShiireKojo11Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo8Kazeishiire"), False) + ShzNullReplace.NDec(.Item("ShiireKojo9Kazeishiire"), False) + ShzNullReplace.NDec(.Item("ShiireKojo10Kazeishiire"), False)

            .Item("ShiireKojo12Kazeishiire") = ShzNullReplace.NDec(.Item("ShiireKojo4Kazeishiire"), False) + ShzNullReplace.NDec(.Item("ShiireKojo7Kazeishiire"), False) + ShzNullReplace.NDec(.Item("ShiireKojo11Kazeishiire"), False)

        End With

        '**桁数チェック(ここから)***********************************************
        ds = DatasetLimitCheck(ds, "T_ShzShiireKojo", 99999999999999, -99999999999999)
        '**桁数チェック(ここまで)***********************************************

        Return ds
    End Function

    '法人のための追加メソッド
    Public Function ShireKojoMeisaiHojin(userContext As UserContextData, ds As DataSet) As DataSet

        ' Unlike the individual version, nothing is copied from the schedules here. Every Iran
        ' and Roran amount comes from the row as it stands.
        Dim drShiire As DataRow = ds.Tables("T_ShzShiireKojoHojin").Rows(0)

        With drShiire
            .Item("ShiireKojo1Kojotaisho") = ShzNullReplace.NDec(.Item("ShiireKojo1Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo1Roran"), False)
            .Item("ShiireKojo2Kojotaisho") = ShzNullReplace.NDec(.Item("ShiireKojo2Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo2Roran"), False)
            .Item("ShiireKojo3Kojotaisho") = ShzNullReplace.NDec(.Item("ShiireKojo3Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo3Roran"), False)
            .Item("ShiireKojo4Kojotaisho") = ShzNullReplace.NDec(.Item("ShiireKojo4Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo4Roran"), False)
            .Item("ShiireKojo6Kojotaisho") = ShzNullReplace.NDec(.Item("ShiireKojo6Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo6Roran"), False)
            .Item("ShiireKojo7Kojotaisho") = ShzNullReplace.NDec(.Item("ShiireKojo7Iran"), False) - ShzNullReplace.NDec(.Item("ShiireKojo7Roran"), False)

            .Item("ShiireKojo5Kojotaisho") = ShzNullReplace.NDec(.Item("ShiireKojo1Kojotaisho"), False) + ShzNullReplace.NDec(.Item("ShiireKojo2Kojotaisho"), False) + _
                                             ShzNullReplace.NDec(.Item("ShiireKojo3Kojotaisho"), False) + ShzNullReplace.NDec(.Item("ShiireKojo4Kojotaisho"), False)
            .Item("ShiireKojo8Kojotaisho") = ShzNullReplace.NDec(.Item("ShiireKojo6Kojotaisho"), False) + ShzNullReplace.NDec(.Item("ShiireKojo7Kojotaisho"), False)


        End With

        '**桁数チェック(ここから)***********************************************
        ds = DatasetLimitCheck(ds, "T_ShzShiireKojoHojin", 99999999999999, -99999999999999)
        '**桁数チェック(ここまで)***********************************************

        Return ds
    End Function

    '控除対象仕入金額計算（控除対象仕入税額計算書（個人））
    Public Function KanpushinkokuMeisaiKojin(userContext As UserContextData, ds As DataSet) As DataSet

        ' This check only skips an empty table. A table that has any rows must have rows 0
        ' through 11, since those indexes are used directly. The limit check below still runs
        ' when the table is empty.
        Dim dtKanpuShiire As DataTable = ds.Tables("T_ShzKanpuShiireKingaku")
        If dtKanpuShiire.Rows.Count > 0 Then

            '計算に用いる税額等の引用
            ds = KanpuMeisaiKazeitoihikiInyo(ds)

            'ー－－－－決算額合計行－－－－
            '課税売上分
            dtKanpuShiire.Rows(3).Item("Kessangaku") = 0
            ' The total rows are reset to zero before summing, so running this again does not
            ' add onto a previous total.
            dtKanpuShiire.Rows(3).Item("KazeiShiireIgai") = 0
            ' Rows 0 to 2 feed total row 3. Rows 0 and 1 may have just been filled from the
            ' schedules, while row 2 is taken as it stands. For example, Kessangaku values of 100,
            ' 200 and 0 give 300.
            For iCnt As Int32 = 0 To 2
                dtKanpuShiire.Rows(3).Item("Kessangaku") = ShzNullReplace.NDec(dtKanpuShiire.Rows(3).Item("Kessangaku"), False) + ShzNullReplace.NDec(dtKanpuShiire.Rows(iCnt).Item("Kessangaku"), False)
                dtKanpuShiire.Rows(3).Item("KazeiShiireIgai") = ShzNullReplace.NDec(dtKanpuShiire.Rows(3).Item("KazeiShiireIgai"), False) + ShzNullReplace.NDec(dtKanpuShiire.Rows(iCnt).Item("KazeiShiireIgai"), False)
            Next
            'ー－－－非課税売上分
            dtKanpuShiire.Rows(6).Item("Kessangaku") = 0
            dtKanpuShiire.Rows(6).Item("KazeiShiireIgai") = 0
            ' Rows 4 and 5 feed total row 6. Row 4 may hold the amounts just copied from the
            ' real-estate schedule.
            For iCnt As Int32 = 4 To 5
                dtKanpuShiire.Rows(6).Item("Kessangaku") = ShzNullReplace.NDec(dtKanpuShiire.Rows(6).Item("Kessangaku"), False) + ShzNullReplace.NDec(dtKanpuShiire.Rows(iCnt).Item("Kessangaku"), False)
                dtKanpuShiire.Rows(6).Item("KazeiShiireIgai") = ShzNullReplace.NDec(dtKanpuShiire.Rows(6).Item("KazeiShiireIgai"), False) + ShzNullReplace.NDec(dtKanpuShiire.Rows(iCnt).Item("KazeiShiireIgai"), False)
            Next
            'ー－－－内、共通売上分
            dtKanpuShiire.Rows(10).Item("Kessangaku") = 0
            dtKanpuShiire.Rows(10).Item("KazeiShiireIgai") = 0
            ' Rows 7 to 9 feed total row 10, using the same reset-then-add pattern as rows 3 and
            ' 6.
            For iCnt As Int32 = 7 To 9
                dtKanpuShiire.Rows(10).Item("Kessangaku") = ShzNullReplace.NDec(dtKanpuShiire.Rows(10).Item("Kessangaku"), False) + ShzNullReplace.NDec(dtKanpuShiire.Rows(iCnt).Item("Kessangaku"), False)
                dtKanpuShiire.Rows(10).Item("KazeiShiireIgai") = ShzNullReplace.NDec(dtKanpuShiire.Rows(10).Item("KazeiShiireIgai"), False) + ShzNullReplace.NDec(dtKanpuShiire.Rows(iCnt).Item("KazeiShiireIgai"), False)
            Next

            ' Row 11 reads KazeiShiiredaka from total rows 3, 6 and 10 in the table returned
            ' by this call, so it must stay after the call.
            dtKanpuShiire = KanpushinkokuMeisai(userContext, dtKanpuShiire, 0)
            ' Only KazeiShiiredaka is totalled into row 11. This method does not set row 11's
            ' Kessangaku or KazeiShiireIgai.
            dtKanpuShiire.Rows(11).Item("KazeiShiiredaka") = ShzNullReplace.NDec(dtKanpuShiire.Rows(3).Item("KazeiShiiredaka"), False) + ShzNullReplace.NDec(dtKanpuShiire.Rows(6).Item("KazeiShiiredaka"), False) + ShzNullReplace.NDec(dtKanpuShiire.Rows(10).Item("KazeiShiiredaka"), False)
        End If
        '**桁数チェック(ここから)***********************************************
        ds = DatasetLimitCheck(ds, "T_ShzKanpuShiireKingaku", 99999999999999, -99999999999999)
        '**桁数チェック(ここまで)***********************************************
        Return ds
    End Function
    ''' <summary>
    ''' This fills rows 0, 1 and 4 of T_ShzKanpuShiireKingaku from the schedule rows picked by form
    ''' type. The mapping is the same as in ShireKojoMeisai: 3A/3B go to row 0, 32A+31A and 32B+31B
    ''' go to row 1, and 14A/14B go to row 4. It runs before the total loops so that the totals
    ''' include the copied amounts.
    ''' </summary>
    Private Function KanpuMeisaiKazeitoihikiInyo(ByVal ds As DataSet) As DataSet

        ' T_ShzBase must hold at least one row, because its first row supplies both form-type
        ' flags.
        Dim drBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        ' Every branch of the Select Case assigns all three schedule rows, so none is left unset
        ' when read below.
        Dim drFudosanKazei As DataRow
        Dim drJigyoKazei As DataRow
        Dim dtTable As DataTable
        Dim drNogyoKazei As DataRow

        '○申告書様式区分によって使用する明細表が変わる
        Select Case ShzNullReplace.NStr(drBase.Item("ShinkokushoYoshikiKbn"), False)
            ' ShinkokushoYoshikiKbn decides which set of schedule tables is read. "0" uses the
            ' base tables. "1" to "3" use the 8per tables when FuhyoYoshikiKbn is "1" and the
            ' V272 tables otherwise. "4" and "5" use the 10Per tables. Every other value,
            ' including an unrecognised one, falls to the VR060 tables. Whichever set is
            ' chosen must hold at least one row in each table.
            Case "0"
                drJigyoKazei = ds.Tables("T_ShzJigyoKazei").Rows(0)
                drNogyoKazei = ds.Tables("T_ShzNogyoKazei").Rows(0)
                drFudosanKazei = ds.Tables("T_ShzFudosanKazei").Rows(0)
            Case "1", "2", "3"
                ' FuhyoYoshikiKbn is compared as text. Only "1" selects the 8per tables; any other
                ' value selects the V272 tables.
                If ShzNullReplace.NStr(drBase.Item("FuhyoYoshikiKbn"), False) = "1" Then
                    drJigyoKazei = ds.Tables("T_Shz8perJigyoKazei").Rows(0)
                    drNogyoKazei = ds.Tables("T_Shz8perNogyoKazei").Rows(0)
                    drFudosanKazei = ds.Tables("T_Shz8perFudosanKazei").Rows(0)
                Else
                    drJigyoKazei = ds.Tables("T_ShzV272JigyoKazei").Rows(0)
                    drNogyoKazei = ds.Tables("T_ShzV272NogyoKazei").Rows(0)
                    drFudosanKazei = ds.Tables("T_ShzV272FudosanKazei").Rows(0)
                End If
            Case "4", "5"
                drJigyoKazei = ds.Tables("T_Shz10PerKazeiJigyo").Rows(0)
                drNogyoKazei = ds.Tables("T_Shz10PerKazeiNogyo").Rows(0)
                drFudosanKazei = ds.Tables("T_Shz10PerKazeiFudosan").Rows(0)
            Case Else
                drJigyoKazei = ds.Tables("T_ShzVR060KazeiJigyo").Rows(0)
                drNogyoKazei = ds.Tables("T_ShzVR060KazeiNogyo").Rows(0)
                drFudosanKazei = ds.Tables("T_ShzVR060KazeiFudosan").Rows(0)
        End Select


        ' The target table is looked up in the same DataSet, so these writes land in the table the
        ' caller already holds as dtKanpuShiire.
        dtTable = ds.Tables("T_ShzKanpuShiireKingaku")

        With dtTable
            '決算額
            If ShzNullReplace.NBool(.Rows(0).Item("KessangakuKbn")) = False Then
                .Rows(0).Item("Kessangaku") = ShzNullReplace.NDec(drJigyoKazei.Item("JigyoKazei3A"), False)
            End If

            If ShzNullReplace.NBool(.Rows(0).Item("KazeiShiireIgaiKbn")) = False Then
                ' Column B of the business schedule feeds KazeiShiireIgai, while column A feeds
                ' Kessangaku.
                .Rows(0).Item("KazeiShiireIgai") = ShzNullReplace.NDec(drJigyoKazei.Item("JigyoKazei3B"), False)
            End If

            '決算額
            If ShzNullReplace.NBool(.Rows(1).Item("KessangakuKbn")) = False Then
                ' Row 1 adds the business and farm schedules. For example, 300 and 200 give a
                ' Kessangaku of 500.
                .Rows(1).Item("Kessangaku") = ShzNullReplace.NDec(drJigyoKazei.Item("JigyoKazei32A"), False) + ShzNullReplace.NDec(drNogyoKazei.Item("NogyoKazei31A"), False)
            End If

            If ShzNullReplace.NBool(.Rows(1).Item("KazeiShiireIgaiKbn")) = False Then
                .Rows(1).Item("KazeiShiireIgai") = ShzNullReplace.NDec(drJigyoKazei.Item("JigyoKazei32B"), False) + ShzNullReplace.NDec(drNogyoKazei.Item("NogyoKazei31B"), False)
            End If

            If ShzNullReplace.NBool(.Rows(4).Item("KessangakuKbn")) = False Then
                ' Row 4 is the only row filled from the real-estate schedule. Rows 2, 5 and 7 to 9
                ' are never written here.
                .Rows(4).Item("Kessangaku") = ShzNullReplace.NDec(drFudosanKazei.Item("FudosanKazei14A"), False)
            End If

            If ShzNullReplace.NBool(.Rows(4).Item("KazeiShiireIgaiKbn")) = False Then
                .Rows(4).Item("KazeiShiireIgai") = ShzNullReplace.NDec(drFudosanKazei.Item("FudosanKazei14B"), False)
            End If

        End With

        ' The DataSet returned is the same object that was passed in, with its rows changed in
        ' place.
        Return ds
    End Function

End Class
