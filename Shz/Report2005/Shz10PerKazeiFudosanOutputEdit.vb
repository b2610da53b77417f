' Prints a property-related tax calculation sheet onto a report engine form: OutputEdit copies the
' input tables, picks one of two form templates, selects layers by report kind, and then hands off
' to positioning and to EditDataSet, which writes every field. The template choice depends on the
' base row's ShinkokushoYoshikiKbn value and, failing that, on IsCheckKomokuInput, which scans six
' E columns for any non-zero amount. Both the template choice and every printed amount come from
' the first row of each table, so each table needs at least one row. The form is opened before
' layers, positioning and field writing, and is closed in a Finally.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class Shz10PerKazeiFudosanOutputEdit
    Inherits Framework.Report.Engine.EditBase

    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        Try
            ' Two fresh typed datasets receive copies of the needed tables by name from info.Data,
            ' so the checks below read these copies rather than info.Data directly.
            Dim shzBaseData As New ShzBaseData
            Dim zeishuKojoData As New Shz10PerKazeiFudosanData

            shzBaseData.Merge(info.Data.Tables(shzBaseData.T_ShzBase.TableName))
            zeishuKojoData.Merge(info.data.Tables(zeishuKojoData.T_Shz10PerKazeiFudosan.TableName))
            '帳票フォームの読み込み
            If shzBaseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("4") Then
                report.FormOpen("CorShz10PerKazeiKeisanFudosan", False)
            Else
                ' With any other ShinkokushoYoshikiKbn value, the 10% template is still used when
                ' any of the six checked E amounts is non-zero; only when all six are zero does
                ' the VR030 template open instead.
                If (IsCheckKomokuInput(zeishuKojoData)) Then
                    report.FormOpen("CorShz10PerKazeiKeisanFudosan", False)
                Else
                    report.FormOpen("CorShzVR030KazeiKeisanFudosan", False) ' 付表(2)の１０％税率適用分の課税資産の譲渡等の対価の額の計算表（平成２８年１月１日以後終了課税期間分）
                End If
            End If
            ' Every listed report kind turns on layers A and B, and kinds 2 and 3 add E or F
            ' respectively; a kind not listed leaves layerSet at String.Empty, which is passed to
            ' LayerSet unchanged.
            Dim layerSet As String = String.Empty
            Select Case info.ReportSyurui
                Case ReportSyurui.Syurui_1
                    layerSet = "A,B"
                Case ReportSyurui.Syurui_2
                    layerSet = "A,B,E"
                Case ReportSyurui.Syurui_3
                    layerSet = "A,B,F"
            End Select
            report.LayerSet(layerSet)
            ' PositionSetting and EditDataSet run only after FormOpen and LayerSet, so they work
            ' on the template and layers already chosen above.
            PositionSetting(report, info)
            EditDataSet(report, info)
        Finally
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' This merges its own copy of the table rather than reusing the one in OutputEdit. If an
    ''' exception is raised while writing, the fields after that point are not written, and the
    ''' exception is passed on to OutputEdit. The caller then closes the form and the exception
    ''' continues to its caller.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The dataset is created before the outer Try so that the Finally can dispose it even when
        ' Merge or a field write throws.
        Dim koteishisankanrenshusanzeitoshitageshoData As New Shz10PerKazeiFudosanData
        Try
            Dim errMsg As String
            Try
                ' The same table is merged again here into a new copy, so this method does not
                ' depend on the dataset OutputEdit built for the template check.
                koteishisankanrenshusanzeitoshitageshoData.Merge(info.Data.Tables(koteishisankanrenshusanzeitoshitageshoData.T_Shz10PerKazeiFudosan.TableName))

                '法人名の編集
                report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))
                '課税期間の編集
                Dim jpKikan As Framework.Library.JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
                ' Era and YearString come from one JapaneseEra value, so both fields always
                ' describe the same tax period.
                report.Text("Era", jpKikan.Era)
                report.Text("Nenbun", jpKikan.YearString)

                ' Only the first row of the table is printed; an empty table makes this With fail
                ' before any amount is written.
                With koteishisankanrenshusanzeitoshitageshoData.T_Shz10PerKazeiFudosan(0)
                    ' A, B, D and E amounts use the all-# pattern at width 19; under custom
                    ' numeric formatting a zero then yields no digits, so those fields stay
                    ' blank-looking when empty.
                    report.Text("FudosanKazei1A", Framework.Library.Strings.RSetFormat(.FudosanKazei1A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei1B", Framework.Library.Strings.RSetFormat(.FudosanKazei1B, "##,###,###,###,###", 19))
                    ' Column C is a blank-or-zero choice: with 1A = 0 and 1B = 0, C uses the all-#
                    ' pattern and a zero shows nothing, but with 1A = 1,500 and 1B = 0 the pattern
                    ' ending in 0 is used, so a C of 0 prints as a visible 0.
                    If .FudosanKazei1A = 0 AndAlso .FudosanKazei1B = 0 Then
                        report.Text("FudosanKazei1C", Framework.Library.Strings.RSetFormat(.FudosanKazei1C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei1C", Framework.Library.Strings.RSetFormat(.FudosanKazei1C, "##,###,###,###,##0", 19))
                    End If

                    report.Text("FudosanKazei1D", Framework.Library.Strings.RSetFormat(.FudosanKazei1D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei1E", Framework.Library.Strings.RSetFormat(.FudosanKazei1E, "##,###,###,###,###", 19))
                    ' Column F follows the same rule using C, D and E as its inputs rather than A
                    ' and B: with 1C = 0, 1D = 0 and 1E = 200, F prints with the trailing-0
                    ' pattern and shows 0 even if F itself is zero.
                    If .FudosanKazei1C = 0 AndAlso .FudosanKazei1D = 0 AndAlso .FudosanKazei1E = 0 Then
                        report.Text("FudosanKazei1F", Framework.Library.Strings.RSetFormat(.FudosanKazei1F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei1F", Framework.Library.Strings.RSetFormat(.FudosanKazei1F, "##,###,###,###,##0", 19))
                    End If

                    ' Row 2 repeats row 1's rules exactly: A, B, D and E are blank on zero, C
                    ' depends on A and B, and F depends on C, D and E.
                    report.Text("FudosanKazei2A", Framework.Library.Strings.RSetFormat(.FudosanKazei2A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei2B", Framework.Library.Strings.RSetFormat(.FudosanKazei2B, "##,###,###,###,###", 19))
                    If .FudosanKazei2A = 0 AndAlso .FudosanKazei2B = 0 Then
                        report.Text("FudosanKazei2C", Framework.Library.Strings.RSetFormat(.FudosanKazei2C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei2C", Framework.Library.Strings.RSetFormat(.FudosanKazei2C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei2D", Framework.Library.Strings.RSetFormat(.FudosanKazei2D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei2E", Framework.Library.Strings.RSetFormat(.FudosanKazei2E, "##,###,###,###,###", 19))
                    If .FudosanKazei2C = 0 AndAlso .FudosanKazei2D = 0 AndAlso .FudosanKazei2E = 0 Then
                        report.Text("FudosanKazei2F", Framework.Library.Strings.RSetFormat(.FudosanKazei2F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei2F", Framework.Library.Strings.RSetFormat(.FudosanKazei2F, "##,###,###,###,##0", 19))
                    End If

                    ' Rows 3 and 12 are the only rows that also write a name field, placed ahead
                    ' of their amounts; the amounts then follow the same A to F rules as row 1.
                    report.Text("FudosanKazeiName3", Framework.Library.Strings.RemoveSpace(.FudosanKazeiName3))
                    report.Text("FudosanKazei3A", Framework.Library.Strings.RSetFormat(.FudosanKazei3A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei3B", Framework.Library.Strings.RSetFormat(.FudosanKazei3B, "##,###,###,###,###", 19))
                    If .FudosanKazei3A = 0 AndAlso .FudosanKazei3B = 0 Then
                        report.Text("FudosanKazei3C", Framework.Library.Strings.RSetFormat(.FudosanKazei3C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei3C", Framework.Library.Strings.RSetFormat(.FudosanKazei3C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei3D", Framework.Library.Strings.RSetFormat(.FudosanKazei3D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei3E", Framework.Library.Strings.RSetFormat(.FudosanKazei3E, "##,###,###,###,###", 19))
                    If .FudosanKazei3C = 0 AndAlso .FudosanKazei3D = 0 AndAlso .FudosanKazei3E = 0 Then
                        report.Text("FudosanKazei3F", Framework.Library.Strings.RSetFormat(.FudosanKazei3F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei3F", Framework.Library.Strings.RSetFormat(.FudosanKazei3F, "##,###,###,###,##0", 19))
                    End If

                    ' Rows 4 and 5 keep the full A to F pattern with the two conditional C and F
                    ' fields.
                    report.Text("FudosanKazei4A", Framework.Library.Strings.RSetFormat(.FudosanKazei4A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei4B", Framework.Library.Strings.RSetFormat(.FudosanKazei4B, "##,###,###,###,###", 19))
                    If .FudosanKazei4A = 0 AndAlso .FudosanKazei4B = 0 Then
                        report.Text("FudosanKazei4C", Framework.Library.Strings.RSetFormat(.FudosanKazei4C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei4C", Framework.Library.Strings.RSetFormat(.FudosanKazei4C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei4D", Framework.Library.Strings.RSetFormat(.FudosanKazei4D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei4E", Framework.Library.Strings.RSetFormat(.FudosanKazei4E, "##,###,###,###,###", 19))
                    If .FudosanKazei4C = 0 AndAlso .FudosanKazei4D = 0 AndAlso .FudosanKazei4E = 0 Then
                        report.Text("FudosanKazei4F", Framework.Library.Strings.RSetFormat(.FudosanKazei4F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei4F", Framework.Library.Strings.RSetFormat(.FudosanKazei4F, "##,###,###,###,##0", 19))
                    End If

                    report.Text("FudosanKazei5A", Framework.Library.Strings.RSetFormat(.FudosanKazei5A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei5B", Framework.Library.Strings.RSetFormat(.FudosanKazei5B, "##,###,###,###,###", 19))
                    If .FudosanKazei5A = 0 AndAlso .FudosanKazei5B = 0 Then
                        report.Text("FudosanKazei5C", Framework.Library.Strings.RSetFormat(.FudosanKazei5C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei5C", Framework.Library.Strings.RSetFormat(.FudosanKazei5C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei5D", Framework.Library.Strings.RSetFormat(.FudosanKazei5D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei5E", Framework.Library.Strings.RSetFormat(.FudosanKazei5E, "##,###,###,###,###", 19))
                    If .FudosanKazei5C = 0 AndAlso .FudosanKazei5D = 0 AndAlso .FudosanKazei5E = 0 Then
                        report.Text("FudosanKazei5F", Framework.Library.Strings.RSetFormat(.FudosanKazei5F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei5F", Framework.Library.Strings.RSetFormat(.FudosanKazei5F, "##,###,###,###,##0", 19))
                    End If

                    ' Row 6 writes only A and B, so no zero-versus-blank decision is made for it.
                    report.Text("FudosanKazei6A", Framework.Library.Strings.RSetFormat(.FudosanKazei6A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei6B", Framework.Library.Strings.RSetFormat(.FudosanKazei6B, "##,###,###,###,###", 19))

                    ' Row 7 writes no B field, so its C choice below depends on 7A alone: 7A = 0
                    ' leaves a zero C blank, any other 7A makes C print 0.
                    report.Text("FudosanKazei7A", Framework.Library.Strings.RSetFormat(.FudosanKazei7A, "##,###,###,###,###", 19))
                    If .FudosanKazei7A = 0 Then
                        report.Text("FudosanKazei7C", Framework.Library.Strings.RSetFormat(.FudosanKazei7C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei7C", Framework.Library.Strings.RSetFormat(.FudosanKazei7C, "##,###,###,###,##0", 19))
                    End If

                    report.Text("FudosanKazei7D", Framework.Library.Strings.RSetFormat(.FudosanKazei7D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei7E", Framework.Library.Strings.RSetFormat(.FudosanKazei7E, "##,###,###,###,###", 19))
                    ' Row 7's F still checks C, D and E like the other full rows.
                    If .FudosanKazei7C = 0 AndAlso .FudosanKazei7D = 0 AndAlso .FudosanKazei7E = 0 Then
                        report.Text("FudosanKazei7F", Framework.Library.Strings.RSetFormat(.FudosanKazei7F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei7F", Framework.Library.Strings.RSetFormat(.FudosanKazei7F, "##,###,###,###,##0", 19))
                    End If

                    ' Rows 8 and 9 write only A and B, each with the blank-on-zero pattern.
                    report.Text("FudosanKazei8A", Framework.Library.Strings.RSetFormat(.FudosanKazei8A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei8B", Framework.Library.Strings.RSetFormat(.FudosanKazei8B, "##,###,###,###,###", 19))

                    report.Text("FudosanKazei9A", Framework.Library.Strings.RSetFormat(.FudosanKazei9A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei9B", Framework.Library.Strings.RSetFormat(.FudosanKazei9B, "##,###,###,###,###", 19))

                    ' Rows 10 through 14 return to the full A to F pattern, with row 12 adding its
                    ' name field first.
                    report.Text("FudosanKazei10A", Framework.Library.Strings.RSetFormat(.FudosanKazei10A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei10B", Framework.Library.Strings.RSetFormat(.FudosanKazei10B, "##,###,###,###,###", 19))
                    If .FudosanKazei10A = 0 AndAlso .FudosanKazei10B = 0 Then
                        report.Text("FudosanKazei10C", Framework.Library.Strings.RSetFormat(.FudosanKazei10C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei10C", Framework.Library.Strings.RSetFormat(.FudosanKazei10C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei10D", Framework.Library.Strings.RSetFormat(.FudosanKazei10D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei10E", Framework.Library.Strings.RSetFormat(.FudosanKazei10E, "##,###,###,###,###", 19))
                    If .FudosanKazei10C = 0 AndAlso .FudosanKazei10D = 0 AndAlso .FudosanKazei10E = 0 Then
                        report.Text("FudosanKazei10F", Framework.Library.Strings.RSetFormat(.FudosanKazei10F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei10F", Framework.Library.Strings.RSetFormat(.FudosanKazei10F, "##,###,###,###,##0", 19))
                    End If

                    report.Text("FudosanKazei11A", Framework.Library.Strings.RSetFormat(.FudosanKazei11A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei11B", Framework.Library.Strings.RSetFormat(.FudosanKazei11B, "##,###,###,###,###", 19))
                    If .FudosanKazei11A = 0 AndAlso .FudosanKazei11B = 0 Then
                        report.Text("FudosanKazei11C", Framework.Library.Strings.RSetFormat(.FudosanKazei11C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei11C", Framework.Library.Strings.RSetFormat(.FudosanKazei11C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei11D", Framework.Library.Strings.RSetFormat(.FudosanKazei11D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei11E", Framework.Library.Strings.RSetFormat(.FudosanKazei11E, "##,###,###,###,###", 19))
                    If .FudosanKazei11C = 0 AndAlso .FudosanKazei11D = 0 AndAlso .FudosanKazei11E = 0 Then
                        report.Text("FudosanKazei11F", Framework.Library.Strings.RSetFormat(.FudosanKazei11F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei11F", Framework.Library.Strings.RSetFormat(.FudosanKazei11F, "##,###,###,###,##0", 19))
                    End If

                    report.Text("FudosanKazeiName12", Framework.Library.Strings.RemoveSpace(.FudosanKazeiName12))
                    report.Text("FudosanKazei12A", Framework.Library.Strings.RSetFormat(.FudosanKazei12A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei12B", Framework.Library.Strings.RSetFormat(.FudosanKazei12B, "##,###,###,###,###", 19))
                    If .FudosanKazei12A = 0 AndAlso .FudosanKazei12B = 0 Then
                        report.Text("FudosanKazei12C", Framework.Library.Strings.RSetFormat(.FudosanKazei12C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei12C", Framework.Library.Strings.RSetFormat(.FudosanKazei12C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei12D", Framework.Library.Strings.RSetFormat(.FudosanKazei12D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei12E", Framework.Library.Strings.RSetFormat(.FudosanKazei12E, "##,###,###,###,###", 19))
                    If .FudosanKazei12C = 0 AndAlso .FudosanKazei12D = 0 AndAlso .FudosanKazei12E = 0 Then
                        report.Text("FudosanKazei12F", Framework.Library.Strings.RSetFormat(.FudosanKazei12F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei12F", Framework.Library.Strings.RSetFormat(.FudosanKazei12F, "##,###,###,###,##0", 19))
                    End If

                    report.Text("FudosanKazei13A", Framework.Library.Strings.RSetFormat(.FudosanKazei13A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei13B", Framework.Library.Strings.RSetFormat(.FudosanKazei13B, "##,###,###,###,###", 19))
                    If .FudosanKazei13A = 0 AndAlso .FudosanKazei13B = 0 Then
                        report.Text("FudosanKazei13C", Framework.Library.Strings.RSetFormat(.FudosanKazei13C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei13C", Framework.Library.Strings.RSetFormat(.FudosanKazei13C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei13D", Framework.Library.Strings.RSetFormat(.FudosanKazei13D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei13E", Framework.Library.Strings.RSetFormat(.FudosanKazei13E, "##,###,###,###,###", 19))
                    If .FudosanKazei13C = 0 AndAlso .FudosanKazei13D = 0 AndAlso .FudosanKazei13E = 0 Then
                        report.Text("FudosanKazei13F", Framework.Library.Strings.RSetFormat(.FudosanKazei13F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei13F", Framework.Library.Strings.RSetFormat(.FudosanKazei13F, "##,###,###,###,##0", 19))
                    End If

                    report.Text("FudosanKazei14A", Framework.Library.Strings.RSetFormat(.FudosanKazei14A, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei14B", Framework.Library.Strings.RSetFormat(.FudosanKazei14B, "##,###,###,###,###", 19))
                    If .FudosanKazei14A = 0 AndAlso .FudosanKazei14B = 0 Then
                        report.Text("FudosanKazei14C", Framework.Library.Strings.RSetFormat(.FudosanKazei14C, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei14C", Framework.Library.Strings.RSetFormat(.FudosanKazei14C, "##,###,###,###,##0", 19))
                    End If
                    report.Text("FudosanKazei14D", Framework.Library.Strings.RSetFormat(.FudosanKazei14D, "##,###,###,###,###", 19))
                    report.Text("FudosanKazei14E", Framework.Library.Strings.RSetFormat(.FudosanKazei14E, "##,###,###,###,###", 19))
                    If .FudosanKazei14C = 0 AndAlso .FudosanKazei14D = 0 AndAlso .FudosanKazei14E = 0 Then
                        report.Text("FudosanKazei14F", Framework.Library.Strings.RSetFormat(.FudosanKazei14F, "##,###,###,###,###", 19))
                    Else
                        report.Text("FudosanKazei14F", Framework.Library.Strings.RSetFormat(.FudosanKazei14F, "##,###,###,###,##0", 19))
                    End If

                    ' Row 15 writes only its A amount, and it is the last field written before the
                    ' With ends.
                    report.Text("FudosanKazei15A", Framework.Library.Strings.RSetFormat(.FudosanKazei15A, "##,###,###,###,###", 19))
                End With

            Catch ex As Exception
                errMsg = ex.Message
                ' Throw without an argument rethrows the caught exception with its original stack
                ' trace, so the Finally below still runs before it leaves this method.
                Throw
            End Try

        Finally
            ' Dispose runs on both success and failure; setting the variable to Nothing afterwards
            ' only clears this local reference.
            koteishisankanrenshusanzeitoshitageshoData.Dispose()
            koteishisankanrenshusanzeitoshitageshoData = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' With no access modifier the function is Public; it returns True as soon as one listed E
    ''' amount in the first row is non-zero, which makes OutputEdit open the 10% template.
    ''' </summary>
    Function IsCheckKomokuInput(fudosanKazei10perData As Shz10PerKazeiFudosanData) As Boolean


        Dim fudosanKazei10perKomoku() As String
        ' Only the E columns of rows 1, 2, 5, 7, 10 and 11 are checked; the E columns of rows 3,
        ' 4, 12, 13 and 14 never affect the template choice.
        fudosanKazei10perKomoku =
            New String() _
                {
                    "FudosanKazei1E",
                    "FudosanKazei2E",
                    "FudosanKazei5E",
                    "FudosanKazei7E",
                    "FudosanKazei10E",
                    "FudosanKazei11E"
                }

        For Each taxInputKomoku As String In fudosanKazei10perKomoku
            ' Each column is read by name from the first row and passed through NDec to get a
            ' Decimal; an empty table makes this index fail, and a name that is not a column of
            ' the table makes the lookup fail.
            Dim tplSum As Decimal = Framework.Library.NullReplace.NDec(fudosanKazei10perData.T_Shz10PerKazeiFudosan(0)(
                taxInputKomoku))
            ' The loop stops at the first non-zero value: with 1E = 0, 2E = 0 and 5E = 3,000 it
            ' returns True at 5E without reading 7E, 10E or 11E.
            If Not tplSum = 0 Then
                Return True
            End If
        Next

        ' Reached only when all six listed amounts are zero, which leads OutputEdit to open the
        ' VR030 template unless ShinkokushoYoshikiKbn is "4".
        Return False


    End Function


End Class
