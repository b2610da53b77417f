' Fills the simplified-taxation, per-rate attachment form (付表) of the consumption tax return on a
' report engine. OutputEdit opens the form, picks layers by report kind, applies the user's
' position offsets, hands off to SetShz8PerFuhyo521 and always closes the form. SetShz8PerFuhyo521
' merges three tables from info.Data into typed datasets, reads the first row of each and writes
' the period, the name and amount rows 1 to 17 in columns A, B, C and total D. Most amount fields
' on rows 6 to 17 go through SetReportMoneyText, which shows a negative as zero and prints that
' zero only when related amounts are nonzero. Outside e-Tax, negative amounts on rows 13 to 17 are
' shown in separate bracket fields instead.
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
'''  消費税申告書 付表（簡易課税 税率別計算）編集クラス
''' </summary>
''' <remarks>消費税申告書の付表を印刷します</remarks>
Public Class Shz8PerFuhyo521OutputEdit
    Inherits Framework.Report.Engine.EditBase


    '------------------------------------------------------------------------------
    ' 機能：付表印刷処理
    '
    ' 備考：
    '------------------------------------------------------------------------------
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' The Finally makes sure FormClose runs even when the data step throws, for example when a
        ' merged table has no row at index 0. The exception itself still reaches the caller.
        Try

            ' The form must be open before LayerSet, PositionSetting and every Text or Visible
            ' call, because all of them address objects on this form by name.
            report.FormOpen("CorShz8PerFuhyo521", False)

            ' Honshi and Wakugaki share layers A,B, while the other two kinds add layer E or F.
            ' Any other ReportSyurui matches no Case, so LayerSet is not called for it.
            Select Case info.ReportSyurui
                Case Framework.Report.Engine.ReportSyurui.Honshi, Framework.Report.Engine.ReportSyurui.Wakugaki
                    ' 本紙
                    report.LayerSet("A,B")
                Case Framework.Report.Engine.ReportSyurui.Bihinacho
                    '備品帳
                    report.LayerSet("A,B,E")
                Case Framework.Report.Engine.ReportSyurui.G1Shiwakegaki
                    'G1仕訳書
                    report.LayerSet("A,B,F")

            End Select


            ' ユーザー指定位置の設定を行う。
            MyBase.PositionSetting(report, info)

            '制度版
            Call SetShz8PerFuhyo521(report, info)

        Finally
            ' フォームクローズ
            report.FormClose()

        End Try

    End Sub

    ''' <summary>
    ''' Reads three merged tables, takes row 0 of each and writes every field of the form in fixed
    ''' order. Rows 13 to 17 take their zero-display conditions from rows 7 to 11, and row 12 takes
    ''' them from row 6.
    ''' </summary>
    Private Sub SetShz8PerFuhyo521(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' Holds whichever name the branch below selects. The Shift_JIS length check then decides
        ' which of two fields it goes to.
        Dim phDaihyoshaName As String
        '' ''基本事項
        Dim Fhyo5_2Kani As Shz8perFhyo5_2KaniData
        Dim Shz8perShinkokushoKani As Shz8perShinkokushoKaniData
        Dim Shz8perShinkokushoKaniRow As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow


        '納税地
        Dim KomonsakiInfo As New ShzKomonsakiInfoData
        ' Merge pulls in only the table whose name matches the typed table. Row 0 is then
        ' required, so input without a client row throws here.
        KomonsakiInfo.Merge(info.Data.Tables(KomonsakiInfo.M_CmmKomonsakiInfo.TableName))
        ' Only the first row is used. The flags on this row drive both the name choice and the
        ' CIRCLE marks.
        Dim KomonsakiInfoRow = KomonsakiInfo.M_CmmKomonsakiInfo(0)

        ''事業年度と相手科目情報、消費税の経理方式取得

        Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
        ' The same merge-then-row-0 pattern as the client info. This row supplies the period dates
        ' and the name override flags.
        Shz8perShinkokushoKani.Merge(info.Data.Tables(Shz8perShinkokushoKani.T_Shz8perShinkokushoKani.TableName))
        Shz8perShinkokushoKaniRow = Shz8perShinkokushoKani.T_Shz8perShinkokushoKani(0)

        ''課税標準額に対する消費税額の計算
        Fhyo5_2Kani = New Shz8perFhyo5_2KaniData
        ' Only merged here; its row 0 is read further down, after the name has been written.
        Fhyo5_2Kani.Merge(info.Data.Tables(Fhyo5_2Kani.T_Shz8perFhyo5_2Kani.TableName))

        ''基本項目

        '課税期間
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", Shz8perShinkokushoKaniRow.NFromKazeiKikan)
        ' The start date goes under prefix KIKAN-ZI- and the end date under KIKAN-IT-, both
        ' through the shared date helper.
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", Shz8perShinkokushoKaniRow.NToKazeiKikan)

        '名称及び代表者氏名
        If KomonsakiInfoRow.HojinKojinKbn = False Then
            If Shz8perShinkokushoKaniRow.YagoKbn = True Then
                phDaihyoshaName = Shz8perShinkokushoKaniRow.Yago
            Else
                phDaihyoshaName = KomonsakiInfoRow.KomonsakiName
            End If
        Else
            If Shz8perShinkokushoKaniRow.DaihyoshaNameKbn = True Then
                phDaihyoshaName = Shz8perShinkokushoKaniRow.DaihyoshaName
            Else
                phDaihyoshaName = KomonsakiInfoRow.DaihyoshaName
            End If
        End If

        ' The length is measured in Shift_JIS bytes, where full-width characters take two bytes
        ' and half-width ones take one. Eighteen full-width characters (36 bytes) go to DAIHYO.
        ' Nineteen (38 bytes) go to the alternate DaihyoshaName field.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(phDaihyoshaName) < 37 Then
            report.Text("DAIHYO", phDaihyoshaName)
        Else
            report.Text("DaihyoshaName", phDaihyoshaName)
        End If

        ' True when every row-5 amount is zero. In that case all five CIRCLE marks below are
        ' hidden.
        Dim SetSuper As Boolean
        Dim Fhyo5_2KaniRow As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow

        ' Row 0 of the per-rate table supplies every amount written from here to the end of the
        ' method.
        Fhyo5_2KaniRow = Fhyo5_2Kani.T_Shz8perFhyo5_2Kani(0)

        ' Rows 1 to 4 are written directly with the all-# pattern, which SetReportMoneyText also
        ' uses in the case where a zero is to stay blank. Negative values are not clamped here.
        ' The width 19 is passed for every amount field in this method.
        report.Text("ZeiritsuA(1)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku1A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(1)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku1B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(1)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku1C, "##,###,###,###,###", 19))
        report.Text("GokeiD(1)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku1D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(2)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku2A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(2)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku2B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(2)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku2C, "##,###,###,###,###", 19))
        report.Text("GokeiD(2)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku2D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(3)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku3A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(3)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku3B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(3)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku3C, "##,###,###,###,###", 19))
        report.Text("GokeiD(3)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku3D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(4)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku4A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(4)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku4B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(4)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku4C, "##,###,###,###,###", 19))
        report.Text("GokeiD(4)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku4D, "##,###,###,###,###", 19))

        ' All four of 5A, 5B, 5C and 5D must be zero for SetSuper to be True. A single nonzero
        ' value, such as 5C = 800, makes it False and lets the marks appear.
        SetSuper = (Fhyo5_2KaniRow.Fhyo5_2Kingaku5A = 0 AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku5B = 0 _
            AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku5C = 0 AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku5D = 0)

        ' CIRCLE(90) needs JigyoKbn1 set, JigyobunruiKbn off and a nonzero row 5. CIRCLE(70),
        ' CIRCLE(60) and CIRCLE(50) follow the same rule for JigyoKbn3, JigyoKbn4 and JigyoKbn5,
        ' so several marks can show at once.
        report.Visible("CIRCLE(90)", (KomonsakiInfoRow.JigyoKbn1) AndAlso (Not KomonsakiInfoRow.JigyobunruiKbn) AndAlso (Not SetSuper))
        ' CIRCLE(80) is also the fallback mark. With all five JigyoKbn flags False, JigyobunruiKbn
        ' off and, say, 5A = 1000, only CIRCLE(80) is shown.
        If (KomonsakiInfoRow.JigyoKbn1 = False) AndAlso (KomonsakiInfoRow.JigyoKbn2 = False) AndAlso (KomonsakiInfoRow.JigyoKbn3 = False) AndAlso _
           (KomonsakiInfoRow.JigyoKbn4 = False) AndAlso (KomonsakiInfoRow.JigyoKbn5 = False) AndAlso (Not SetSuper) AndAlso (Not KomonsakiInfoRow.JigyobunruiKbn) Then
            report.Visible("CIRCLE(80)", True)
        ElseIf KomonsakiInfoRow.JigyoKbn2 AndAlso (Not SetSuper) AndAlso (KomonsakiInfoRow.JigyobunruiKbn = False) Then
            report.Visible("CIRCLE(80)", True)
        Else
            report.Visible("CIRCLE(80)", False)
        End If
        ' The flags are tested independently. JigyoKbn3 and JigyoKbn5 both True with a nonzero row
        ' 5 shows both CIRCLE(70) and CIRCLE(50).
        report.Visible("CIRCLE(70)", (KomonsakiInfoRow.JigyoKbn3) AndAlso (Not KomonsakiInfoRow.JigyobunruiKbn) AndAlso (Not SetSuper))
        report.Visible("CIRCLE(60)", (KomonsakiInfoRow.JigyoKbn4) AndAlso (Not KomonsakiInfoRow.JigyobunruiKbn) AndAlso (Not SetSuper))
        report.Visible("CIRCLE(50)", (KomonsakiInfoRow.JigyoKbn5) AndAlso (Not KomonsakiInfoRow.JigyobunruiKbn) AndAlso (Not SetSuper))

        ' Row 5 itself is printed after the marks, with the same plain pattern as rows 1 to 4.
        report.Text("ZeiritsuA(5)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku5A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(5)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku5B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(5)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku5C, "##,###,###,###,###", 19))
        report.Text("GokeiD(5)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku5D, "##,###,###,###,###", 19))

        ' From row 6 on, columns A to C are still written directly, but D goes through the helper.
        report.Text("ZeiritsuA(6)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku6A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(6)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku6B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(6)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku6C, "##,###,###,###,###", 19))

        ' GokeiD(6) prints 0 only when 6A, 6B or 6C is nonzero. For example, 6A = 500 with 6D = 0
        ' prints 0, while all of A to C at zero leaves D blank.
        Me.SetReportMoneyText(report, "GokeiD(6)", Fhyo5_2KaniRow.Fhyo5_2Kingaku6D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku6A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku6B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku6C)

        report.Text("ZeiritsuA(7)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku7A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(7)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku7B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(7)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku7C, "##,###,###,###,###", 19))

        ' Same rule as row 6: row 7 columns A to C decide whether a zero total is printed.
        Me.SetReportMoneyText(report, "GokeiD(7)", Fhyo5_2KaniRow.Fhyo5_2Kingaku7D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku7A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku7B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku7C)

        ' The ratio is written only when one of 7A, 7B or 7C is nonzero, using pattern "##0.0" and
        ' width 6. When all three are zero this field is not written at all.
        If Not (Fhyo5_2KaniRow.Fhyo5_2Kingaku7A = 0 AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku7B = 0 _
            AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku7C = 0) Then
            report.Text("UriageWariai(7)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku7DWariai, "##0.0", 6))
        End If

        report.Text("ZeiritsuA(8)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku8A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(8)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku8B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(8)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku8C, "##,###,###,###,###", 19))

        ' Row 8 follows the row 6 pattern: D shows 0 only if 8A, 8B or 8C is nonzero, and a
        ' negative D is shown as zero.
        Me.SetReportMoneyText(report, "GokeiD(8)", Fhyo5_2KaniRow.Fhyo5_2Kingaku8D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku8A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku8B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku8C)

        ' Same guard as row 7: no ratio text is written when all three row-8 amounts are zero.
        If Not (Fhyo5_2KaniRow.Fhyo5_2Kingaku8A = 0 AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku8B = 0 _
            AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku8C = 0) Then
            report.Text("UriageWariai(8)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku8DWariai, "##0.0", 6))
        End If

        report.Text("ZeiritsuA(9)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku9A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(9)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku9B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(9)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku9C, "##,###,###,###,###", 19))

        ' Row 9 total. A zero prints as 0 when any row-9 column amount is nonzero.
        Me.SetReportMoneyText(report, "GokeiD(9)", Fhyo5_2KaniRow.Fhyo5_2Kingaku9D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku9A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku9B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku9C)

        ' The row-9 ratio is guarded the same way.
        If Not (Fhyo5_2KaniRow.Fhyo5_2Kingaku9A = 0 AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku9B = 0 _
            AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku9C = 0) Then
            report.Text("UriageWariai(9)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku9DWariai, "##0.0", 6))
        End If

        report.Text("ZeiritsuA(10)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku10A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(10)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku10B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(10)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku10C, "##,###,###,###,###", 19))

        ' Row 10 total, following the same rule.
        Me.SetReportMoneyText(report, "GokeiD(10)", Fhyo5_2KaniRow.Fhyo5_2Kingaku10D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku10A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku10B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku10C)

        ' The row-10 ratio is skipped when 10A, 10B and 10C are all zero.
        If Not (Fhyo5_2KaniRow.Fhyo5_2Kingaku10A = 0 AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku10B = 0 _
            AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku10C = 0) Then
            report.Text("UriageWariai(10)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku10DWariai, "##0.0", 6))
        End If

        ''11
        report.Text("ZeiritsuA(11)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku11A, "##,###,###,###,###", 19))
        ' Row 11 columns B and C are written directly like the other column amounts.
        report.Text("ZeiritsuB(11)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku11B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(11)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku11C, "##,###,###,###,###", 19))

        ' Row 11 total. The zero display again depends on row 11 A to C.
        Me.SetReportMoneyText(report, "GokeiD(11)", Fhyo5_2KaniRow.Fhyo5_2Kingaku11D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku11A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku11B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku11C)

        ' This is the last ratio field. Rows 12 to 17 have none.
        If Not (Fhyo5_2KaniRow.Fhyo5_2Kingaku11A = 0 AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku11B = 0 _
            AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku11C = 0) Then
            report.Text("UriageWariai(11)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku11DWariai, "##0.0", 6))
        End If

        ' Row 12 columns get their zero condition from the matching row-6 column. For example, 12A
        ' = 0 with 6A = 200 prints 0, and with 6A = 0 it stays blank.
        Me.SetReportMoneyText(report, "ZeiritsuA(12)", Fhyo5_2KaniRow.Fhyo5_2Kingaku12A, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku6A)
        Me.SetReportMoneyText(report, "ZeiritsuB(12)", Fhyo5_2KaniRow.Fhyo5_2Kingaku12B, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku6B)
        Me.SetReportMoneyText(report, "ZeiritsuC(12)", Fhyo5_2KaniRow.Fhyo5_2Kingaku12C, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku6C)

        ' GokeiD(12) prints 0 if any of 6A, 6B, 6C or 13D through 17D is nonzero. This is the
        ' widest condition list in the method.
        Me.SetReportMoneyText(report, "GokeiD(12)", Fhyo5_2KaniRow.Fhyo5_2Kingaku12D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku6A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku6B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku6C, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku13D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku14D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku15D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku16D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku17D)

        '13
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku13A < 0 Then
            ' Outside e-Tax, a negative 13A blanks the main field, sets ZeiritsuZeroA(1) to 0 and
            ' prints the amount between the bracket fields. For 13A = -1200 the form shows 0 plus
            ' the bracketed amount. Rows 13 to 17 use bracket field suffixes (1) to (5).
            report.Text("ZeiritsuA(13)", String.Empty)
            report.Text("ZeiritsuZeroA(1)", 0)
            report.Text("ZeiritsuLeftkakkoA(1)", "(")
            report.Text("ZeiritsuMinusA(1)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku13A, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoA(1)", ")")
        Else
            ' Under e-Tax, or when 13A is not negative, the helper shows the value (a negative
            ' becomes 0), with zero shown only if 7A is nonzero. Both branches write all five A
            ' fields for this row.
            Me.SetReportMoneyText(report, "ZeiritsuA(13)", Fhyo5_2KaniRow.Fhyo5_2Kingaku13A, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku7A)
            report.Text("ZeiritsuZeroA(1)", String.Empty)
            report.Text("ZeiritsuLeftkakkoA(1)", String.Empty)
            report.Text("ZeiritsuMinusA(1)", String.Empty)
            report.Text("ZeiritsuRightkakkoA(1)", String.Empty)
        End If
        ' Column B of row 13 repeats the A logic with the B bracket fields and 7B as the zero
        ' condition.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku13B < 0 Then
            report.Text("ZeiritsuB(13)", String.Empty)
            report.Text("ZeiritsuZeroB(1)", 0)
            report.Text("ZeiritsuLeftkakkoB(1)", "(")
            report.Text("ZeiritsuMinusB(1)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku13B, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoB(1)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuB(13)", Fhyo5_2KaniRow.Fhyo5_2Kingaku13B, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku7B)
            report.Text("ZeiritsuZeroB(1)", String.Empty)
            report.Text("ZeiritsuLeftkakkoB(1)", String.Empty)
            report.Text("ZeiritsuMinusB(1)", String.Empty)
            report.Text("ZeiritsuRightkakkoB(1)", String.Empty)
        End If
        ' Column C of row 13 does the same with 7C.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku13C < 0 Then
            report.Text("ZeiritsuC(13)", String.Empty)
            report.Text("ZeiritsuZeroC(1)", 0)
            report.Text("ZeiritsuLeftkakkoC(1)", "(")
            report.Text("ZeiritsuMinusC(1)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku13C, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoC(1)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuC(13)", Fhyo5_2KaniRow.Fhyo5_2Kingaku13C, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku7C)
            report.Text("ZeiritsuZeroC(1)", String.Empty)
            report.Text("ZeiritsuLeftkakkoC(1)", String.Empty)
            report.Text("ZeiritsuMinusC(1)", String.Empty)
            report.Text("ZeiritsuRightkakkoC(1)", String.Empty)
        End If

        ' The row-13 total has no bracket form, so a negative 13D is shown as zero whether or not
        ' e-Tax is on. Its zero condition is row 7 A to C.
        Me.SetReportMoneyText(report, "GokeiD(13)", Fhyo5_2KaniRow.Fhyo5_2Kingaku13D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku7A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku7B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku7C)

        '' ''14
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku14A < 0 Then
            ' Row 14 uses bracket suffix (2) and, in the normal branch, row 8 as the zero
            ' condition.
            report.Text("ZeiritsuA(14)", String.Empty)
            report.Text("ZeiritsuZeroA(2)", 0)
            report.Text("ZeiritsuLeftkakkoA(2)", "(")
            report.Text("ZeiritsuMinusA(2)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku14A, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoA(2)", ")")
        Else
            ' With e-Tax on, a negative 14A takes this branch and prints as 0 when 8A is nonzero,
            ' or blank otherwise.
            Me.SetReportMoneyText(report, "ZeiritsuA(14)", Fhyo5_2KaniRow.Fhyo5_2Kingaku14A, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku8A)
            report.Text("ZeiritsuZeroA(2)", String.Empty)
            report.Text("ZeiritsuLeftkakkoA(2)", String.Empty)
            report.Text("ZeiritsuMinusA(2)", String.Empty)
            report.Text("ZeiritsuRightkakkoA(2)", String.Empty)
        End If
        ' Column B of row 14: a negative goes to the B(2) bracket fields outside e-Tax.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku14B < 0 Then
            report.Text("ZeiritsuB(14)", String.Empty)
            report.Text("ZeiritsuZeroB(2)", 0)
            report.Text("ZeiritsuLeftkakkoB(2)", "(")
            report.Text("ZeiritsuMinusB(2)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku14B, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoB(2)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuB(14)", Fhyo5_2KaniRow.Fhyo5_2Kingaku14B, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku8B)
            report.Text("ZeiritsuZeroB(2)", String.Empty)
            report.Text("ZeiritsuLeftkakkoB(2)", String.Empty)
            report.Text("ZeiritsuMinusB(2)", String.Empty)
            report.Text("ZeiritsuRightkakkoB(2)", String.Empty)
        End If
        ' Column C of row 14, same pattern with 8C.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku14C < 0 Then
            report.Text("ZeiritsuC(14)", String.Empty)
            report.Text("ZeiritsuZeroC(2)", 0)
            report.Text("ZeiritsuLeftkakkoC(2)", "(")
            report.Text("ZeiritsuMinusC(2)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku14C, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoC(2)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuC(14)", Fhyo5_2KaniRow.Fhyo5_2Kingaku14C, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku8C)
            report.Text("ZeiritsuZeroC(2)", String.Empty)
            report.Text("ZeiritsuLeftkakkoC(2)", String.Empty)
            report.Text("ZeiritsuMinusC(2)", String.Empty)
            report.Text("ZeiritsuRightkakkoC(2)", String.Empty)
        End If

        ' The row-14 total depends on row 8 columns A to C for its zero display.
        Me.SetReportMoneyText(report, "GokeiD(14)", Fhyo5_2KaniRow.Fhyo5_2Kingaku14D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku8A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku8B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku8C)

        '15
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku15A < 0 Then
            ' Row 15 uses bracket suffix (3), paired with row 9.
            report.Text("ZeiritsuA(15)", String.Empty)
            report.Text("ZeiritsuZeroA(3)", 0)
            report.Text("ZeiritsuLeftkakkoA(3)", "(")
            report.Text("ZeiritsuMinusA(3)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku15A, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoA(3)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuA(15)", Fhyo5_2KaniRow.Fhyo5_2Kingaku15A, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku9A)
            report.Text("ZeiritsuZeroA(3)", String.Empty)
            report.Text("ZeiritsuLeftkakkoA(3)", String.Empty)
            report.Text("ZeiritsuMinusA(3)", String.Empty)
            report.Text("ZeiritsuRightkakkoA(3)", String.Empty)
        End If
        ' Column B of row 15, with 9B as the zero condition.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku15B < 0 Then
            report.Text("ZeiritsuB(15)", String.Empty)
            report.Text("ZeiritsuZeroB(3)", 0)
            report.Text("ZeiritsuLeftkakkoB(3)", "(")
            report.Text("ZeiritsuMinusB(3)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku15B, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoB(3)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuB(15)", Fhyo5_2KaniRow.Fhyo5_2Kingaku15B, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku9B)
            report.Text("ZeiritsuZeroB(3)", String.Empty)
            report.Text("ZeiritsuLeftkakkoB(3)", String.Empty)
            report.Text("ZeiritsuMinusB(3)", String.Empty)
            report.Text("ZeiritsuRightkakkoB(3)", String.Empty)
        End If
        ' Column C of row 15, with 9C as the zero condition.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku15C < 0 Then
            report.Text("ZeiritsuC(15)", String.Empty)
            report.Text("ZeiritsuZeroC(3)", 0)
            report.Text("ZeiritsuLeftkakkoC(3)", "(")
            report.Text("ZeiritsuMinusC(3)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku15C, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoC(3)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuC(15)", Fhyo5_2KaniRow.Fhyo5_2Kingaku15C, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku9C)
            report.Text("ZeiritsuZeroC(3)", String.Empty)
            report.Text("ZeiritsuLeftkakkoC(3)", String.Empty)
            report.Text("ZeiritsuMinusC(3)", String.Empty)
            report.Text("ZeiritsuRightkakkoC(3)", String.Empty)
        End If
        ' The row-15 total takes its zero condition from row 9 A to C.
        Me.SetReportMoneyText(report, "GokeiD(15)", Fhyo5_2KaniRow.Fhyo5_2Kingaku15D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku9A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku9B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku9C)

        '16
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku16A < 0 Then
            ' Row 16 uses bracket suffix (4), paired with row 10.
            report.Text("ZeiritsuA(16)", String.Empty)
            report.Text("ZeiritsuZeroA(4)", 0)
            report.Text("ZeiritsuLeftkakkoA(4)", "(")
            report.Text("ZeiritsuMinusA(4)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku16A, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoA(4)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuA(16)", Fhyo5_2KaniRow.Fhyo5_2Kingaku16A, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku10A)
            report.Text("ZeiritsuZeroA(4)", String.Empty)
            report.Text("ZeiritsuLeftkakkoA(4)", String.Empty)
            report.Text("ZeiritsuMinusA(4)", String.Empty)
            report.Text("ZeiritsuRightkakkoA(4)", String.Empty)
        End If
        ' Column B of row 16, with 10B as the zero condition.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku16B < 0 Then
            report.Text("ZeiritsuB(16)", String.Empty)
            report.Text("ZeiritsuZeroB(4)", 0)
            report.Text("ZeiritsuLeftkakkoB(4)", "(")
            report.Text("ZeiritsuMinusB(4)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku16B, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoB(4)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuB(16)", Fhyo5_2KaniRow.Fhyo5_2Kingaku16B, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku10B)
            report.Text("ZeiritsuZeroB(4)", String.Empty)
            report.Text("ZeiritsuLeftkakkoB(4)", String.Empty)
            report.Text("ZeiritsuMinusB(4)", String.Empty)
            report.Text("ZeiritsuRightkakkoB(4)", String.Empty)
        End If
        ' Column C of row 16, with 10C as the zero condition.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku16C < 0 Then
            report.Text("ZeiritsuC(16)", String.Empty)
            report.Text("ZeiritsuZeroC(4)", 0)
            report.Text("ZeiritsuLeftkakkoC(4)", "(")
            report.Text("ZeiritsuMinusC(4)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku16C, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoC(4)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuC(16)", Fhyo5_2KaniRow.Fhyo5_2Kingaku16C, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku10C)
            report.Text("ZeiritsuZeroC(4)", String.Empty)
            report.Text("ZeiritsuLeftkakkoC(4)", String.Empty)
            report.Text("ZeiritsuMinusC(4)", String.Empty)
            report.Text("ZeiritsuRightkakkoC(4)", String.Empty)
        End If
        ' The row-16 total takes its zero condition from row 10 A to C.
        Me.SetReportMoneyText(report, "GokeiD(16)", Fhyo5_2KaniRow.Fhyo5_2Kingaku16D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku10A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku10B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku10C)

        '17
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku17A < 0 Then
            ' Row 17 uses bracket suffix (5), paired with row 11.
            report.Text("ZeiritsuA(17)", String.Empty)
            report.Text("ZeiritsuZeroA(5)", 0)
            report.Text("ZeiritsuLeftkakkoA(5)", "(")
            report.Text("ZeiritsuMinusA(5)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku17A, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoA(5)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuA(17)", Fhyo5_2KaniRow.Fhyo5_2Kingaku17A, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku11A)
            report.Text("ZeiritsuZeroA(5)", String.Empty)
            report.Text("ZeiritsuLeftkakkoA(5)", String.Empty)
            report.Text("ZeiritsuMinusA(5)", String.Empty)
            report.Text("ZeiritsuRightkakkoA(5)", String.Empty)
        End If
        ' Column B of row 17, with 11B as the zero condition.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku17B < 0 Then
            report.Text("ZeiritsuB(17)", String.Empty)
            report.Text("ZeiritsuZeroB(5)", 0)
            report.Text("ZeiritsuLeftkakkoB(5)", "(")
            report.Text("ZeiritsuMinusB(5)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku17B, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoB(5)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuB(17)", Fhyo5_2KaniRow.Fhyo5_2Kingaku17B, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku11B)
            report.Text("ZeiritsuZeroB(5)", String.Empty)
            report.Text("ZeiritsuLeftkakkoB(5)", String.Empty)
            report.Text("ZeiritsuMinusB(5)", String.Empty)
            report.Text("ZeiritsuRightkakkoB(5)", String.Empty)
        End If
        ' Column C of row 17, with 11C as the zero condition.
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax = False AndAlso Fhyo5_2KaniRow.Fhyo5_2Kingaku17C < 0 Then
            report.Text("ZeiritsuC(17)", String.Empty)
            report.Text("ZeiritsuZeroC(5)", 0)
            report.Text("ZeiritsuLeftkakkoC(5)", "(")
            report.Text("ZeiritsuMinusC(5)", Framework.Library.Strings.RSetFormat(Fhyo5_2KaniRow.Fhyo5_2Kingaku17C, "##,###,###,###,###", 19))
            report.Text("ZeiritsuRightkakkoC(5)", ")")
        Else
            Me.SetReportMoneyText(report, "ZeiritsuC(17)", Fhyo5_2KaniRow.Fhyo5_2Kingaku17C, _
                     Fhyo5_2KaniRow.Fhyo5_2Kingaku11C)
            report.Text("ZeiritsuZeroC(5)", String.Empty)
            report.Text("ZeiritsuLeftkakkoC(5)", String.Empty)
            report.Text("ZeiritsuMinusC(5)", String.Empty)
            report.Text("ZeiritsuRightkakkoC(5)", String.Empty)
        End If
        ' The row-17 total takes its zero condition from row 11 A to C. It is also among the D
        ' values that decide GokeiD(12).
        Me.SetReportMoneyText(report, "GokeiD(17)", Fhyo5_2KaniRow.Fhyo5_2Kingaku17D, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku11A, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku11B, _
                 Fhyo5_2KaniRow.Fhyo5_2Kingaku11C)

        Fhyo5_2KaniRow = Nothing

    End Sub

    ''' <summary>
    ''' 金額項目に値を設定するメソッド.
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName"></param>
    ''' <param name="moneyValue"></param>
    ''' <remarks></remarks>
    Private Sub SetReportMoneyText(ByVal report As Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal moneyValue As Decimal, ByVal ParamArray zeroOutputConditionValue() As Decimal)

        ' A negative input is shown as 0, never with a sign, so negative amounts routed here are
        ' hidden. Callers that must show a negative use the bracket fields instead.
        Dim dispValue As Decimal = moneyValue
        If dispValue < 0 Then
            dispValue = 0
        End If

        ' The default all-# pattern is the one for a zero that should stay blank. It applies
        ' whenever no condition value is nonzero, including when the ParamArray is empty.
        Dim formatStr As String = "##,###,###,###,###"
        ' A single nonzero condition switches to the pattern ending in 0, so a zero amount prints
        ' as 0. For example, moneyValue -300 with conditions (0, 50) prints 0, and with (0, 0) it
        ' stays blank.
        If zeroOutputConditionValue.Any(Function(x) x <> 0) Then
            formatStr = "##,###,###,###,##0"
        End If

        ' Both patterns are right-aligned to width 19, as on the directly written fields, so
        ' helper-written and direct amounts line up.
        report.Text(targetObjectName, Framework.Library.Strings.RSetFormat(dispValue, formatStr, 19))
    End Sub

End Class
