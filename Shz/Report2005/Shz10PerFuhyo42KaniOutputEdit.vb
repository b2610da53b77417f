' Fills the companion tax report form from a single row of amounts. It uses the same flow:
' OutputEdit picks a layout from the T_ShzBase format code, selects layers by report kind and
' calls PositionSetting, then EditDataSet inside a Try that always closes the form. EditDataSet
' writes the period dates and representative name through ShzReportCommon, then copies the amount
' columns of the first T_Shz10PerFhyo4_2Kani row into the form fields of the same name. The
' columns here are A, B, C and X, and a different set of rows exists than in the other form.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' b172(V16ύXj
''' Ϗoɏzο[̕\בւO[v(10%)(4-2) (m) ϊvbNX
''' </summary>
Public Class Shz10PerFuhyo42KaniOutputEdit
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

        ' A fresh typed dataset receives T_ShzBase so the format code can be read from its first
        ' row; an empty table makes that index fail.
        Dim tblShzbase As New ShzBaseData
        tblShzbase.Merge(info.Data.Tables("T_ShzBase"))

        ' Code "4" selects CorShz10PerFuhyo42, and any code that NInt turns into 5 or more selects
        ' CorShzVR030Fuhyo42; codes below 5 other than "4" open nothing here, but the Try below
        ' still runs.
        If tblShzbase.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") = True Then
            report.FormOpen("CorShz10PerFuhyo42", False)
        ElseIf NInt("5") <= NInt(tblShzbase.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            report.FormOpen("CorShzVR030Fuhyo42", False)
        End If

        ' FormOpen sits before this Try, so the Finally covers only the layer, position and data
        ' steps.
        Try
            'CΎ݂
            Select Case info.ReportSyurui
                ' These report kinds get the base layers A and B only.
                Case ReportSyurui.a_ʎo, ReportSyurui.average_pre_jisseki_after_ʁicpj
                    report.LayerSet("A,B")
                ' Adds layer E to the base pair for this report kind.
                Case ReportSyurui.b_Өmo
                    report.LayerSet("A,B,E")
                ' Adds layer F instead; report kinds missing from the Select skip LayerSet
                ' entirely.
                Case ReportSyurui.c_oۗo
                    report.LayerSet("A,B,F")
            End Select

            ' |[g֘AiUtBbZ[WԂ⃌CAEgݒȂǁj
            PositionSetting(report, info)

            '|[g֗́DataBaseɐݒ
            EditDataSet(report, info)
        Finally
            ' Closes the form even when EditDataSet throws, so a failed fill does not leave it
            ' open; the exception still propagates.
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

        'O[v(10%)(4-2) (m)_[^擾
        Dim tblFhyo42Kani As New Shz10PerFhyo4_2KaniData
        ' Only row 0 of the merged amount table is used below, so additional rows have no effect
        ' and an empty table fails on the next line.
        tblFhyo42Kani.Merge(info.Data.Tables("T_Shz10PerFhyo4_2Kani"))
        ' The dates and the representative name come from other tables through ShzReportCommon, so
        ' this row feeds only the amount fields.
        Dim drFhyo42Kani As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow = tblFhyo42Kani.T_Shz10PerFhyo4_2Kani(0)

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
        'm@A
        '-------------------------------------------------------------------------------
        '1-1@Xc̏Ŋz
        If Math.Abs(drFhyo42Kani.Fhyo4_2Kingaku1A) >= 1000 Then
            ' Row 1 is shown in thousands. Magnitudes under 1000 leave the field blank; otherwise
            ' Fix truncates the quotient toward zero before it is formatted into width 16, and a
            ' trailing comma is added. For example, 2,500,999 gives Fix(2500.999) = 2500, and -999
            ' prints nothing.
            report.Text("Fhyo4_2Kingaku1A", RSetFormat(Fix(drFhyo42Kani.Fhyo4_2Kingaku1A / 1000), "##,###,###,###", 16) & ",")
        End If
        '1@Xc̏ΏۓELa
        If Math.Abs(drFhyo42Kani.Fhyo4_2Kingaku1B) >= 1000 Then
            ' Column B of row 1 is scaled the same way, so 1000 prints 1 with the trailing comma
            ' while 999 stays blank.
            report.Text("Fhyo4_2Kingaku1B", RSetFormat(Fix(drFhyo42Kani.Fhyo4_2Kingaku1B / 1000), "##,###,###,###", 16) & ",")
        End If
        '1@Xc̏ϋ
        If Math.Abs(drFhyo42Kani.Fhyo4_2Kingaku1C) >= 1000 Then
            ' Column C of row 1 follows the same threshold and truncation, so 12,345 prints as 12
            ' with the comma.
            report.Text("Fhyo4_2Kingaku1C", RSetFormat(Fix(drFhyo42Kani.Fhyo4_2Kingaku1C / 1000), "##,###,###,###", 16) & ",")
        End If
        '1@Xc
        If Math.Abs(drFhyo42Kani.Fhyo4_2Kingaku1X) >= 1000 Then
            ' Column X ends the scaled row. Every later field is written at full value with the
            ' 14-digit pattern and width 19, with no size test, so zeros are formatted too. Rows
            ' 1-1 to 9 fill A, B, C and X, rows 11 to 15 fill only B, C and X, and there is no row
            ' 10, so the field names must match the chosen form.
            report.Text("Fhyo4_2Kingaku1X", RSetFormat(Fix(drFhyo42Kani.Fhyo4_2Kingaku1X / 1000), "##,###,###,###", 16) & ",")
        End If
        '1-1 ΏۋyьXcԏŊz
        report.Text("Fhyo4_2Kingaku1_1A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku1_1A, "##,###,###,###,###", 19))
        '1@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku1_1B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku1_1B, "##,###,###,###,###", 19))
        '1@` - P1A
        report.Text("Fhyo4_2Kingaku1_1C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku1_1C, "##,###,###,###,###", 19))
        '1@`P ( - P1A - 
        report.Text("Fhyo4_2Kingaku1_1X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku1_1X, "##,###,###,###,###", 19))
        '2X
        report.Text("Fhyo4_2Kingaku2A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku2A, "##,###,###,###,###", 19))
        '2@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku2B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku2B, "##,###,###,###,###", 19))
        '2@` - P2A
        report.Text("Fhyo4_2Kingaku2C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku2C, "##,###,###,###,###", 19))
        '2@2
        report.Text("Fhyo4_2Kingaku2X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku2X, "##,###,###,###,###", 19))
        '3X
        report.Text("Fhyo4_2Kingaku3A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku3A, "##,###,###,###,###", 19))
        '3@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku3B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku3B, "##,###,###,###,###", 19))
        '3@` - P3A
        report.Text("Fhyo4_2Kingaku3C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku3C, "##,###,###,###,###", 19))
        '3@3
        report.Text("Fhyo4_2Kingaku3X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku3X, "##,###,###,###,###", 19))
        '4X
        report.Text("Fhyo4_2Kingaku4A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku4A, "##,###,###,###,###", 19))
        '4@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku4B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku4B, "##,###,###,###,###", 19))
        '4@` - P4A
        report.Text("Fhyo4_2Kingaku4C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku4C, "##,###,###,###,###", 19))
        '4@4
        report.Text("Fhyo4_2Kingaku4X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku4X, "##,###,###,###,###", 19))
        '5X
        report.Text("Fhyo4_2Kingaku5A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku5A, "##,###,###,###,###", 19))
        '5@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku5B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku5B, "##,###,###,###,###", 19))
        '5@` - P5A
        report.Text("Fhyo4_2Kingaku5C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku5C, "##,###,###,###,###", 19))
        '5@5
        report.Text("Fhyo4_2Kingaku5X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku5X, "##,###,###,###,###", 19))
        '6X
        report.Text("Fhyo4_2Kingaku6A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku6A, "##,###,###,###,###", 19))
        '6@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku6B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku6B, "##,###,###,###,###", 19))
        '6@` - P6A
        report.Text("Fhyo4_2Kingaku6C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku6C, "##,###,###,###,###", 19))
        '6@6
        report.Text("Fhyo4_2Kingaku6X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku6X, "##,###,###,###,###", 19))
        '7X
        report.Text("Fhyo4_2Kingaku7A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku7A, "##,###,###,###,###", 19))
        '7@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku7B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku7B, "##,###,###,###,###", 19))
        '7@` - P7A
        report.Text("Fhyo4_2Kingaku7C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku7C, "##,###,###,###,###", 19))
        '7@7
        report.Text("Fhyo4_2Kingaku7X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku7X, "##,###,###,###,###", 19))
        '8X
        report.Text("Fhyo4_2Kingaku8A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku8A, "##,###,###,###,###", 19))
        '8@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku8B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku8B, "##,###,###,###,###", 19))
        '8@` - P8A
        report.Text("Fhyo4_2Kingaku8C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku8C, "##,###,###,###,###", 19))
        '8@8
        report.Text("Fhyo4_2Kingaku8X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku8X, "##,###,###,###,###", 19))
        '9X
        report.Text("Fhyo4_2Kingaku9A", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku9A, "##,###,###,###,###", 19))
        '9@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku9B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku9B, "##,###,###,###,###", 19))
        '9@` - P9A
        report.Text("Fhyo4_2Kingaku9C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku9C, "##,###,###,###,###", 19))
        '9@9
        report.Text("Fhyo4_2Kingaku9X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku9X, "##,###,###,###,###", 19))
        '11@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku11B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku11B, "##,###,###,###,###", 19))
        '11@` - P11A
        report.Text("Fhyo4_2Kingaku11C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku11C, "##,###,###,###,###", 19))
        '11@11
        report.Text("Fhyo4_2Kingaku11X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku11X, "##,###,###,###,###", 19))
        '12@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku12B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku12B, "##,###,###,###,###", 19))
        '12@` - P12A
        report.Text("Fhyo4_2Kingaku12C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku12C, "##,###,###,###,###", 19))
        '12@12
        report.Text("Fhyo4_2Kingaku12X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku12X, "##,###,###,###,###", 19))
        '13@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku13B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku13B, "##,###,###,###,###", 19))
        '13@` - P13A
        report.Text("Fhyo4_2Kingaku13C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku13C, "##,###,###,###,###", 19))
        '13@13
        report.Text("Fhyo4_2Kingaku13X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku13X, "##,###,###,###,###", 19))
        '14@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku14B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku14B, "##,###,###,###,###", 19))
        '14@` - P14A
        report.Text("Fhyo4_2Kingaku14C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku14C, "##,###,###,###,###", 19))
        '14@14
        report.Text("Fhyo4_2Kingaku14X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku14X, "##,###,###,###,###", 19))
        '15@Q`PԓKpΏۓεz
        report.Text("Fhyo4_2Kingaku15B", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku15B, "##,###,###,###,###", 19))
        '15@` - P15A
        report.Text("Fhyo4_2Kingaku15C", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku15C, "##,###,###,###,###", 19))
        '15@15
        report.Text("Fhyo4_2Kingaku15X", RSetFormat(drFhyo42Kani.Fhyo4_2Kingaku15X, "##,###,###,###,###", 19))

        ' The merged copy is released after the last field is written; info.Data keeps its own
        ' table untouched.
        tblFhyo42Kani.Dispose()
        tblFhyo42Kani = Nothing
    End Sub
#End Region
End Class
