Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Constants
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' Prints one sales worksheet form through a report engine, using the first row of the worksheet
''' table. OutputEdit opens a form chosen from the form kind in the base table and sets layers
''' chosen from the copy kind. It then calls PositionSetting and EditDataSet, and closes the form in
''' Finally. EditDataSet writes every amount right-aligned in a 19-wide field. For each total it
''' picks either a pattern that leaves zero blank or one that prints "0", depending on whether the
''' figures feeding that total are nonzero. Layers must be set before any text is written.
''' </summary>
Public Class Shz10PerKazeiUriageOutputEdit
    Inherits EditBase

    ''' <summary>10%税額計算書兼地方消費税額計算書(第二十二号の四様式)</summary>
    ''' <param name="report">エンジン</param>
    ''' <param name="info">出力情報</param>
    ''' --------------------------------------------------------------------------
    ''' <create>2016/02/01 電卓No.20114 </create>
    ''' <update>2016/12/23 平成28年度消税法改正 10%税額計算書対応</update>
    ''' <update>2016/12/28 平成28年度消税法改正 出力単位の変更</update>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Try covers the base-table read as well, so a failure there still reaches FormClose.
        Try
            '④が４の場合
            Dim shzBase As New ShzBaseData
            ' Only row 0 of the merged base table is read below. An empty T_ShzBase therefore
            ' throws at T_ShzBase(0) before any form is opened, and Finally still calls FormClose.
            shzBase.Merge(info.Data.Tables("T_ShzBase"))
            ' The form depends on ShinkokushoYoshikiKbn. "4" opens the 10% worksheet. Any value
            ' that NullReplace.NInt ranks at or above 5 opens the VR030 form. Other values open no
            ' form here, yet layers and text are still sent to the engine.
            If shzBase.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                ' Equals compares strings exactly, so only the one-character value "4" takes this
                ' branch. Because this test comes first, "4" never reaches the numeric check
                ' below.
                report.FormOpen("CorShz10PerKazeiUriage", False)
            ElseIf NullReplace.NInt("5") <= NullReplace.NInt(shzBase.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
                report.FormOpen("CorShzVR030KazeiUriage", False)
            End If

            ' The layer list starts empty, so it stays empty unless one of the Case branches sets
            ' it.
            Dim layer As String = String.Empty
            ' Every copy kind shares layers A and B. Satuei adds E and Fukuro adds F. A kind not
            ' listed passes an empty string to LayerSet.
            Select Case info.ReportSyurui
                Case ReportSyurui.Honpyo
                    layer = "A,B"
                Case ReportSyurui.Satuei
                    layer = "A,B,E"
                Case ReportSyurui.Fukuro
                    layer = "A,B,F"
            End Select

            ' LayerSet receives the layer names as one comma-separated string, such as "A,B,E" for
            ' a Satuei copy.
            report.LayerSet(layer)
            ' Positions and text are applied only after the layers are set.
            PositionSetting(report, info)
            ' EditDataSet runs after PositionSetting, so all field text is written last, just
            ' before the form is closed in Finally.
            EditDataSet(report, info)
        Finally
            ' FormClose sits in Finally, so it runs even when no form was opened or when editing
            ' throws partway through. An example is an empty T_Shz10PerKazeiUriage table failing
            ' at Item(0).
            report.FormClose()
        End Try
    End Sub

    '''--------------------------------------------------------------------------
    ''' <summary>
    '''     編集処理を行います。</summary>
    ''' <param name="report">エンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <create>2016/02/01 電卓No.20114 </create>
    ''' <update>2016/03/02 消費税特例 入力・欄無し。0出力対応 </update>
    ''' <update>2016/12/23 平成28年度消税法改正 10%税額計算書対応</update>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The worksheet table is merged into a local dataset that is disposed when this method
        ' ends. Only its first row is read.
        Using ds As New Shz10PerKazeiUriageData
            ' Merge selects the source table by the typed dataset's own table name, so the table
            ' in info.Data must carry that same name for its rows to land in ds.
            ds.Merge(info.Data.Tables(ds.T_Shz10PerKazeiUriage.TableName))
            ' Name, era and year come from info.Data through ShzReportCommon, not from the
            ' worksheet row.
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

            '納税者作成者分
            Dim nendo As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            ' Era and Nenbun both come from the same JapaneseEra value, so they always describe
            ' one period.
            report.Text("Era", nendo.Era)
            report.Text("Nenbun", nendo.YearString)

            ' This assumes the merged table has at least one row. An empty table throws here,
            ' before any amount is printed.
            With ds.T_Shz10PerKazeiUriage.Item(0)
                ' Every field uses one of two patterns. The one ending in "###" leaves a zero
                ' blank, and the one ending in "##0" prints "0". This total prints "0" only when
                ' at least one of columns D, E or F is nonzero. For example, with 1D=0, 1E=0 and
                ' 1F=500, a zero KazeiUriageKingaku1 prints "0". With all three zero, it prints
                ' blank.
                If .KazeiUriageKingaku1D = 0 AndAlso .KazeiUriageKingaku1E = 0 AndAlso .KazeiUriageKingaku1F = 0 Then
                    ' Every amount uses a width of 19, one more than the 18 characters in either
                    ' pattern. Only the last character of the pattern differs, and that character
                    ' decides whether a zero prints as blank or as "0".
                    report.Text("KazeiUriageKingaku1", Strings.RSetFormat(.KazeiUriageKingaku1, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku1", Strings.RSetFormat(.KazeiUriageKingaku1, "##,###,###,###,##0", 19))
                End If
                ' Column values always use the blank-on-zero pattern, so an empty column stays
                ' empty.
                report.Text("KazeiUriageKingaku1D", Strings.RSetFormat(.KazeiUriageKingaku1D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku1E", Strings.RSetFormat(.KazeiUriageKingaku1E, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku1F", Strings.RSetFormat(.KazeiUriageKingaku1F, "##,###,###,###,###", 19))

                '旧税率対象
                If .KazeiUriageKingaku2D = 0 AndAlso .KazeiUriageKingaku2E = 0 AndAlso .KazeiUriageKingaku2F = 0 Then
                    ' Row 2 follows the same rule as row 1, but tests its own D, E and F columns.
                    ' A nonzero figure in row 1 has no effect on this row.
                    report.Text("KazeiUriageKingaku2", Strings.RSetFormat(.KazeiUriageKingaku2, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku2", Strings.RSetFormat(.KazeiUriageKingaku2, "##,###,###,###,##0", 19))
                End If
                report.Text("KazeiUriageKingaku2D", Strings.RSetFormat(.KazeiUriageKingaku2D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku2E", Strings.RSetFormat(.KazeiUriageKingaku2E, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku2F", Strings.RSetFormat(.KazeiUriageKingaku2F, "##,###,###,###,###", 19))

                ' Row 3 also tests only its own three columns. For example, with 3D=0, 3E=0 and
                ' 3F=0, a zero KazeiUriageKingaku3 prints blank even when rows 1 and 2 hold
                ' amounts.
                If .KazeiUriageKingaku3D = 0 AndAlso .KazeiUriageKingaku3E = 0 AndAlso .KazeiUriageKingaku3F = 0 Then
                    report.Text("KazeiUriageKingaku3", Strings.RSetFormat(.KazeiUriageKingaku3, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku3", Strings.RSetFormat(.KazeiUriageKingaku3, "##,###,###,###,##0", 19))
                End If
                report.Text("KazeiUriageKingaku3D", Strings.RSetFormat(.KazeiUriageKingaku3D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku3E", Strings.RSetFormat(.KazeiUriageKingaku3E, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku3F", Strings.RSetFormat(.KazeiUriageKingaku3F, "##,###,###,###,###", 19))

                '上記以外（売上（収入）金額）
                report.Text("KazeiUriageShotokuName", .KazeiUriageShotokuName)
                report.Text("KazeiUriageKingaku4", Strings.RSetFormat(.KazeiUriageKingaku4, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku4D", Strings.RSetFormat(.KazeiUriageKingaku4D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku4E", Strings.RSetFormat(.KazeiUriageKingaku4E, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku4F", Strings.RSetFormat(.KazeiUriageKingaku4F, "##,###,###,###,###", 19))
                '軽減税率対象（売上（収入）金額）
                report.Text("KazeiUriageKingaku5", Strings.RSetFormat(.KazeiUriageKingaku5, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku5D", Strings.RSetFormat(.KazeiUriageKingaku5D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku5E", Strings.RSetFormat(.KazeiUriageKingaku5E, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku5F", Strings.RSetFormat(.KazeiUriageKingaku5F, "##,###,###,###,###", 19))
                '以上の計
                If .KazeiUriageKingaku4 = 0 AndAlso .KazeiUriageKingaku5 = 0 Then
                    ' The row 6 total prints "0" when row 4 or row 5 is nonzero in the same
                    ' position. The blocks that follow apply this per column. For example, with
                    ' 4D=0 and 5D=300, a zero KazeiUriageKingaku6D prints "0". With both zero, it
                    ' prints blank.
                    report.Text("KazeiUriageKingaku6", Strings.RSetFormat(.KazeiUriageKingaku6, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku6", Strings.RSetFormat(.KazeiUriageKingaku6, "##,###,###,###,##0", 19))
                End If
                ' Each column of row 6 tests only rows 4 and 5 of that same column, never the
                ' other columns.
                If .KazeiUriageKingaku4D = 0 AndAlso .KazeiUriageKingaku5D = 0 Then
                    report.Text("KazeiUriageKingaku6D", Strings.RSetFormat(.KazeiUriageKingaku6D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku6D", Strings.RSetFormat(.KazeiUriageKingaku6D, "##,###,###,###,##0", 19))
                End If
                If .KazeiUriageKingaku4E = 0 AndAlso .KazeiUriageKingaku5E = 0 Then
                    report.Text("KazeiUriageKingaku6E", Strings.RSetFormat(.KazeiUriageKingaku6E, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku6E", Strings.RSetFormat(.KazeiUriageKingaku6E, "##,###,###,###,##0", 19))
                End If
                If .KazeiUriageKingaku4F = 0 AndAlso .KazeiUriageKingaku5F = 0 Then
                    report.Text("KazeiUriageKingaku6F", Strings.RSetFormat(.KazeiUriageKingaku6F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku6F", Strings.RSetFormat(.KazeiUriageKingaku6F, "##,###,###,###,##0", 19))
                End If

                '売上（収入）金額（税込み）
                report.Text("KazeiUriageKingaku7", Strings.RSetFormat(.KazeiUriageKingaku7, "##,###,###,###,###", 19))
                ' Rows 7 and 8 always use the blank-on-zero pattern, like rows 4 and 5.
                report.Text("KazeiUriageKingaku7D", Strings.RSetFormat(.KazeiUriageKingaku7D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku7E", Strings.RSetFormat(.KazeiUriageKingaku7E, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku7F", Strings.RSetFormat(.KazeiUriageKingaku7F, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku8", Strings.RSetFormat(.KazeiUriageKingaku8, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku8D", Strings.RSetFormat(.KazeiUriageKingaku8D, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku8E", Strings.RSetFormat(.KazeiUriageKingaku8E, "##,###,###,###,###", 19))
                report.Text("KazeiUriageKingaku8F", Strings.RSetFormat(.KazeiUriageKingaku8F, "##,###,###,###,###", 19))
                '以上の計
                If .KazeiUriageKingaku7 = 0 AndAlso .KazeiUriageKingaku8 = 0 Then
                    ' Row 9 follows the row 6 rule, with rows 7 and 8 as its inputs. For example,
                    ' 7=0 and 8=1,200 make a zero KazeiUriageKingaku9 print "0".
                    report.Text("KazeiUriageKingaku9", Strings.RSetFormat(.KazeiUriageKingaku9, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku9", Strings.RSetFormat(.KazeiUriageKingaku9, "##,###,###,###,##0", 19))
                End If
                If .KazeiUriageKingaku7D = 0 AndAlso .KazeiUriageKingaku8D = 0 Then
                    report.Text("KazeiUriageKingaku9D", Strings.RSetFormat(.KazeiUriageKingaku9D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku9D", Strings.RSetFormat(.KazeiUriageKingaku9D, "##,###,###,###,##0", 19))
                End If
                If .KazeiUriageKingaku7E = 0 AndAlso .KazeiUriageKingaku8E = 0 Then
                    report.Text("KazeiUriageKingaku9E", Strings.RSetFormat(.KazeiUriageKingaku9E, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku9E", Strings.RSetFormat(.KazeiUriageKingaku9E, "##,###,###,###,##0", 19))
                End If
                If .KazeiUriageKingaku7F = 0 AndAlso .KazeiUriageKingaku8F = 0 Then
                    report.Text("KazeiUriageKingaku9F", Strings.RSetFormat(.KazeiUriageKingaku9F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku9F", Strings.RSetFormat(.KazeiUriageKingaku9F, "##,###,###,###,##0", 19))
                End If

                '売上（収入）金額（合計）
                If .KazeiUriageKingaku1 = 0 AndAlso .KazeiUriageKingaku2 = 0 AndAlso .KazeiUriageKingaku3 = 0 AndAlso .KazeiUriageKingaku6 = 0 AndAlso .KazeiUriageKingaku9 = 0 Then
                    ' The grand total tests rows 1, 2, 3, 6 and 9, not rows 4, 5, 7 or 8. It reads
                    ' the stored totals 6 and 9 rather than the rows behind them. So if rows 1 to
                    ' 3 and the stored 6 and 9 are all zero, a zero KazeiUriageKingaku10 prints
                    ' blank even when row 5 holds 400.
                    report.Text("KazeiUriageKingaku10", Strings.RSetFormat(.KazeiUriageKingaku10, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku10", Strings.RSetFormat(.KazeiUriageKingaku10, "##,###,###,###,##0", 19))
                End If
                ' Each column of row 10 repeats the test for its own letter, using the D, E or F
                ' value of rows 1, 2, 3, 6 and 9 only.
                If .KazeiUriageKingaku1D = 0 AndAlso .KazeiUriageKingaku2D = 0 AndAlso .KazeiUriageKingaku3D = 0 AndAlso .KazeiUriageKingaku6D = 0 AndAlso .KazeiUriageKingaku9D = 0 Then
                    report.Text("KazeiUriageKingaku10D", Strings.RSetFormat(.KazeiUriageKingaku10D, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku10D", Strings.RSetFormat(.KazeiUriageKingaku10D, "##,###,###,###,##0", 19))
                End If
                If .KazeiUriageKingaku1E = 0 AndAlso .KazeiUriageKingaku2E = 0 AndAlso .KazeiUriageKingaku3E = 0 AndAlso .KazeiUriageKingaku6E = 0 AndAlso .KazeiUriageKingaku9E = 0 Then
                    report.Text("KazeiUriageKingaku10E", Strings.RSetFormat(.KazeiUriageKingaku10E, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku10E", Strings.RSetFormat(.KazeiUriageKingaku10E, "##,###,###,###,##0", 19))
                End If
                If .KazeiUriageKingaku1F = 0 AndAlso .KazeiUriageKingaku2F = 0 AndAlso .KazeiUriageKingaku3F = 0 AndAlso .KazeiUriageKingaku6F = 0 AndAlso .KazeiUriageKingaku9F = 0 Then
                    report.Text("KazeiUriageKingaku10F", Strings.RSetFormat(.KazeiUriageKingaku10F, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku10F", Strings.RSetFormat(.KazeiUriageKingaku10F, "##,###,###,###,##0", 19))
                End If

                '上記以外（売上（収入）金額（税込み））
                report.Text("KazeiUriageZeikomi11", Strings.RSetFormat(.KazeiUriageZeikomi11, "##,###,###,###,###", 19))
                ' Row 11 uses a different trigger. The amount shows "0" only when its
                ' tax-inclusive companion, KazeiUriageZeikomi11, is nonzero. For example,
                ' Zeikomi11=1,000 with Kingaku11=0 prints "0", while Zeikomi11=0 leaves both
                ' fields blank.
                If .KazeiUriageZeikomi11 = 0 Then
                    report.Text("KazeiUriageKingaku11", Strings.RSetFormat(.KazeiUriageKingaku11, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku11", Strings.RSetFormat(.KazeiUriageKingaku11, "##,###,###,###,##0", 19))
                End If
                '軽減税率対象（売上（収入）金額）（税込み）
                report.Text("KazeiUriageZeikomi12", Strings.RSetFormat(.KazeiUriageZeikomi12, "##,###,###,###,###", 19))
                ' Row 12 pairs with KazeiUriageZeikomi12 in the same way. The tax-inclusive figure
                ' itself always uses the blank-on-zero pattern.
                If .KazeiUriageZeikomi12 = 0 Then
                    report.Text("KazeiUriageKingaku12", Strings.RSetFormat(.KazeiUriageKingaku12, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku12", Strings.RSetFormat(.KazeiUriageKingaku12, "##,###,###,###,##0", 19))
                End If
                '以上の計
                report.Text("KazeiUriageZeikomi13", Strings.RSetFormat(.KazeiUriageZeikomi13, "##,###,###,###,###", 19))
                ' Row 13 tests only its own KazeiUriageZeikomi13, not rows 11 or 12. A zero
                ' Zeikomi13 leaves row 13 blank even if the earlier two rows print.
                If .KazeiUriageZeikomi13 = 0 Then
                    report.Text("KazeiUriageKingaku13", Strings.RSetFormat(.KazeiUriageKingaku13, "##,###,###,###,###", 19))
                Else
                    report.Text("KazeiUriageKingaku13", Strings.RSetFormat(.KazeiUriageKingaku13, "##,###,###,###,##0", 19))
                End If
            End With

        End Using

    End Sub
End Class
