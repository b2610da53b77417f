' Fills the CorShz8PerKazeiUriage report form from the first row of the T_Shz8perKazeiUriage table
' merged out of info.Data. OutputEdit opens the form, chooses layers by report kind, calls
' PositionSetting and then EditDataSet, and closes the form in a Finally block. EditDataSet writes
' the name and the era and year header, then each numbered cell through RSetFormat at width 19.
' Input cells use a pattern that leaves zero blank. Result cells print zero as 0, unless every
' cell they depend on is zero, in which case an empty string is written.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data.Common
Imports Jalnorex.Ixvorio.Framework.Library

Public Class Shz8PerKazeiUriageOutputEdit
    Inherits EditBase

    ''' <summary>オーバーライド</summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' FormOpen is inside the Try, so the Finally still closes the form when opening or any
        ' later step throws.
        Try
            '帳票様式を開く
            report.FormOpen("CorShz8PerKazeiUriage", False)

            ' ProdjectB shows layers A,B, ProdjectC adds E, and ProdjectD adds F. Any other kind
            ' leaves the layers as opened.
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

            ' Data is filled last, after layers and positions are set.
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
        ' Under .NET custom numeric formatting, HeadItemFormat prints a zero as blank, while
        ' lineItemFormat prints it as "0". Result cells reach lineItemFormat only after a guard
        ' finds a nonzero input.
        Dim lineItemFormat As String = "##,###,###,###,##0"

        '台帳データセット作成
        Using uriageData As New Shz8perKazeiUriageData
            '台帳データを設定する
            uriageData.Merge(info.Data.Tables(uriageData.T_Shz8perKazeiUriage.TableName))

            '基本情報(氏名、生年月日)
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

            '基本情報(課税期間)
            Dim wkJapaneseEra As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            ' Name, era and year are taken from ShzReportCommon over the whole info.Data set, with
            ' UserContext also feeding the era.
            report.Text("Era", wkJapaneseEra.Era)
            report.Text("Nenbun", wkJapaneseEra.YearString)

            'データ
            Dim kazeiPrintData As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow
            ' Only row 0 is used, so the merged table needs at least one row or this index throws.
            kazeiPrintData = uriageData.T_Shz8perKazeiUriage(0)

            '1欄
            report.Text("KazeiUriageKingaku1", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku1, HeadItemFormat, 19))
            '2欄
            report.Text("KazeiUriageKingaku2", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku2, HeadItemFormat, 19))
            '3欄
            If kazeiPrintData.KazeiUriageKingaku1 = 0 AndAlso kazeiPrintData.KazeiUriageKingaku2 = 0 Then
                ' Cell 3 is blank when cells 1 and 2 are both zero. Otherwise it shows with zero
                ' visible: 1=8000, 2=0, 3=0 prints "0".
                report.Text("KazeiUriageKingaku3", String.Empty)
            Else
                report.Text("KazeiUriageKingaku3", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku3, lineItemFormat, 19))
            End If
            '3欄b
            report.Text("KazeiUriageKingaku3B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku3B, HeadItemFormat, 19))
            '3欄c
            report.Text("KazeiUriageKingaku3C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku3C, HeadItemFormat, 19))
            '4欄
            report.Text("KazeiUriageKingaku4", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku4, HeadItemFormat, 19))
            '5欄
            report.Text("KazeiUriageKingaku5", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku5, HeadItemFormat, 19))
            '6欄
            If kazeiPrintData.KazeiUriageKingaku4 = 0 AndAlso kazeiPrintData.KazeiUriageKingaku5 = 0 Then
                ' Cell 6 uses the same rule, tested on cells 4 and 5.
                report.Text("KazeiUriageKingaku6", String.Empty)
            Else
                report.Text("KazeiUriageKingaku6", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku6, lineItemFormat, 19))
            End If
            '6欄b
            report.Text("KazeiUriageKingaku6B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku6B, HeadItemFormat, 19))
            '6欄c
            report.Text("KazeiUriageKingaku6C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku6C, HeadItemFormat, 19))
            'getsugaku取引時の所得の種類
            report.Text("KazeiUriageShotokuName", kazeiPrintData.KazeiUriageShotokuName)
            '7欄
            report.Text("KazeiUriageKingaku7", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku7, HeadItemFormat, 19))
            '8欄
            report.Text("KazeiUriageKingaku8", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku8, HeadItemFormat, 19))
            '9欄
            If kazeiPrintData.KazeiUriageKingaku7 = 0 AndAlso kazeiPrintData.KazeiUriageKingaku8 = 0 Then
                ' Cell 9 is tested on cells 7 and 8.
                report.Text("KazeiUriageKingaku9", String.Empty)
            Else
                report.Text("KazeiUriageKingaku9", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku9, lineItemFormat, 19))
            End If
            '9欄b
            report.Text("KazeiUriageKingaku9B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku9B, HeadItemFormat, 19))
            '9欄c
            report.Text("KazeiUriageKingaku9C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku9C, HeadItemFormat, 19))
            '10欄
            report.Text("KazeiUriageKingaku10", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku10, HeadItemFormat, 19))
            '11欄
            report.Text("KazeiUriageKingaku11", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku11, HeadItemFormat, 19))
            '12欄
            If kazeiPrintData.KazeiUriageKingaku10 = 0 AndAlso kazeiPrintData.KazeiUriageKingaku11 = 0 Then
                ' Cell 12 is tested on cells 10 and 11.
                report.Text("KazeiUriageKingaku12", String.Empty)
            Else
                report.Text("KazeiUriageKingaku12", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku12, lineItemFormat, 19))
            End If
            '12欄b
            report.Text("KazeiUriageKingaku12B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku12B, HeadItemFormat, 19))
            '12欄c
            report.Text("KazeiUriageKingaku12C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku12C, HeadItemFormat, 19))
            '13欄
            If kazeiPrintData.KazeiUriageKingaku3 = 0 AndAlso kazeiPrintData.KazeiUriageKingaku6 = 0 AndAlso kazeiPrintData.KazeiUriageKingaku9 = 0 AndAlso kazeiPrintData.KazeiUriageKingaku12 = 0 Then
                ' Cell 13 checks the result cells 3, 6, 9 and 12, and is blank only when all four
                ' are zero.
                report.Text("KazeiUriageKingaku13", String.Empty)
            Else
                report.Text("KazeiUriageKingaku13", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku13, lineItemFormat, 19))
            End If
            '13欄b
            report.Text("KazeiUriageKingaku13B", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku13B, HeadItemFormat, 19))
            '13欄c
            report.Text("KazeiUriageKingaku13C", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku13C, HeadItemFormat, 19))
            '14欄(税込)
            report.Text("KazeiUriage14Zeikomi", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageZeikomi14, HeadItemFormat, 19))
            '14欄
            If kazeiPrintData.KazeiUriageZeikomi14 = 0 Then
                ' Cell 14 is gated by Zeikomi14 alone: a zero there blanks cell 14 whatever
                ' Kingaku14 holds.
                report.Text("KazeiUriageKingaku14", String.Empty)
            Else
                report.Text("KazeiUriageKingaku14", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku14, lineItemFormat, 19))
            End If
            '15欄(税込)
            report.Text("KazeiUriage15Zeikomi", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageZeikomi15, HeadItemFormat, 19))
            '15欄
            If kazeiPrintData.KazeiUriageZeikomi15 = 0 Then
                ' Cell 15 is likewise gated only by Zeikomi15.
                report.Text("KazeiUriageKingaku15", String.Empty)
            Else
                report.Text("KazeiUriageKingaku15", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku15, lineItemFormat, 19))
            End If
            '16欄
            If kazeiPrintData.KazeiUriageKingaku14 = 0 AndAlso kazeiPrintData.KazeiUriageKingaku15 = 0 Then
                ' Cell 16 tests the stored values of 14 and 15: with 14=300 and 15=0, cell 16
                ' prints even when it is 0.
                report.Text("KazeiUriageKingaku16", String.Empty)
            Else
                report.Text("KazeiUriageKingaku16", Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(kazeiPrintData.KazeiUriageKingaku16, lineItemFormat, 19))
            End If

            kazeiPrintData = Nothing

        End Using

    End Sub

End Class
