' Prints the general-form attached schedule 1-2 by opening one of three report forms based on the
' return-style code, choosing print layers from the report kind, and then filling the form's
' fields from a typed copy of the schedule's data table. OutputEdit controls the order of work: it
' opens the form, sets the layers, calls PositionSetting, and then calls EditDataSet to write the
' text. The form is closed in a Finally block, so it is closed whether the output succeeds or
' fails.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 付票１，２（一般）出力クラス
''' </summary>
''' <remarks></remarks>
Public Class Shz10PerFuhyo12IppanOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 出力編集処理
    ''' </summary>
    ''' <param name="report">対象レポート</param>
    ''' <param name="info">出力する情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Finally block calls FormClose even when FormOpen, the layer setup or the field
        ' writing throws, so the form is never left open after this call.
        Try

            '申告書様式区分に応じて使用する帳票を切替え
            '・4        :CorShz10PerFuhyo12
            '・5        :CorShzVR030Fuhyo12
            '・上記以外 :CorShzVR051Fuhyo12
            Dim ShzDt As New Data2005.ShzBaseData
            ' Merge copies the base table into a typed dataset so the style code can be read as a
            ' property. Only the first row is used, and an empty table makes the (0) index throw
            ' before any form is opened.
            ShzDt.Merge(info.Data.Tables("T_ShzBase"))
            ' The comparison is an exact string match, so any value other than "4" or "5" selects
            ' the last form, including the same digit with padding.
            If ShzDt.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                Call report.FormOpen("CorShz10PerFuhyo12", False)
            ElseIf ShzDt.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                Call report.FormOpen("CorShzVR030Fuhyo12", False)
            Else
                ' Any style code that is neither "4" nor "5" uses this form.
                Call report.FormOpen("CorShzVR051Fuhyo12", False)
            End If

            ' If ReportSyurui matches none of the cases below, Lay stays empty and LayerSet
            ' receives an empty string.
            Dim Lay As String = String.Empty

            Select Case info.ReportSyurui

                ' Normal and reflected reports print only layers A and B.
                Case ReportSyurui.HaneiReport, ReportSyurui.NormalReport
                    Lay = "A,B"
                ' The two test kinds print the same A and B layers plus one extra layer: E for a
                ' reflected test report and F for a normal test report.
                Case ReportSyurui.TestHaneiReport
                    Lay = "A,B,E"
                Case ReportSyurui.TestNormalReport
                    Lay = "A,B,F"
            End Select

            ' The layers are set before positioning and text output, so the field writes that
            ' follow land on a form whose layers are already chosen.
            Call report.LayerSet(Lay)
            Call PositionSetting(report, info)
            Call EditDataSet(report, info)

        Finally
            ' Closing here follows either the normal path or a thrown exception, so the form
            ' opened at the top of OutputEdit is closed in both cases.
            Call report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' 編集処理
    ''' </summary>
    ''' <param name="report">出力レポート情報</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Schedule amounts are merged into a separate typed dataset, and only the first row is
        ' read. An empty table throws here, and OutputEdit's Finally block still closes the form.
        Dim Dt As New Shz10PerFhyo1_2IppanData
        Dt.Merge(info.Data.Tables("T_Shz10PerFhyo1_2Ippan"))
        With Dt.T_Shz10PerFhyo1_2Ippan(0)

            Dim T_ShinkokuXX As DataRow = Nothing

            ' The filing row supplies the taxable-period start and end dates. These go to fields
            ' whose names begin with the KIKAN-ZI- and KIKAN-IT- prefixes.
            T_ShinkokuXX = ShzReportCommon.GetOutputShinkokuData(info.Data)

            Call ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", T_ShinkokuXX("FromKazeiKikan"))
            Call ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", T_ShinkokuXX("ToKazeiKikan"))

            '代表者名　出力[V7.2]
            Call ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

            'Part1
            If 1000 <= Math.Abs(.Fhyo1_2Kingaku1A) Then
                Call report.Text("Fhyo1_2Kingaku1A", RSetFormat(Fix(.Fhyo1_2Kingaku1A / 1000), "##,###,###,###", 16) & ",")
            End If
            If 1000 <= Math.Abs(.Fhyo1_2Kingaku1B) Then
                Call report.Text("Fhyo1_2Kingaku1B", RSetFormat(Fix(.Fhyo1_2Kingaku1B / 1000), "##,###,###,###", 16) & ",")
            End If
            If 1000 <= Math.Abs(.Fhyo1_2Kingaku1C) Then
                Call report.Text("Fhyo1_2Kingaku1C", RSetFormat(Fix(.Fhyo1_2Kingaku1C / 1000), "##,###,###,###", 16) & ",")
            End If
            If 1000 <= Math.Abs(.Fhyo1_2Kingaku1X) Then
                Call report.Text("Fhyo1_2Kingaku1X", RSetFormat(Fix(.Fhyo1_2Kingaku1X / 1000), "##,###,###,###", 16) & ",")
            End If
            ' Every amount from here on is printed in full yen with a wider format and field
            ' width. These amounts are written unconditionally, so zero values are also sent to
            ' the form.
            Call report.Text("Fhyo1_2Kingaku1_1A", RSetFormat(.Fhyo1_2Kingaku1_1A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku1_1B", RSetFormat(.Fhyo1_2Kingaku1_1B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku1_1C", RSetFormat(.Fhyo1_2Kingaku1_1C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku1_1X", RSetFormat(.Fhyo1_2Kingaku1_1X, "##,###,###,###,###", 19))
            ' Rows 1-2 and 5-2 are printed only for columns C and X, while the other rows in Part
            ' 1 cover columns A, B, C and X.
            Call report.Text("Fhyo1_2Kingaku1_2C", RSetFormat(.Fhyo1_2Kingaku1_2C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku1_2X", RSetFormat(.Fhyo1_2Kingaku1_2X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku2A", RSetFormat(.Fhyo1_2Kingaku2A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku2B", RSetFormat(.Fhyo1_2Kingaku2B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku2C", RSetFormat(.Fhyo1_2Kingaku2C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku2X", RSetFormat(.Fhyo1_2Kingaku2X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku3A", RSetFormat(.Fhyo1_2Kingaku3A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku3B", RSetFormat(.Fhyo1_2Kingaku3B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku3C", RSetFormat(.Fhyo1_2Kingaku3C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku3X", RSetFormat(.Fhyo1_2Kingaku3X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku4A", RSetFormat(.Fhyo1_2Kingaku4A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku4B", RSetFormat(.Fhyo1_2Kingaku4B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku4C", RSetFormat(.Fhyo1_2Kingaku4C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku4X", RSetFormat(.Fhyo1_2Kingaku4X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5A", RSetFormat(.Fhyo1_2Kingaku5A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5B", RSetFormat(.Fhyo1_2Kingaku5B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5C", RSetFormat(.Fhyo1_2Kingaku5C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5X", RSetFormat(.Fhyo1_2Kingaku5X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5_1A", RSetFormat(.Fhyo1_2Kingaku5_1A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5_1B", RSetFormat(.Fhyo1_2Kingaku5_1B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5_1C", RSetFormat(.Fhyo1_2Kingaku5_1C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5_1X", RSetFormat(.Fhyo1_2Kingaku5_1X, "##,###,###,###,###", 19))
            ' Like row 1-2, row 5-2 has only C and X fields.
            Call report.Text("Fhyo1_2Kingaku5_2C", RSetFormat(.Fhyo1_2Kingaku5_2C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku5_2X", RSetFormat(.Fhyo1_2Kingaku5_2X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku6A", RSetFormat(.Fhyo1_2Kingaku6A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku6B", RSetFormat(.Fhyo1_2Kingaku6B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku6C", RSetFormat(.Fhyo1_2Kingaku6C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku6X", RSetFormat(.Fhyo1_2Kingaku6X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku7A", RSetFormat(.Fhyo1_2Kingaku7A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku7B", RSetFormat(.Fhyo1_2Kingaku7B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku7C", RSetFormat(.Fhyo1_2Kingaku7C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku7X", RSetFormat(.Fhyo1_2Kingaku7X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku8A", RSetFormat(.Fhyo1_2Kingaku8A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku8B", RSetFormat(.Fhyo1_2Kingaku8B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku8C", RSetFormat(.Fhyo1_2Kingaku8C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku8X", RSetFormat(.Fhyo1_2Kingaku8X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku9A", RSetFormat(.Fhyo1_2Kingaku9A, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku9B", RSetFormat(.Fhyo1_2Kingaku9B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku9C", RSetFormat(.Fhyo1_2Kingaku9C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku9X", RSetFormat(.Fhyo1_2Kingaku9X, "##,###,###,###,###", 19))

            'Part2
            Call report.Text("Fhyo1_2Kingaku11B", RSetFormat(.Fhyo1_2Kingaku11B, "##,###,###,###,###", 19))
            ' Rows 11 to 15 in Part 2 have no A column. Only B, C and X are written, using the
            ' same full-yen format as Part 1.
            Call report.Text("Fhyo1_2Kingaku11C", RSetFormat(.Fhyo1_2Kingaku11C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku11X", RSetFormat(.Fhyo1_2Kingaku11X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku12B", RSetFormat(.Fhyo1_2Kingaku12B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku12C", RSetFormat(.Fhyo1_2Kingaku12C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku12X", RSetFormat(.Fhyo1_2Kingaku12X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku13B", RSetFormat(.Fhyo1_2Kingaku13B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku13C", RSetFormat(.Fhyo1_2Kingaku13C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku13X", RSetFormat(.Fhyo1_2Kingaku13X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku14B", RSetFormat(.Fhyo1_2Kingaku14B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku14C", RSetFormat(.Fhyo1_2Kingaku14C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku14X", RSetFormat(.Fhyo1_2Kingaku14X, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku15B", RSetFormat(.Fhyo1_2Kingaku15B, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku15C", RSetFormat(.Fhyo1_2Kingaku15C, "##,###,###,###,###", 19))
            Call report.Text("Fhyo1_2Kingaku15X", RSetFormat(.Fhyo1_2Kingaku15X, "##,###,###,###,###", 19))
        End With

        ' The typed dataset is disposed only when every field write succeeds. An exception in the
        ' With block leaves this code unreached and passes straight to OutputEdit's Finally block.
        Call Dt.Dispose()
        Dt = Nothing
    End Sub
End Class
