' Fills one report form from a single data row. The form is opened, its layers are chosen by
' output type, positioning is applied through the base class, and then the detail routine writes
' the amounts and toggles the circle marks. The form is closed in a Finally block, so it is
' released even when filling throws, and the exception still reaches the caller because there is
' no Catch. The detail routine reads only the first row of one table copied out of the info's
' DataSet. It writes thirteen groups, numbered 18 through 30, of four amounts each (A, B, C and
' total D).
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' Only OutputEdit is public here, so the private detail routine runs only after the form has been
''' opened, its layers set and its position adjusted.
''' </summary>
<ClassVersion("1.7.1")> _
Public Class Shz8PerFuhyo522OutputEdit
    Inherits EditBase

    '*******************************************************
    '機能：帳票作成処理
    '戻値：
    '備考：
    '
    '*******************************************************
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' FormOpen sits inside the Try, so FormClose in the Finally also runs if opening the form
        ' itself fails.
        Try
            report.FormOpen("CorShz8PerFuhyo522", False)

            '帳票種類により処理を分岐
            Select Case info.ReportSyurui
                ' CSV and TSV get only layers A and B. Excel adds E and the office copy adds F. Any other
                ' output type skips LayerSet and keeps whatever layers the form opened with.
                Case ReportSyurui.CSV
                    report.LayerSet("A,B")
                Case ReportSyurui.TSV
                    report.LayerSet("A,B")
                Case ReportSyurui.Excel
                    report.LayerSet("A,B,E")
                Case ReportSyurui.事務所控
                    report.LayerSet("A,B,F")
            End Select

            '倍率調節
            MyBase.PositionSetting(report, info)
            '明細データセット
            Call SetShz8PerFuhyo522(report, info)

        Finally
            ' This runs on both success and failure. Any exception from opening, layering,
            ' positioning or filling passes on to the caller once the form is closed.
            report.FormClose()
        End Try

    End Sub

    '*******************************************************
    '機能：明細データセット
    '戻値：
    '備考：
    '
    '*******************************************************
    Private Sub SetShz8PerFuhyo522(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '表示するデータの作成
        Dim vadpt As New Shz8perFhyo5_2KaniData
        ' The table is looked up by the typed table's own name, so the source DataSet must carry a
        ' table with exactly that name for the typed row accessors below to see its data.
        vadpt.Merge(info.Data.Tables(vadpt.T_Shz8perFhyo5_2Kani.TableName))
        Dim vRow As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow
        ' Only row 0 is used, and any further rows are ignored. An empty table makes this index
        ' throw, which leaves through the Finally in OutputEdit without writing anything.
        vRow = vadpt.T_Shz8perFhyo5_2Kani(0)

        '------------------------------------------------------------
        ' 出力
        '------------------------------------------------------------
        report.Text("ZeiritsuA(18)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku18A, "##,###,###,###,###", 19))
        ' Every amount line passes through RSetFormat with the same pattern and width 19. A change
        ' to the format has to be repeated on every line to keep all columns alike.
        report.Text("ZeiritsuB(18)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku18B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(18)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku18C, "##,###,###,###,###", 19))
        ' The item name carries the group number in parentheses, matching the field suffix. For
        ' example, Fhyo5_2Kingaku18D goes to GokeiD(18) and Fhyo5_2Kingaku18A goes to
        ' ZeiritsuA(18).
        report.Text("GokeiD(18)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku18D, "##,###,###,###,###", 19))

        ' The five checks compare one value against the distinct strings "1" to "5", so at most
        ' one circle is shown. "1" shows CIRCLE(90) and "5" shows CIRCLE(50). Any other value,
        ' such as "01" or an empty string, leaves all five hidden.
        report.Visible("CIRCLE(90)", vRow.Fhyo5_2Kingaku19DMinashi.Equals("1"))
        report.Visible("CIRCLE(80)", vRow.Fhyo5_2Kingaku19DMinashi.Equals("2"))
        report.Visible("CIRCLE(70)", vRow.Fhyo5_2Kingaku19DMinashi.Equals("3"))
        report.Visible("CIRCLE(60)", vRow.Fhyo5_2Kingaku19DMinashi.Equals("4"))
        report.Visible("CIRCLE(50)", vRow.Fhyo5_2Kingaku19DMinashi.Equals("5"))

        ' Group 19 has the same four columns as group 18. Its circle mark above is driven by a
        ' separate field, not by these amounts.
        report.Text("ZeiritsuA(19)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku19A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(19)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku19B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(19)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku19C, "##,###,###,###,###", 19))
        report.Text("GokeiD(19)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku19D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(20)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku20A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(20)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku20B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(20)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku20C, "##,###,###,###,###", 19))
        report.Text("GokeiD(20)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku20D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(21)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku21A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(21)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku21B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(21)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku21C, "##,###,###,###,###", 19))
        report.Text("GokeiD(21)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku21D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(22)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku22A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(22)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku22B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(22)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku22C, "##,###,###,###,###", 19))
        report.Text("GokeiD(22)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku22D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(23)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku23A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(23)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku23B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(23)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku23C, "##,###,###,###,###", 19))
        report.Text("GokeiD(23)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku23D, "##,###,###,###,###", 19))

        ' Groups 20 through 30 repeat the same four-column pattern, and only the number in the
        ' item name and the field suffix changes. A new group needs both a matching field on the
        ' typed row and matching items on the form.
        report.Text("ZeiritsuA(24)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku24A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(24)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku24B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(24)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku24C, "##,###,###,###,###", 19))
        report.Text("GokeiD(24)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku24D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(25)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku25A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(25)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku25B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(25)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku25C, "##,###,###,###,###", 19))
        report.Text("GokeiD(25)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku25D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(26)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku26A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(26)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku26B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(26)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku26C, "##,###,###,###,###", 19))
        report.Text("GokeiD(26)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku26D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(27)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku27A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(27)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku27B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(27)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku27C, "##,###,###,###,###", 19))
        report.Text("GokeiD(27)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku27D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(28)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku28A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(28)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku28B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(28)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku28C, "##,###,###,###,###", 19))
        report.Text("GokeiD(28)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku28D, "##,###,###,###,###", 19))

        report.Text("ZeiritsuA(29)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku29A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(29)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku29B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(29)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku29C, "##,###,###,###,###", 19))
        report.Text("GokeiD(29)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku29D, "##,###,###,###,###", 19))

        ' Group 30 is the last one written. Any form item for a later group would stay as the form
        ' left it.
        report.Text("ZeiritsuA(30)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku30A, "##,###,###,###,###", 19))
        report.Text("ZeiritsuB(30)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku30B, "##,###,###,###,###", 19))
        report.Text("ZeiritsuC(30)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku30C, "##,###,###,###,###", 19))
        report.Text("GokeiD(30)", Strings.RSetFormat(vRow.Fhyo5_2Kingaku30D, "##,###,###,###,###", 19))

        ' Only the row reference is cleared here, while the local DataSet holding the merged copy
        ' simply goes out of scope when the routine returns.
        vRow = Nothing

    End Sub
End Class
