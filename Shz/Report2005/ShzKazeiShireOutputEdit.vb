Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Prints one consumption-tax worksheet on form CORZA05S from the dataset carried by the output
''' info. It opens the form, selects layers by report kind and sets positions, then writes the name
''' and the era and year of the taxable period. The amount fields come from the first row of
''' T_ShzKazeiShiire after a merge into the typed dataset. Each subtotal and the grand total are
''' printed from their stored values, or left blank when their inputs are zero. All writes happen
''' between FormOpen and FormClose.
''' </summary>
Public Class ShzKazeiShireOutputEdit
    Inherits EditBase

    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' The raw dataset is used only for the merge; the name and period are read from info.Data
        ' directly.
        Dim ds As DataSet = info.Data

        ' Merging into the typed dataset gives typed access to T_ShzKazeiShiire. Only its first
        ' row is printed.
        Dim dt As New ShzKazeiShiireData
        dt.Merge(ds)

        ' Holds the era and the year string of the taxable period, both of which go straight into
        ' text fields.
        Dim r As JapaneseEra

        ' Opened first because every layer, position and text call below works on this form.
        Report.FormOpen("CORZA05S")

        ' Any other report kind sets no layers.
        Select Case info.ReportSyurui
        ' All listed kinds share layers A and B; KicyuOK adds E and KicyuNG adds F.
        Case ReportSyurui.KicyuInfo, ReportSyurui.Haneinashi
            Report.LayerSet("A,B")
        Case ReportSyurui.KicyuOK
            Report.LayerSet("A,B,E")
        Case ReportSyurui.KicyuNG
            Report.LayerSet("A,B,F")

        End Select

        PositionSetting(Report, info)


        Report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

        r = ShzReportCommon.GetOutputKazeiKikan(Me.UserContext, info.Data)
        Report.Text("Era", r.Era)
        Report.Text("Nenbun", r.YearString)

        Dim d As ShzKazeiShiireData.T_ShzKazeiShiireRow

        ' With no data row, a new row that is never added to the table is used instead. This lets
        ' the field reads below run and print an empty worksheet.
        If dt.T_ShzKazeiShiire.Count = 0 Then
            d = dt.T_ShzKazeiShiire.NewT_ShzKazeiShiireRow
        Else
            d = dt.T_ShzKazeiShiire(0)
        End If

        With d
            ' NDec gives a decimal before formatting, so a missing value goes through the same
            ' zero path. For example, 1234567 prints as "1,234,567".
            Report.Text("KazeiShiireKingaku1", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku1")), "##,###,###,###,###"))
            Report.Text("KazeiShiireKingaku2", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku2")), "##,###,###,###,###"))


            ' The amount fields use an all-# pattern, so a zero prints as blank. Totals use ##0,
            ' so a zero total would print as "0". That is why each total is blanked explicitly
            ' when both of its inputs are zero. For example, 0 and 0 leave it blank, while 1,200
            ' and 0 print the stored total.
            If ShzNullReplace.NDec(.Item("KazeiShiireKingaku1")) = 0 AndAlso ShzNullReplace.NDec(.Item("KazeiShiireKingaku2")) = 0 Then
                Report.Text("KazeiShiireKingaku3", String.Empty)
            Else
                Report.Text("KazeiShiireKingaku3", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku3")), "##,###,###,###,##0"))
            End If

            Report.Text("KazeiShiireKingaku4", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku4")), "##,###,###,###,###"))
            Report.Text("KazeiShiireKingaku5", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku5")), "##,###,###,###,###"))

            ' Same rule as field 3: fields 4 and 5 decide whether 6 is shown. The stored field 6
            ' is printed and is not recomputed from 4 and 5, so 4 = 300 and 5 = 0 print whatever 6
            ' holds.
            If ShzNullReplace.NDec(.Item("KazeiShiireKingaku4")) = 0 AndAlso ShzNullReplace.NDec(.Item("KazeiShiireKingaku5")) = 0 Then
                Report.Text("KazeiShiireKingaku6", String.Empty)
            Else
                Report.Text("KazeiShiireKingaku6", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku6")), "##,###,###,###,##0"))
            End If

            Report.Text("KazeiShiireKingaku7", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku7")), "##,###,###,###,###"))
            Report.Text("KazeiShiireKingaku8", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku8")), "##,###,###,###,###"))


            If ShzNullReplace.NDec(.Item("KazeiShiireKingaku7")) = 0 AndAlso ShzNullReplace.NDec(.Item("KazeiShiireKingaku8")) = 0 Then
                Report.Text("KazeiShiireKingaku9", String.Empty)
            Else
                Report.Text("KazeiShiireKingaku9", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku9")), "##,###,###,###,##0"))
            End If

            ' The name is printed as text through NStr, with no number format.
            Report.Text("KazeiShiireShotokuName", ShzNullReplace.NStr(.Item("KazeiShiireShotokuName")))
            Report.Text("KazeiShiireKingaku10", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku10")), "##,###,###,###,###"))
            Report.Text("KazeiShiireKingaku11", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku11")), "##,###,###,###,###"))

            If ShzNullReplace.NDec(.Item("KazeiShiireKingaku10")) = 0 AndAlso ShzNullReplace.NDec(.Item("KazeiShiireKingaku11")) = 0 Then
                Report.Text("KazeiShiireKingaku12", String.Empty)
            Else
                Report.Text("KazeiShiireKingaku12", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku12")), "##,###,###,###,##0"))
            End If

            Report.Text("KazeiShiireKingaku13", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku13")), "##,###,###,###,###"))
            Report.Text("KazeiShiireKingaku14", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku14")), "##,###,###,###,###"))

            If ShzNullReplace.NDec(.Item("KazeiShiireKingaku13")) = 0 AndAlso ShzNullReplace.NDec(.Item("KazeiShiireKingaku14")) = 0 Then
                Report.Text("KazeiShiireKingaku15", String.Empty)
            Else
                Report.Text("KazeiShiireKingaku15", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku15")), "##,###,###,###,##0"))
            End If

            ' The grand total is blanked only when all five stored subtotals (3, 6, 9, 12 and 15)
            ' are zero, and not when the raw amounts are zero. If only field 12 holds 500, field
            ' 16 is printed.
            If ShzNullReplace.NDec(ShzNullReplace.NDec(.Item("KazeiShiireKingaku3"))) = 0 _
                AndAlso ShzNullReplace.NDec(ShzNullReplace.NDec(.Item("KazeiShiireKingaku6"))) = 0 _
                AndAlso ShzNullReplace.NDec(ShzNullReplace.NDec(.Item("KazeiShiireKingaku9"))) = 0 _
                AndAlso ShzNullReplace.NDec(ShzNullReplace.NDec(.Item("KazeiShiireKingaku12"))) = 0 _
                AndAlso ShzNullReplace.NDec(ShzNullReplace.NDec(.Item("KazeiShiireKingaku15"))) = 0 Then

                Report.Text("KazeiShiireKingaku16", String.Empty)
            Else
                Report.Text("KazeiShiireKingaku16", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku16")), "##,###,###,###,##0"))

            End If

            ' The tax-inclusive amount uses the all-# pattern, so zero prints as blank. Field 17
            ' is then blanked whenever this amount is zero, whatever 17 holds. For example, an
            ' amount of 0 with 17 = 80 leaves 17 empty.
            Report.Text("KazeiShiire16Zeikomi", Format(ShzNullReplace.NDec(.Item("KazeiShiire16Zeikomi")), "##,###,###,###,###"))
            If ShzNullReplace.NDec(.Item("KazeiShiire16Zeikomi")) = 0 Then
                Report.Text("KazeiShiireKingaku17", String.Empty)
            Else
                Report.Text("KazeiShiireKingaku17", Format(ShzNullReplace.NDec(.Item("KazeiShiireKingaku17")), "##,###,###,###,##0"))

            End If
        End With


        ' The form stays open until every field has been written.
        Report.FormClose()


    End Sub

   
End Class
