' Fills the CorShz8PerKazeiShiire report form from the first row of the T_Shz8perKazeiShiire table
' merged out of info.Data. OutputEdit opens the form, sets layers by report kind, calls
' PositionSetting and then EditDataSet, and closes the form in a Finally block. EditDataSet writes
' the name and the era and year header, then each numbered cell through RSetFormat at width 19
' with one of two patterns. Input cells use a pattern that leaves zero blank. Result cells use a
' pattern that prints 0, but are written as an empty string outright when every cell they are
' tested against is zero.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data.Common
Imports Jalnorex.Ixvorio.Framework.Library

Public Class Shz8PerKazeiShiireOutputEdit
    Inherits EditBase

    ''' <summary>オーバーライド</summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' FormOpen is inside the Try, so the Finally still calls FormClose when opening or any
        ' later step throws.
        Try
            '帳票様式を開く
            report.FormOpen("CorShz8PerKazeiShiire", False)

            ' ProdjectB shows layers A,B, ProdjectC adds E, and ProdjectD adds F. Other kinds make
            ' no LayerSet call.
            Select Case info.ReportSyurui
                Case ReportSyurui.ProdjectB
                    report.LayerSet("A,B")
                Case ReportSyurui.ProdjectC
                    report.LayerSet("A,B,E")
                Case ReportSyurui.ProdjectD
                    report.LayerSet("A,B,F")
            End Select

            '位置設定
            PositionSetting(report, info)

            ' Data is written last, after the layers and positions are set.
            EditDataSet(report, info)
        Finally
            'フォームクローズ
            report.FormClose()
        End Try

    End Sub


    ''' <summary>データセットに値を設定する</summary>
    ''' <param name="report">帳票スクリプト インスタンス</param>
    ''' <param name="info">情報</param>
    ''' <remarks>Editクラスに対する処理</remarks>
    Public Overloads Sub EditDataSet(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase _
                 , ByVal info As Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem)

        'フォーマット
        Dim HeadItemFormat As String = "##,###,###,###,###"
        ' Under .NET custom numeric formatting, HeadItemFormat, made only of #, prints a zero as
        ' blank. lineItemFormat ends in 0, so a zero prints as "0". Result cells use
        ' lineItemFormat only after their guard finds a nonzero input.
        Dim lineItemFormat As String = "##,###,###,###,##0"

        '台帳データセット作成
        Using shiireData As New Shz8perKazeiShiireData
            '台帳データを設定する
            shiireData.Merge(info.Data.Tables(shiireData.T_Shz8perKazeiShiire.TableName))

            '基本情報(氏名、生年月日)
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

            '基本情報(課税期間)
            Dim wkJapaneseEra As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            ' The name, era and year come from ShzReportCommon reading the whole info.Data set;
            ' the era also depends on UserContext.
            report.Text("Era", wkJapaneseEra.Era)
            report.Text("Nenbun", wkJapaneseEra.YearString)


            'データ
            Dim kazeiPrintData As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow
            ' Only row 0 is used, so the merged table must contain at least one row or this index
            ' throws.
            kazeiPrintData = shiireData.T_Shz8perKazeiShiire(0)

            '1欄
            report.Text("KazeiShiireKingaku1", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku1, HeadItemFormat, 19))
            '2欄
            report.Text("KazeiShiireKingaku2", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku2, HeadItemFormat, 19))
            '3欄
            If kazeiPrintData.KazeiShiireKingaku1 = 0 AndAlso kazeiPrintData.KazeiShiireKingaku2 = 0 Then
                ' Cell 3 is blank when cells 1 and 2 are both zero. Otherwise it prints with the
                ' zero-showing pattern: 1=5000, 2=0, 3=0 prints "0".
                report.Text("KazeiShiireKingaku3", String.Empty)
            Else
                report.Text("KazeiShiireKingaku3", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku3, lineItemFormat, 19))
            End If
            '3欄b
            report.Text("KazeiShiireKingaku3B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku3B, HeadItemFormat, 19))
            '3欄c
            report.Text("KazeiShiireKingaku3C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku3C, HeadItemFormat, 19))
            '4欄
            report.Text("KazeiShiireKingaku4", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku4, HeadItemFormat, 19))
            '5欄
            report.Text("KazeiShiireKingaku5", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku5, HeadItemFormat, 19))
            '6欄
            If kazeiPrintData.KazeiShiireKingaku4 = 0 AndAlso kazeiPrintData.KazeiShiireKingaku5 = 0 Then
                ' Cell 6 follows the same rule as cell 3, tested on cells 4 and 5.
                report.Text("KazeiShiireKingaku6", String.Empty)
            Else
                report.Text("KazeiShiireKingaku6", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku6, lineItemFormat, 19))
            End If
            '6欄b
            report.Text("KazeiShiireKingaku6B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku6B, HeadItemFormat, 19))
            '6欄c
            report.Text("KazeiShiireKingaku6C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku6C, HeadItemFormat, 19))
            'getsugaku取引時の所得の種類
            report.Text("KazeiShiireShotokuName", kazeiPrintData.KazeiShiireShotokuName)
            '7欄
            report.Text("KazeiShiireKingaku7", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku7, HeadItemFormat, 19))
            '8欄
            report.Text("KazeiShiireKingaku8", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku8, HeadItemFormat, 19))
            '9欄
            If kazeiPrintData.KazeiShiireKingaku7 = 0 AndAlso kazeiPrintData.KazeiShiireKingaku8 = 0 Then
                ' Cell 9 is tested on cells 7 and 8.
                report.Text("KazeiShiireKingaku9", String.Empty)
            Else
                report.Text("KazeiShiireKingaku9", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku9, lineItemFormat, 19))
            End If
            '9欄b
            report.Text("KazeiShiireKingaku9B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku9B, HeadItemFormat, 19))
            '9欄c
            report.Text("KazeiShiireKingaku9C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku9C, HeadItemFormat, 19))
            '10欄
            report.Text("KazeiShiireKingaku10", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku10, HeadItemFormat, 19))
            '11欄
            report.Text("KazeiShiireKingaku11", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku11, HeadItemFormat, 19))
            '12欄
            If kazeiPrintData.KazeiShiireKingaku10 = 0 AndAlso kazeiPrintData.KazeiShiireKingaku11 = 0 Then
                ' Cell 12 is tested on cells 10 and 11.
                report.Text("KazeiShiireKingaku12", String.Empty)
            Else
                report.Text("KazeiShiireKingaku12", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku12, lineItemFormat, 19))
            End If
            '12欄b
            report.Text("KazeiShiireKingaku12B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku12B, HeadItemFormat, 19))
            '12欄c
            report.Text("KazeiShiireKingaku12C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku12C, HeadItemFormat, 19))
            '13欄
            If kazeiPrintData.KazeiShiireKingaku3 = 0 AndAlso kazeiPrintData.KazeiShiireKingaku6 = 0 AndAlso kazeiPrintData.KazeiShiireKingaku9 = 0 AndAlso kazeiPrintData.KazeiShiireKingaku12 = 0 Then
                ' Cell 13 is tested against the result cells 3, 6, 9 and 12 rather than their
                ' inputs, and it is blank only when all four are zero.
                report.Text("KazeiShiireKingaku13", String.Empty)
            Else
                report.Text("KazeiShiireKingaku13", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku13, lineItemFormat, 19))
            End If
            '13欄b
            report.Text("KazeiShiireKingaku13B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku13B, HeadItemFormat, 19))
            '13欄c
            report.Text("KazeiShiireKingaku13C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku13C, HeadItemFormat, 19))
            '14欄(税込)
            report.Text("KazeiShiire14Zeikomi", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireZeikomi14, HeadItemFormat, 19))
            '14欄
            If kazeiPrintData.KazeiShiireZeikomi14 = 0 Then
                ' Cell 14 depends on its Zeikomi figure alone: Zeikomi14=0 blanks it even if
                ' Kingaku14 holds a value.
                report.Text("KazeiShiireKingaku14", String.Empty)
            Else
                report.Text("KazeiShiireKingaku14", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku14, lineItemFormat, 19))
            End If
            '15欄(税込)
            report.Text("KazeiShiire15Zeikomi", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireZeikomi15, HeadItemFormat, 19))
            '15欄
            If kazeiPrintData.KazeiShiireZeikomi15 = 0 Then
                ' Cell 15 is likewise gated only by Zeikomi15.
                report.Text("KazeiShiireKingaku15", String.Empty)
            Else
                report.Text("KazeiShiireKingaku15", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku15, lineItemFormat, 19))
            End If
            '16欄
            If kazeiPrintData.KazeiShiireKingaku14 = 0 AndAlso kazeiPrintData.KazeiShiireKingaku15 = 0 Then
                ' Cell 16 tests the stored values of 14 and 15: with 14=0 and 15=200, cell 16
                ' prints even when it is 0.
                report.Text("KazeiShiireKingaku16", String.Empty)
            Else
                report.Text("KazeiShiireKingaku16", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiShiireKingaku16, lineItemFormat, 19))
            End If

            kazeiPrintData = Nothing

        End Using

    End Sub

End Class
