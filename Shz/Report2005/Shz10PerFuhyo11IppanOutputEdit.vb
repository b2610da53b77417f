' Fills one printed form from a data set: OutputEdit opens one of three form layouts, chosen by
' the style code in the first T_ShzBase row. It then picks the print layers from the report kind,
' calls PositionSetting and, last, EditDataSet. EditDataSet reads the first row of
' T_Shz10PerFhyo1_1Ippan and writes the period dates, the representative's name and each amount to
' the report item of the same name. The form is opened before any layer, position or text call,
' and FormClose runs at the end whether or not those calls succeed.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library


''' <summary>
''' Report editor built on EditBase; its work is reached through the OutputEdit override, and
''' EditDataSet is only a private helper of it.
''' </summary>
Public Class Shz10PerFuhyo11IppanOutputEdit
    Inherits EditBase

#Region "コンストラクタ定義"
    ''' <summary>
    ''' Nothing to set up; all state lives in the local data sets created for each OutputEdit call.
    ''' </summary>
    Public Sub New()
    End Sub

#End Region

#Region "帳票出力"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 帳票データ編集
    ''' </summary>
    ''' <param name="report">帳票出力先の情報を持ったオブジェクト</param>
    ''' <param name="info">出力する情報を持ったデータセット</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' There is no Catch here, so any exception reaches the caller. The Finally still closes
        ' the form, even when the failure happens before or inside FormOpen.
        Try
            ' The T_ShzBase table is merged into a typed data set so its first row can be read
            ' through typed properties. If that table has no rows, T_ShzBase(0) throws, nothing is
            ' printed and only FormClose runs.
            Dim ShzBaseD As New Jalnorex.Ixvorio.Shz.Data2005.ShzBaseData
            ShzBaseD.Merge(info.Data.Tables("T_ShzBase"))
            ' Ordinal string comparison on the style code. "4" selects CorShz10PerFuhyo11 and "5"
            ' selects CorShzVR030Fuhyo11. Every other code falls through to CorShzVR051Fuhyo11, so
            ' an unexpected code still prints, using that last layout.
            If ShzBaseD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                report.FormOpen("CorShz10PerFuhyo11", False)
            ElseIf ShzBaseD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                report.FormOpen("CorShzVR030Fuhyo11", False)
            Else
                report.FormOpen("CorShzVR051Fuhyo11", False)
            End If

            ' Starts empty, so a report kind not matched by the cases below is passed to LayerSet
            ' as an empty string.
            Dim LayerStr As String = String.Empty
            Select Case info.ReportSyurui
                ' Both general kinds share layers A and B. The two transfer kinds add E or F
                ' respectively to that same base pair.
                Case ReportSyurui.IppanKazei, ReportSyurui.KanretsuKazei
                    LayerStr = "A,B"
                Case ReportSyurui.Jyouto_rieki
                    LayerStr = "A,B,E"
                Case ReportSyurui.Joto_eigyo
                    LayerStr = "A,B,F"
            End Select

            ' All chosen layers go to the engine as one comma-separated string, for example
            ' "A,B,E" for Jyouto_rieki.
            report.LayerSet(LayerStr)

            ''帳票別各項目の位置を設定する
            Call PositionSetting(report, info)

            ''印字項目にデータをセットする
            Call EditDataSet(report, info)
        Finally
            ' Pairs with whichever FormOpen branch ran above, so the engine is never left with
            ' this form open after OutputEdit returns or throws.
            report.FormClose()
        End Try

    End Sub


    ''' -----------------------------------------------------------------------------------------------
    '''
    ''' <summary>
    '''     帳票データセット処理</summary>
    '''
    ''' <param name="report">
    '''     実行時エンジンへの参照</param>
    ''' <param name="info">
    '''     出力対象となる帳票固有情報</param>
    '''
    ''' <remarks>
    ''' </remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ''印字項目にデータをセットする
        Dim Fuhyo1Data As New Shz10PerFhyo1_1IppanData
        ' Only the first row of the merged table is used; the With block makes each dotted name
        ' below refer to that row's columns. An empty table makes the index throw and ends the
        ' method before any amount is written.
        Fuhyo1Data.Merge(info.Data.Tables("T_Shz10PerFhyo1_1Ippan"))
        With Fuhyo1Data.T_Shz10PerFhyo1_1Ippan(0)
            ' The period start and end come from the row that GetOutputShinkokuData picks from the
            ' whole data set, not from the form row. They are passed as raw column values with the
            ' item prefixes KIKAN-ZI- and KIKAN-IT-.
            Dim dr As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)
            ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", dr("FromKazeiKikan"))
            ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", dr("ToKazeiKikan"))
            ' The name is written by the shared helper, which is given the data set, the value 36,
            ' the item name DAIHYO and the column DaihyoshaName.
            ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, "DAIHYO", "DaihyoshaName")

            '課税標準額又は課税売上額に対する消費税額の計算　
            If 1000D <= System.Math.Abs(.Fhyo1_1Kingaku1X) Then
                report.Text("Fhyo1_1Kingaku1X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(Fix(.Fhyo1_1Kingaku1X / 1000), "##,###,###,###", 16) & ",")
            End If
            ' Same thousands rule for column D of row 1.
            If 1000D <= System.Math.Abs(.Fhyo1_1Kingaku1D) Then
                report.Text("Fhyo1_1Kingaku1D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(Fix(.Fhyo1_1Kingaku1D / 1000), "##,###,###,###", 16) & ",")
            End If
            ' Same thousands rule for column E of row 1.
            If 1000D <= System.Math.Abs(.Fhyo1_1Kingaku1E) Then
                report.Text("Fhyo1_1Kingaku1E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(Fix(.Fhyo1_1Kingaku1E / 1000), "##,###,###,###", 16) & ",")
            End If

            ' Same thousands rule for column F; the four row 1 checks are independent, so any
            ' subset of them may print.
            If 1000D <= System.Math.Abs(.Fhyo1_1Kingaku1F) Then
                report.Text("Fhyo1_1Kingaku1F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(Fix(.Fhyo1_1Kingaku1F / 1000), "##,###,###,###", 16) & ",")
            End If

            ' From here on, every amount is written in full and unconditionally, using the longer
            ' pattern and width 19. For example, 1234567 is passed as "##,###,###,###,###"
            ' formatting of 1,234,567.
            report.Text("Fhyo1_1Kingaku1_1X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku1_1X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku1_1D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku1_1D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku1_1E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku1_1E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku1_1F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku1_1F, "##,###,###,###,###", 19))
            ' Row 1_2 has only X, E and F items; there is no D column written for it.
            report.Text("Fhyo1_1Kingaku1_2X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku1_2X, "##,###,###,###,###", 19))

            report.Text("Fhyo1_1Kingaku1_2E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku1_2E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku1_2F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku1_2F, "##,###,###,###,###", 19))
            ' Rows 2 through 9 each write four columns, X, D, E and F, in that order.
            report.Text("Fhyo1_1Kingaku2X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku2X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku2D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku2D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku2E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku2E, "##,###,###,###,###", 19))

            report.Text("Fhyo1_1Kingaku2F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku2F, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku3X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku3X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku3D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku3D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku3E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku3E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku3F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku3F, "##,###,###,###,###", 19))

            ' Row 4 follows the same four-column layout as rows 2 and 3.
            report.Text("Fhyo1_1Kingaku4X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku4X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku4D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku4D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku4E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku4E, "##,###,###,###,###", 19))

            report.Text("Fhyo1_1Kingaku4F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku4F, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5F, "##,###,###,###,###", 19))
            ' Sub-rows 5_1 and 5_2 follow row 5. Like row 1_2, row 5_2 writes X, E and F but has
            ' no D item.
            report.Text("Fhyo1_1Kingaku5_1X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5_1X, "##,###,###,###,###", 19))

            report.Text("Fhyo1_1Kingaku5_1D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5_1D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5_1E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5_1E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5_1F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5_1F, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5_2X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5_2X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5_2E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5_2E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku5_2F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku5_2F, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku6X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku6X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku6D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku6D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku6E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku6E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku6F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku6F, "##,###,###,###,###", 19))

            ' Row 7 follows the same four-column layout.
            report.Text("Fhyo1_1Kingaku7X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku7X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku7D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku7D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku7E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku7E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku7F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku7F, "##,###,###,###,###", 19))

            report.Text("Fhyo1_1Kingaku8X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku8X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku8D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku8D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku8E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku8E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku8F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku8F, "##,###,###,###,###", 19))

            ' Row 9 is the last row with a D column; rows after it write at most X, E and F.
            report.Text("Fhyo1_1Kingaku9X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku9X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku9D", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku9D, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku9E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku9E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku9F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku9F, "##,###,###,###,###", 19))
            ' Row 10 writes only the F column.
            report.Text("Fhyo1_1Kingaku10F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku10F, "##,###,###,###,###", 19))

            ' Rows 11 through 15 write X, E and F.
            report.Text("Fhyo1_1Kingaku11X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku11X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku11E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku11E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku11F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku11F, "##,###,###,###,###", 19))

            report.Text("Fhyo1_1Kingaku12X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku12X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku12E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku12E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku12F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku12F, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku13X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku13X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku13E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku13E, "##,###,###,###,###", 19))

            report.Text("Fhyo1_1Kingaku13F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku13F, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku14X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku14X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku14E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku14E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku14F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku14F, "##,###,###,###,###", 19))


            report.Text("Fhyo1_1Kingaku15X", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku15X, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku15E", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku15E, "##,###,###,###,###", 19))
            report.Text("Fhyo1_1Kingaku15F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku15F, "##,###,###,###,###", 19))
            ' Row 16 writes only the F column and is the last item set on the form.
            report.Text("Fhyo1_1Kingaku16F", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Fhyo1_1Kingaku16F, "##,###,###,###,###", 19))

        End With

        ' Disposed once every text call has read its value, since the With block still holds the
        ' row until End With.
        Fuhyo1Data.Dispose()
        Fuhyo1Data = Nothing
    End Sub


#End Region

End Class
