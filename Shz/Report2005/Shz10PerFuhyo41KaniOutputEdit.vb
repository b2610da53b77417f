' Fills one tax report form from a single row of amounts. OutputEdit reads the format code in the
' first T_ShzBase row to pick which form layout to open, then picks the visible layers from the
' report kind. It then calls the inherited PositionSetting and finally EditDataSet while the form
' is open. EditDataSet writes the taxable period dates and the representative name through
' ShzReportCommon, then pushes each amount column of the first T_Shz10PerFhyo4_1Kani row into the
' form field of the same name. The layer, position and data calls run inside a Try whose Finally
' closes the form.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' b172(V16ύXj
''' Ϗoɏzο[̕\בւO[v(10%)(4-1) vϊvbNX
''' </summary>
Public Class Shz10PerFuhyo41KaniOutputEdit
    Inherits EditBase

#Region "@when@method@Ϗo"

    ''' <summary>
    ''' Ϗo·BiĂȂΗp)
    ''' </summary>
    ''' <param name="report">|[gGWI</param>
    ''' <param name="info">|[gп</param>
    ''' <remarks>
    ''' EdiOutputEBaseHpďo
    ''' </remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' T_ShzBase is merged into a fresh typed dataset so its first row can be read through
        ' typed properties; the table must hold at least one row or the index below fails.
        Dim tblShzbase As New ShzBaseData
        tblShzbase.Merge(info.Data.Tables("T_ShzBase"))

        ' The string compare handles code "4" exactly, while the ElseIf converts the code with
        ' NInt and accepts any value of 5 or more, so "5", "6" and higher all share the second
        ' layout.
        If tblShzbase.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") = True Then
            ' The False argument is passed through to the engine unchanged; both branches open
            ' their form the same way and differ only in the form name.
            report.FormOpen("CorShz10PerFuhyo41", False)
        ElseIf NInt("5") <= NInt(tblShzbase.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            ' A code that is neither "4" nor numerically 5 or more, such as "3", matches no
            ' branch, so no form is opened here, yet the Try block below still runs and ends with
            ' FormClose.
            report.FormOpen("CorShzVR030Fuhyo41", False)
        End If

        ' FormOpen sits before this Try, so only the work done after the form is chosen is covered
        ' by the Finally below.
        Try
            'CΎ݂
            Select Case info.ReportSyurui
                ' These two report kinds show only layers A and B, the base set that the next two
                ' cases extend.
                Case ReportSyurui.a_ʎo, ReportSyurui.average_pre_jisseki_after_ʁicpj
                    report.LayerSet("A,B")
                ' This kind adds layer E to the base pair.
                Case ReportSyurui.b_Өmo
                    report.LayerSet("A,B,E")
                ' This kind adds layer F instead of E; a report kind not listed in this Select
                ' makes no LayerSet call at all.
                Case ReportSyurui.c_oۗo
                    report.LayerSet("A,B,F")
            End Select

            ' |[g֘AiUtBbZ[WԂ⃌CAEgݒȂǁj
            PositionSetting(report, info)

            '|[g֗́DataBaseɐݒ
            EditDataSet(report, info)
        Finally
            ' Runs whether PositionSetting and EditDataSet finish or throw, so an error while
            ' filling fields still closes the form before the exception reaches the caller.
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' |[gou
    ''' </summary>
    ''' <param name="report">|[gGWI</param>
    ''' <param name="info">|[gп</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        'O[v(10%)(4-1)_[^擾
        Dim tblFhyo41Kani As New Shz10PerFhyo4_1KaniData
        ' The amount table is merged into its own typed dataset; only row 0 is printed, so extra
        ' rows are ignored and an empty table makes the next line fail.
        tblFhyo41Kani.Merge(info.Data.Tables("T_Shz10PerFhyo4_1Kani"))
        ' The period and name rows come from other tables in info.Data, so this row supplies only
        ' the amount columns written below.
        Dim drFhyo41Kani As Shz10PerFhyo4_1KaniData.T_Shz10PerFhyo4_1KaniRow = tblFhyo41Kani.T_Shz10PerFhyo4_1Kani(0)

        'yőos񃏁[NeBErpo^f[V擾
        Dim drOutputShinkoku As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)

        '------------------------------------------------------------------
        '1DyyÖ
        '------------------------------------------------------------------
        'A
        '------------------------------------------------------------------
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", drOutputShinkoku("FromKazeiKikan"))

        '------------------------------------------------------------------
        'IF
        '------------------------------------------------------------------
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", drOutputShinkoku("ToKazeiKikan"))

        '------------------------------------------------------------------
        'XƖ
        '------------------------------------------------------------------
        ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

        '-------------------------------------------------------------------------------
        '1D  Q|[gI
        '-------------------------------------------------------------------------------
        'F
        '-------------------------------------------------------------------------------

        '[z1
        If Math.Abs(drFhyo41Kani.Fhyo4_1Kingaku1X) >= 1000 Then
            ' Row 1 amounts print in thousands. A value whose magnitude is under 1000 leaves the
            ' field blank; otherwise Fix truncates the quotient toward zero, it is formatted with
            ' the 11-digit grouping pattern into width 16, and a comma is appended. For example
            ' 1,234,567 gives Fix(1234.567) = 1234, and -1,500 gives Fix(-1.5) = -1.
            report.Text("Fhyo4_1Kingaku1X", RSetFormat(Fix(drFhyo41Kani.Fhyo4_1Kingaku1X / 1000), "##,###,###,###", 16) & ",")
        End If
        '3Q@G
        If Math.Abs(drFhyo41Kani.Fhyo4_1Kingaku1D) >= 1000 Then
            ' Column D of row 1 uses the same rule, so 999 prints nothing while 1000 prints 1
            ' followed by the appended comma.
            report.Text("Fhyo4_1Kingaku1D", RSetFormat(Fix(drFhyo41Kani.Fhyo4_1Kingaku1D / 1000), "##,###,###,###", 16) & ",")
        End If
        '3Q@z
        If Math.Abs(drFhyo41Kani.Fhyo4_1Kingaku1E) >= 1000 Then
            ' Column E of row 1 is scaled the same way; only row 1 is scaled, and every later row
            ' is printed at full value with the 14-digit pattern and width 19.
            report.Text("Fhyo4_1Kingaku1E", RSetFormat(Fix(drFhyo41Kani.Fhyo4_1Kingaku1E / 1000), "##,###,###,###", 16) & ",")
        End If
        '3Q@
        If Math.Abs(drFhyo41Kani.Fhyo4_1Kingaku1F) >= 1000 Then
            ' Column F closes the scaled row. After it, every field is written without a size
            ' test, so even a zero amount is passed to RSetFormat. Rows 1-1 to 9 fill X, D, E and
            ' F. Row 10 fills only F, rows 11 to 15 skip D, and row 16 fills only F, so these
            ' field names must match the opened form.
            report.Text("Fhyo4_1Kingaku1F", RSetFormat(Fix(drFhyo41Kani.Fhyo4_1Kingaku1F / 1000), "##,###,###,###", 16) & ",")
        End If
        '[z1-1
        report.Text("Fhyo4_1Kingaku1_1X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku1_1X, "##,###,###,###,###", 19))
        '3Q@G-1
        report.Text("Fhyo4_1Kingaku1_1D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku1_1D, "##,###,###,###,###", 19))
        '3Q@z-1
        report.Text("Fhyo4_1Kingaku1_1E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku1_1E, "##,###,###,###,###", 19))
        '3Q@-1
        report.Text("Fhyo4_1Kingaku1_1F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku1_1F, "##,###,###,###,###", 19))
        '2X
        report.Text("Fhyo4_1Kingaku2X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku2X, "##,###,###,###,###", 19))
        '3Q@G2
        report.Text("Fhyo4_1Kingaku2D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku2D, "##,###,###,###,###", 19))
        '3Q@z2
        report.Text("Fhyo4_1Kingaku2E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku2E, "##,###,###,###,###", 19))
        '3Q@2  
        report.Text("Fhyo4_1Kingaku2F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku2F, "##,###,###,###,###", 19))
        '3X
        report.Text("Fhyo4_1Kingaku3X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku3X, "##,###,###,###,###", 19))
        '3Q@G3
        report.Text("Fhyo4_1Kingaku3D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku3D, "##,###,###,###,###", 19))
        '3Q@z3
        report.Text("Fhyo4_1Kingaku3E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku3E, "##,###,###,###,###", 19))
        '3Q@3
        report.Text("Fhyo4_1Kingaku3F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku3F, "##,###,###,###,###", 19))
        '4X
        report.Text("Fhyo4_1Kingaku4X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku4X, "##,###,###,###,###", 19))
        '3Q@G4
        report.Text("Fhyo4_1Kingaku4D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku4D, "##,###,###,###,###", 19))
        '3Q@z4
        report.Text("Fhyo4_1Kingaku4E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku4E, "##,###,###,###,###", 19))
        '3Q@4
        report.Text("Fhyo4_1Kingaku4F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku4F, "##,###,###,###,###", 19))
        '5X
        report.Text("Fhyo4_1Kingaku5X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku5X, "##,###,###,###,###", 19))
        '3Q@G5
        report.Text("Fhyo4_1Kingaku5D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku5D, "##,###,###,###,###", 19))
        '3Q@z5
        report.Text("Fhyo4_1Kingaku5E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku5E, "##,###,###,###,###", 19))
        '3Q@5
        report.Text("Fhyo4_1Kingaku5F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku5F, "##,###,###,###,###", 19))
        '6X
        report.Text("Fhyo4_1Kingaku6X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku6X, "##,###,###,###,###", 19))
        '3Q@G6
        report.Text("Fhyo4_1Kingaku6D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku6D, "##,###,###,###,###", 19))
        '3Q@z6
        report.Text("Fhyo4_1Kingaku6E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku6E, "##,###,###,###,###", 19))
        '3Q@6
        report.Text("Fhyo4_1Kingaku6F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku6F, "##,###,###,###,###", 19))
        '7X
        report.Text("Fhyo4_1Kingaku7X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku7X, "##,###,###,###,###", 19))
        '3Q@G7
        report.Text("Fhyo4_1Kingaku7D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku7D, "##,###,###,###,###", 19))
        '3Q@z7
        report.Text("Fhyo4_1Kingaku7E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku7E, "##,###,###,###,###", 19))
        '3Q@7
        report.Text("Fhyo4_1Kingaku7F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku7F, "##,###,###,###,###", 19))
        '8X
        report.Text("Fhyo4_1Kingaku8X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku8X, "##,###,###,###,###", 19))
        '3Q@G8
        report.Text("Fhyo4_1Kingaku8D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku8D, "##,###,###,###,###", 19))
        '3Q@z8
        report.Text("Fhyo4_1Kingaku8E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku8E, "##,###,###,###,###", 19))
        '3Q@8
        report.Text("Fhyo4_1Kingaku8F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku8F, "##,###,###,###,###", 19))
        '9X
        report.Text("Fhyo4_1Kingaku9X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku9X, "##,###,###,###,###", 19))
        '3Q@G9
        report.Text("Fhyo4_1Kingaku9D", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku9D, "##,###,###,###,###", 19))
        '3Q@z9
        report.Text("Fhyo4_1Kingaku9E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku9E, "##,###,###,###,###", 19))
        '3Q@9
        report.Text("Fhyo4_1Kingaku9F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku9F, "##,###,###,###,###", 19))
        '10
        report.Text("Fhyo4_1Kingaku10F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku10F, "##,###,###,###,###", 19))
        '11X
        report.Text("Fhyo4_1Kingaku11X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku11X, "##,###,###,###,###", 19))
        '3Q@z11
        report.Text("Fhyo4_1Kingaku11E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku11E, "##,###,###,###,###", 19))
        '3Q@11
        report.Text("Fhyo4_1Kingaku11F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku11F, "##,###,###,###,###", 19))
        '12X
        report.Text("Fhyo4_1Kingaku12X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku12X, "##,###,###,###,###", 19))
        '3Q@z12
        report.Text("Fhyo4_1Kingaku12E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku12E, "##,###,###,###,###", 19))
        '3Q@12
        report.Text("Fhyo4_1Kingaku12F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku12F, "##,###,###,###,###", 19))
        '13X
        report.Text("Fhyo4_1Kingaku13X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku13X, "##,###,###,###,###", 19))
        '3Q@z13
        report.Text("Fhyo4_1Kingaku13E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku13E, "##,###,###,###,###", 19))
        '3Q@13
        report.Text("Fhyo4_1Kingaku13F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku13F, "##,###,###,###,###", 19))
        '14X
        report.Text("Fhyo4_1Kingaku14X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku14X, "##,###,###,###,###", 19))
        '3Q@z14
        report.Text("Fhyo4_1Kingaku14E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku14E, "##,###,###,###,###", 19))
        '3Q@14
        report.Text("Fhyo4_1Kingaku14F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku14F, "##,###,###,###,###", 19))
        '15X
        report.Text("Fhyo4_1Kingaku15X", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku15X, "##,###,###,###,###", 19))
        '3Q@z15
        report.Text("Fhyo4_1Kingaku15E", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku15E, "##,###,###,###,###", 19))
        '3Q@15
        report.Text("Fhyo4_1Kingaku15F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku15F, "##,###,###,###,###", 19))
        '16
        report.Text("Fhyo4_1Kingaku16F", RSetFormat(drFhyo41Kani.Fhyo4_1Kingaku16F, "##,###,###,###,###", 19))


        ' The merged copy is released once every field has been written; the table inside
        ' info.Data was only read from and stays in place for later callers.
        tblFhyo41Kani.Dispose()
        tblFhyo41Kani = Nothing
    End Sub
#End Region
End Class
