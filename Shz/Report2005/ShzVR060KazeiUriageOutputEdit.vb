' Fills one report form from a tax-sales data table: OutputEdit opens the form, picks its layers
' from info.ReportSyurui, then calls PositionSetting and EditDataSet, and closes the form in a
' Finally block. EditDataSet copies the table out of info.Data into a typed dataset. It then
' writes the name, the era and year, and the amounts of that table's first row into named form
' fields. Each amount is formatted with one of two patterns that differ only in their last digit
' placeholder, so a zero amount is either left blank or printed as 0. Which pattern applies
' depends on whether related amounts on the same row are zero.
Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Holds no fields of its own; everything it writes comes through the report engine and the info
''' item passed to OutputEdit.
''' </summary>
Public Class ShzVR060KazeiUriageOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Because FormClose sits in Finally, it runs after the layer, position and data steps, and
    ''' also when any of them, or FormOpen itself, throws.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Try
            ' Open the form
            report.FormOpen("CorShzVR060KazeiUriage", False)
            ' Set the layers
            Dim layers As String = String.Empty

            ' Groups 2 and 3 add layer E or F to the shared A,B; any other ReportSyurui value
            ' leaves layers as String.Empty, and that value goes to LayerSet unchanged.
            Select Case info.ReportSyurui
                Case ReportSyurui.Group1  ' 事業税・法人税・個人税の場合
                    layers = "A,B"
                Case ReportSyurui.Group2  ' 所得税(確)の場合
                    layers = "A,B,E"
                Case ReportSyurui.Group3  ' 所得税(法)の場合
                    layers = "A,B,F"
            End Select

            report.LayerSet(layers)
            ' Set the positions
            PositionSetting(report, info)
            ' Set the data
            EditDataSet(report, info)
        Finally
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' The table in info.Data must carry the name given by the typed table's TableName, since that
    ''' name is the only link between the two.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Using data As New ShzVR060KazeiUriageData
            ' Merge copies the matching table's rows into the new typed dataset; every later read
            ' uses row 0, so the source table needs at least one row or the indexer throws.
            data.Merge(info.Data.Tables(data.T_ShzVR060KazeiUriage.TableName))

            'ここから置換
            '名称
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))
            '年分
            Dim Nenbun As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            ' Era and year go to two separate fields, both taken from the one JapaneseEra value
            ' built from UserContext and info.Data.
            report.Text("Era", Nenbun.Era)
            report.Text("Nenbun", Nenbun.YearString)

            '#############################################
            With data.T_ShzVR060KazeiUriage(0)
                '一定以上の売上額（第１表用）
                If .KazeiUriageKingaku1D = 0 AndAlso .KazeiUriageKingaku1F = 0 Then
                    ' Under .NET custom numeric formatting, the pattern ending in 0 keeps a single
                    ' 0 digit for a zero amount, while the all-# pattern prints nothing. Here
                    ' Kingaku1 shows 0 only when 1D or 1F is nonzero: with Kingaku1=0, 1D=0 and
                    ' 1F=500 it prints 0, and with all three zero it is left blank.
                    report.Text("KazeiUriageKingaku1", RSetFormat(.KazeiUriageKingaku1, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku1", RSetFormat(.KazeiUriageKingaku1, "##,###,###,###,##0", 19))
                End If
                ' The D and F parts of rows 1 to 3 always use the blank-for-zero pattern, whatever
                ' the other values are.
                report.Text("KazeiUriageKingaku1D", RSetFormat(.KazeiUriageKingaku1D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku1F", RSetFormat(.KazeiUriageKingaku1F, "##,###,###,###,###", 19))

                '一定以上の売上額（法対相用）
                If .KazeiUriageKingaku2D = 0 AndAlso .KazeiUriageKingaku2F = 0 Then
                    ' Same rule as row 1, using row 2's own D and F parts.
                    report.Text("KazeiUriageKingaku2", RSetFormat(.KazeiUriageKingaku2, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku2", RSetFormat(.KazeiUriageKingaku2, "##,###,###,###,##0", 19))
                End If
                report.Text("KazeiUriageKingaku2D", RSetFormat(.KazeiUriageKingaku2D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku2F", RSetFormat(.KazeiUriageKingaku2F, "##,###,###,###,###", 19))

                '一定以上の売上額（法対相用）
                If .KazeiUriageKingaku3D = 0 AndAlso .KazeiUriageKingaku3F = 0 Then
                    ' Same rule again, using row 3's own D and F parts.
                    report.Text("KazeiUriageKingaku3", RSetFormat(.KazeiUriageKingaku3, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku3", RSetFormat(.KazeiUriageKingaku3, "##,###,###,###,##0", 19))
                End If
                report.Text("KazeiUriageKingaku3D", RSetFormat(.KazeiUriageKingaku3D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku3F", RSetFormat(.KazeiUriageKingaku3F, "##,###,###,###,###", 19))

                '課税上の売上額（第１表用）内訳枠内表示
                report.Text("KazeiUriageShotokuName", .KazeiUriageShotokuName)
                ' Rows 4, 5, 7 and 8 and their D and F parts are always zero-suppressed. Their
                ' values decide how rows 6 and 9 print below.
                report.Text("KazeiUriageKingaku4", RSetFormat(.KazeiUriageKingaku4, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku4D", RSetFormat(.KazeiUriageKingaku4D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku4F", RSetFormat(.KazeiUriageKingaku4F, "##,###,###,###,###", 19))

                '課税上の売上額（法対相用）内訳枠内表示
                report.Text("KazeiUriageKingaku5", RSetFormat(.KazeiUriageKingaku5, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku5D", RSetFormat(.KazeiUriageKingaku5D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku5F", RSetFormat(.KazeiUriageKingaku5F, "##,###,###,###,###", 19))

                '内税8％
                If .KazeiUriageKingaku4 = 0 AndAlso .KazeiUriageKingaku5 = 0 Then
                    ' Row 6 is checked column by column against rows 4 and 5. The plain field
                    ' looks at 4 and 5, 6D looks at 4D and 5D, and 6F looks at 4F and 5F. For
                    ' example, 6D=0 prints as 0 when 5D=200, even if 4D is zero.
                    report.Text("KazeiUriageKingaku6", RSetFormat(.KazeiUriageKingaku6, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku6", RSetFormat(.KazeiUriageKingaku6, "##,###,###,###,##0", 19))
                End If

                If .KazeiUriageKingaku4D = 0 AndAlso .KazeiUriageKingaku5D = 0 Then
                    report.Text("KazeiUriageKingaku6D", RSetFormat(.KazeiUriageKingaku6D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku6D", RSetFormat(.KazeiUriageKingaku6D, "##,###,###,###,##0", 19))
                End If

                If .KazeiUriageKingaku4F = 0 AndAlso .KazeiUriageKingaku5F = 0 Then
                    report.Text("KazeiUriageKingaku6F", RSetFormat(.KazeiUriageKingaku6F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku6F", RSetFormat(.KazeiUriageKingaku6F, "##,###,###,###,##0", 19))
                End If

                '課税資産の譲渡等の対価の額（第１表用）
                report.Text("KazeiUriageKingaku7", RSetFormat(.KazeiUriageKingaku7, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku7D", RSetFormat(.KazeiUriageKingaku7D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku7F", RSetFormat(.KazeiUriageKingaku7F, "##,###,###,###,###", 19))

                '課税資産の譲渡等の対価の額（法対相用）
                report.Text("KazeiUriageKingaku8", RSetFormat(.KazeiUriageKingaku8, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku8D", RSetFormat(.KazeiUriageKingaku8D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku8F", RSetFormat(.KazeiUriageKingaku8F, "##,###,###,###,###", 19))

                '内税10％
                If .KazeiUriageKingaku7 = 0 AndAlso .KazeiUriageKingaku8 = 0 Then
                    ' Row 9 follows the same column-by-column rule, using rows 7 and 8 in place of
                    ' 4 and 5.
                    report.Text("KazeiUriageKingaku9", RSetFormat(.KazeiUriageKingaku9, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku9", RSetFormat(.KazeiUriageKingaku9, "##,###,###,###,##0", 19))
                End If

                If .KazeiUriageKingaku7D = 0 AndAlso .KazeiUriageKingaku8D = 0 Then
                    report.Text("KazeiUriageKingaku9D", RSetFormat(.KazeiUriageKingaku9D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku9D", RSetFormat(.KazeiUriageKingaku9D, "##,###,###,###,##0", 19))
                End If

                If .KazeiUriageKingaku7F = 0 AndAlso .KazeiUriageKingaku8F = 0 Then
                    report.Text("KazeiUriageKingaku9F", RSetFormat(.KazeiUriageKingaku9F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku9F", RSetFormat(.KazeiUriageKingaku9F, "##,###,###,###,##0", 19))
                End If

                '合　計（第１表用）
                If .KazeiUriageKingaku1 = 0 AndAlso .KazeiUriageKingaku2 = 0 _
                    AndAlso .KazeiUriageKingaku3 = 0 _
                    AndAlso .KazeiUriageKingaku6 = 0 AndAlso .KazeiUriageKingaku9 = 0 Then
                    ' Row 10 in each column checks rows 1, 2, 3, 6 and 9 of that same column,
                    ' never 4, 5, 7 or 8. For example, 10D=0 prints as 0 when 6D=300, even if 1D,
                    ' 2D, 3D and 9D are all zero.
                    report.Text("KazeiUriageKingaku10", RSetFormat(.KazeiUriageKingaku10, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku10", RSetFormat(.KazeiUriageKingaku10, "##,###,###,###,##0", 19))
                End If
                '合　計（法対相用）
                If .KazeiUriageKingaku1D = 0 AndAlso .KazeiUriageKingaku2D = 0 _
                    AndAlso .KazeiUriageKingaku3D = 0 _
                    AndAlso .KazeiUriageKingaku6D = 0 AndAlso .KazeiUriageKingaku9D = 0 Then
                    report.Text("KazeiUriageKingaku10D", RSetFormat(.KazeiUriageKingaku10D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku10D", RSetFormat(.KazeiUriageKingaku10D, "##,###,###,###,##0", 19))
                End If

                '合　計（法対相用）
                If .KazeiUriageKingaku1F = 0 AndAlso .KazeiUriageKingaku2F = 0 _
                    AndAlso .KazeiUriageKingaku3F = 0 _
                    AndAlso .KazeiUriageKingaku6F = 0 AndAlso .KazeiUriageKingaku9F = 0 Then
                    report.Text("KazeiUriageKingaku10F", RSetFormat(.KazeiUriageKingaku10F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku10F", RSetFormat(.KazeiUriageKingaku10F, "##,###,###,###,##0", 19))
                End If

                '控　除（第１表用）
                If .KazeiUriageKingaku10D = 0 AndAlso .KazeiUriageKariuke11 = 0 Then
                    ' Zeikomi11 depends on Kingaku10D and Kariuke11. Kingaku11 then depends only
                    ' on the raw value of Zeikomi11, so a nonzero Zeikomi11 makes a zero Kingaku11
                    ' print as 0.
                    report.Text("KazeiUriageZeikomi11", RSetFormat(.KazeiUriageZeikomi11, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageZeikomi11", RSetFormat(.KazeiUriageZeikomi11, "##,###,###,###,##0", 19))
                End If

                If .KazeiUriageZeikomi11 = 0 Then
                    report.Text("KazeiUriageKingaku11", RSetFormat(.KazeiUriageKingaku11, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku11", RSetFormat(.KazeiUriageKingaku11, "##,###,###,###,##0", 19))
                End If
                'ここまで

                '控　除（法対相用）
                If .KazeiUriageKingaku10F = 0 AndAlso .KazeiUriageKariuke12 = 0 Then
                    ' Zeikomi12 depends on Kingaku10F and Kariuke12, and Kingaku12 follows the raw
                    ' value of Zeikomi12 in the same way as Kingaku11 follows Zeikomi11.
                    report.Text("KazeiUriageZeikomi12", RSetFormat(.KazeiUriageZeikomi12, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageZeikomi12", RSetFormat(.KazeiUriageZeikomi12, "##,###,###,###,##0", 19))
                End If

                If .KazeiUriageZeikomi12 = 0 Then
                    report.Text("KazeiUriageKingaku12", RSetFormat(.KazeiUriageKingaku12, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku12", RSetFormat(.KazeiUriageKingaku12, "##,###,###,###,##0", 19))
                End If
                'ここまで

            End With
            '#############################################

            Return
            'ここまで
        End Using
    End Sub
End Class
