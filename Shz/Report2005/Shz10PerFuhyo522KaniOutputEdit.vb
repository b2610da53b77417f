' Fills the second page of the same appendix form. OutputEdit opens a layout chosen by the
' filing-format code, sets layers by output kind, positions objects, calls SetObjectData and
' closes the form in Finally on every path. SetObjectData reads row 0 of the appendix table, marks
' circles from the item 21 X code and prints A, B, C and X for items 20–37.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 消費税及び地方消費税の確定申告書【簡易課税用】付表５－（２）
''' </summary>
Public Class Shz10PerFuhyo522KaniOutputEdit
    Inherits Framework.Report.Engine.EditBase

    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        Try

            ' 様式変更による帳票名変更

            Dim baseData As New ShzBaseData

            baseData.Merge(info.Data.Tables("T_ShzBase"))

            ' The choice matches the first page: "4" picks CorShz10PerFuhyo522 and a numeric code
            ' of 5 or more picks CorShzVR030Fuhyo522. Any other code opens no form, while
            ' FormClose still runs.
            If baseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                report.FormOpen("CorShz10PerFuhyo522", False)
            ElseIf NullReplace.NInt("5") <= NullReplace.NInt(baseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
                report.FormOpen("CorShzVR030Fuhyo522", False)
            End If

            ' 納付情報レイアウト設定
            Select Case info.ReportSyurui
                Case Framework.Report.Engine.ReportSyurui.Prievew, Framework.Report.Engine.ReportSyurui.Haten
                    report.LayerSet("A,B")
                Case Framework.Report.Engine.ReportSyurui.Syounin
                    report.LayerSet("A,B,E")
                Case Framework.Report.Engine.ReportSyurui.Kanryou
                    report.LayerSet("A,B,F")
            End Select

            MyBase.PositionSetting(report, info)

            SetObjectData(report, info)

        Finally
            report.FormClose()
        End Try
    End Sub

    Private Sub SetObjectData(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' 単票データ取得
        Dim fhyo5_2KaniData As New Shz10PerFhyo5_2KaniData
        fhyo5_2KaniData.Merge(info.Data.Tables(fhyo5_2KaniData.T_Shz10PerFhyo5_2Kani.TableName))
        ' Row 0 is assumed, so an empty table makes the index fail.
        Dim shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow = fhyo5_2KaniData.T_Shz10PerFhyo5_2Kani(0)

        ' ２１（２）の課税標準額の（Ｘ欄）の○印
        report.Visible("CIRCLE(90)", "1".Equals(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku21XMinashi))
        ' Codes "1" to "6" map to circles 90 down to 40. Each test is an exact string match, so at
        ' most one circle shows and any other code shows none.
        report.Visible("CIRCLE(80)", "2".Equals(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku21XMinashi))
        report.Visible("CIRCLE(70)", "3".Equals(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku21XMinashi))
        report.Visible("CIRCLE(60)", "4".Equals(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku21XMinashi))
        report.Visible("CIRCLE(50)", "5".Equals(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku21XMinashi))
        report.Visible("CIRCLE(40)", "6".Equals(shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow.Fhyo5_2Kingaku21XMinashi))

        ' 項番２０～３７
        For i_row As Integer = 20 To 37

            ' All four columns use the plain path: negatives print as read and no zero rule
            ' applies, unlike items 13–19 on the first page.
            SetReportMoneyText(report, "Fhyo5_2Kingaku{0}A", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}A", i_row)
            SetReportMoneyText(report, "Fhyo5_2Kingaku{0}B", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}B", i_row)
            SetReportMoneyText(report, "Fhyo5_2Kingaku{0}C", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}C", i_row)
            SetReportMoneyText(report, "Fhyo5_2Kingaku{0}X", shz10PerFhyo5_2KaniDataT_Shz10PerFhyo5_2KaniRow, "Fhyo5_2Kingaku{0}X", i_row)

        Next

    End Sub

    ''' <summary>
    ''' The item number fills the "{0}" of both the object pattern and the column pattern, and
    ''' NullReplace.NDec converts the cell before RSetFormat. For example, item 25 X reads and
    ''' writes Fhyo5_2Kingaku25X.
    ''' </summary>
    Private Sub SetReportMoneyText(report As Framework.Report.Engine.EngineBase, targetObjectExpression As String, sourceRow As DataRow, targetColumnExpression As String, objectIndex As Integer)
        report.Text( _
            String.Format(targetObjectExpression, objectIndex), _
            Framework.Library.Strings.RSetFormat( _
                Framework.Library.NullReplace.NDec(sourceRow(String.Format(targetColumnExpression, objectIndex))), _
                "##,###,###,###,###", 19, False _
            ) _
        )
    End Sub

End Class
