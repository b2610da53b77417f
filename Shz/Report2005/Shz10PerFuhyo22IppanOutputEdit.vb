' Prints one tax-form sheet by filling the named fields of a report form with values taken from
' three tables in the output data. OutputEdit opens the form and picks which layers to show for
' the requested report kind. It then sets print positions and calls EditDataSet, and it closes the
' form in a Finally block. EditDataSet copies each source table into a typed dataset and reads
' only its first row. It writes the period dates, a name chosen by entity type and Shift_JIS byte
' length, the formatted amounts and an optional note about the ratio used.
Option Strict On
Option Explicit On

''' <summary>
''' Each output goes through the EditBase override OutputEdit; EditDataSet is private and is reached
''' only from there.
''' </summary>
Public Class Shz10PerFuhyo22IppanOutputEdit
    Inherits Framework.Report.Engine.EditBase

    Public Sub New()

    End Sub
    ''' <summary>
    ''' Order matters here: open the form, choose layers, set positions and then write text, because
    ''' the Text calls need an open form with its layers already chosen.
    ''' </summary>
    Public Overrides Sub OutputEdit(report As Framework.Report.Engine.EngineBase, info As Framework.Report.Engine.OutputInfoItem)

        ' FormOpen sits outside the Try, so if it throws, FormClose is not called for a form that
        ' never opened.
        report.FormOpen("CorShz10PerFuhyo22", False)
        Try
            '様式の設定
            Select Case info.ReportSyurui
                ' These two report kinds share the base layers A and B; a kind not listed in any
                ' Case matches nothing, and no LayerSet call is made for it.
                Case Framework.Report.Engine.ReportSyurui.Haishihyo, Framework.Report.Engine.ReportSyurui.HyojunZantei
                    report.LayerSet("A,B")
                Case Framework.Report.Engine.ReportSyurui.Hukugen
                    ' Hukugen adds layer E on top of the base layers A and B.
                    report.LayerSet("A,B,E")
                Case Framework.Report.Engine.ReportSyurui.Hukugenzumi
                    ' Hukugenzumi adds layer F instead of E, so E and F are never shown together.
                    report.LayerSet("A,B,F")
            End Select

            '印字位置の設定
            PositionSetting(report, info)

            ' Data is written only after the layers and positions are set; the Finally below
            ' closes the form even if writing fails.
            EditDataSet(report, info)
        Finally
            ' FormClose runs on both success and exception, so the open form is always released
            ' once FormOpen has succeeded.
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' Reads row 0 of each of the three tables and writes every printed field of the sheet. Each
    ''' table is therefore expected to hold at least one row, or the index access throws.
    ''' </summary>
    Private Sub EditDataSet(report As Framework.Report.Engine.EngineBase, info As Framework.Report.Engine.OutputInfoItem)

        Dim tmpName As String

        ' Merge copies the untyped table from info.Data into a typed dataset, so its columns can
        ' be read as typed properties.
        Dim komonsakiInfoData As New Shz.Data2005.ShzKomonsakiInfoData()
        komonsakiInfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

        ' Only the first row is used; any further rows in the table are ignored.
        Dim koumonsaki = komonsakiInfoData.M_CmmKomonsakiInfo(0)

        Dim shinkokushoIppanData As New Shz.Data2005.Shz10PerShinkokushoIppanData()
        shinkokushoIppanData.Merge(info.Data.Tables("T_Shz10PerShinkokushoIppan"))

        ' This row supplies the taxable period and the name overrides used below.
        Dim ShinkokushoIppan = shinkokushoIppanData.T_Shz10PerShinkokushoIppan(0)

        Dim datas As New Shz.Data2005.Shz10PerFhyo2_2IppanData()
        'データテーブルのマージ
        datas.Merge(info.Data.Tables("T_Shz10PerFhyo2_2Ippan"))
        ' Every amount printed below comes from this single row.
        Dim data = datas.T_Shz10PerFhyo2_2Ippan(0)


        '課税期間からの設定
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", ShinkokushoIppan.NFromKazeiKikan)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", ShinkokushoIppan.NToKazeiKikan)

        '名称またはの屋号設定
        If koumonsaki.HojinKojinKbn = False Then
            If ShinkokushoIppan.YagoKbn = True Then
                tmpName = ShinkokushoIppan.Yago
            Else
                tmpName = koumonsaki.KomonsakiName
            End If
        Else
            If ShinkokushoIppan.DaihyoshaNameKbn = True Then
                tmpName = ShinkokushoIppan.DaihyoshaName
            Else
                tmpName = koumonsaki.DaihyoshaName
            End If
        End If
        ' Length is measured in Shift_JIS bytes, not characters, so a full-width character counts
        ' as 2 and a half-width one as 1. tmpName must not be Nothing here, because GetByteCount
        ' throws ArgumentNullException on a null string.
        Dim encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")
        Dim byteSu As Integer = encoding.GetByteCount(tmpName)
        ' A name of up to 36 bytes goes to field DAIHYO; a longer one goes to DaihyoshaName. For
        ' example, 18 full-width characters make 36 bytes and use DAIHYO, while 19 make 38 bytes
        ' and switch to DaihyoshaName.
        If byteSu <= 36 Then
            report.Text("DAIHYO", tmpName)
        Else
            report.Text("DaihyoshaName", tmpName)
        End If

        ' Each amount is formatted with an 18-character mask that holds up to 15 digits with comma
        ' grouping, and is right-set to a width of 19.
        report.Text("Fhyo2_2Kingaku1A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku1A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku1B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku1B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku1C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku1C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku1X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku1X, "##,###,###,###,###", 19))

        Dim Shinkokushofuhyo As String
        If data.Fhyo2_2Kingaku1X <> 0 Then
            Shinkokushofuhyo = "##,###,###,###,##0"
        Else
            Shinkokushofuhyo = "##,###,###,###,###"
        End If
        report.Text("Fhyo2_2Kingaku4X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku4X, Shinkokushofuhyo, 19))

        report.Text("Fhyo2_2Kingaku7X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku7X, "##,###,###,###,###", 19))

        ' The rate field is written only for a nonzero rate and is otherwise left untouched. The
        ' mask "##0.00" within a width of 6 shows two decimals, so 95.5 formats as 95.50.
        If data.KazeiUriageRate <> 0 Then
            report.Text("KazeiUriageRate", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.KazeiUriageRate, "##0.00", 6))
        End If

        report.Text("Fhyo2_2Kingaku9A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku9A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku9B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku9B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku9C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku9C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku9X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku9X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku10A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku10A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku10B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku10B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku10C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku10C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku10X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku10X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku11C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku11C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku11X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku11X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku12C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku12C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku12X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku12X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku13C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku13C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku13X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku13X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku14A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku14A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku14B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku14B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku14C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku14C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku14X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku14X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku15A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku15A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku15B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku15B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku15C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku15C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku15X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku15X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku16A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku16A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku16B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku16B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku16C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku16C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku16X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku16X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku17A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku17A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku17B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku17B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku17C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku17C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku17X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku17X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku18A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku18A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku18B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku18B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku18C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku18C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku18X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku18X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku19A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku19A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku19B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku19B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku19C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku19C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku19X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku19X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku20A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku20A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku20B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku20B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku20C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku20C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku20X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku20X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku21A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku21A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku21B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku21B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku21C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku21C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku21X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku21X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku22A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku22A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku22B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku22B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku22C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku22C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku22X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku22X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku23A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku23A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku23B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku23B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku23C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku23C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku23X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku23X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku24A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku24A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku24B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku24B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku24C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku24C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku24X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku24X, "##,###,###,###,###", 19))

        report.Text("Fhyo2_2Kingaku25A", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku25A, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku25B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku25B, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku25C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku25C, "##,###,###,###,###", 19))
        report.Text("Fhyo2_2Kingaku25X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(data.Fhyo2_2Kingaku25X, "##,###,###,###,###", 19))


        '2017.08.31 追加
        If koumonsaki.ShirekojoAnbunKbn = True Then
            If koumonsaki.JunzuruWariai <> 0 Then
                ' The percentage comes from the client row, not from the form data row, unlike the
                ' taxable sales ratio printed above.
                report.Text("Junzuruwariai", String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(koumonsaki.JunzuruWariai, "#0.00", 5)))
            End If
        End If
        '2017.08.31 追加

        komonsakiInfoData.Dispose()
        komonsakiInfoData = Nothing
        shinkokushoIppanData.Dispose()
        shinkokushoIppanData = Nothing
        datas.Dispose()
        datas = Nothing
    End Sub

End Class
