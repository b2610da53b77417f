' Fills the form "CORZA05U" for one taxable-sales report. The incoming data is merged into a typed
' dataset, the form is opened, and the layers and layout are chosen from the report kind. The
' header name and era/year are then written. Amounts come from the first row of T_ShzKazeiUriage
' in groups of three, where the third field is printed only when one of the group's two inputs is
' non-zero. Every Report.Text call has to stay between FormOpen and FormClose.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 課税売上出力(移植)編集部
''' </summary>
Public Class ShzKazeiUriageOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Fields are written onto the open form by name, so each name passed to Report.Text must match
    ''' a field on the form layout.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        '編集対象の帳票データを取得します。(IDataSet)
        Dim reportData As DataSet = info.Data

        '帳票データを取得するため、元になったDataSetを定義します。
        Dim typedData As New ShzKazeiUriageData
        'info.Dataをtypeddataにマージします。
        typedData.Merge(reportData)

        '帳票を開きます。
        Report.FormOpen("CORZA05U", False)

        '入力交付の帳票に則したレイヤを指定するため、ReportType(帳票の種類）を判断します。
        Select Case info.ReportSyurui
            ' Input and Ouhu share layers A and B, preview adds E, and check adds F. Any other
            ' report kind sets no layer here.
            Case ReportSyurui.Input, ReportSyurui.Ouhu
                Report.LayerSet("A,B")
            Case ReportSyurui.PreView
                Report.LayerSet("A,B,E")
            Case ReportSyurui.Check
                Report.LayerSet("A,B,F")
            Case Else
                'なにもしない(後続処理を参照）
        End Select

        'レイアウト調整の設定を行います。
        PositionSetting(Report, info)

        '課税事業者の名称を表示します。
        Report.Text("Name", GetOutputShimei(info.Data))

        '課税期間の元号、年度を取得します。
        Dim KazeiKikan As JapaneseEra = GetOutputKazeiKikan(UserContext, info.Data)

        '元号
        Report.Text("Era", KazeiKikan.Era)

        '年月
        Report.Text("Nenbun", KazeiKikan.YearString)

        Dim dr1 As ShzKazeiUriageData.T_ShzKazeiUriageRow
        ' With no row, a new row that is never added to the table is used, so the same formatting
        ' code still runs and its empty values go through NDec and NStr.
        If typedData.T_ShzKazeiUriage.Count = 0 Then
            dr1 = typedData.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
        Else
            dr1 = typedData.T_ShzKazeiUriage.Item(0)
        End If

        With dr1

            ' The all-# pattern groups thousands and prints nothing for zero, so 1500 prints
            ' "1,500" and 0 leaves the field blank.
            Report.Text("KazeiUriageKingaku1", Format(NDec(.Item("KazeiUriageKingaku1")), "##,###,###,###,###"))
            Report.Text("KazeiUriageKingaku2", Format(NDec(.Item("KazeiUriageKingaku2")), "##,###,###,###,###"))
			' The result field's pattern ends in 0, so a zero result prints "0"; it is blanked
			' only when both inputs are zero. For example, Kingaku1=1500, Kingaku2=0 and
			' Kingaku3=0 print "1,500", blank and "0".
			If NDec(.Item("KazeiUriageKingaku1")) = 0 AndAlso NDec(.Item("KazeiUriageKingaku2")) = 0 Then
				Report.Text("KazeiUriageKingaku3", String.Empty)
			Else
				Report.Text("KazeiUriageKingaku3", Format(NDec(.Item("KazeiUriageKingaku3")), "##,###,###,###,##0"))
			End If

            Report.Text("KazeiUriageKingaku4", Format(NDec(.Item("KazeiUriageKingaku4")), "##,###,###,###,###"))
            Report.Text("KazeiUriageKingaku5", Format(NDec(.Item("KazeiUriageKingaku5")), "##,###,###,###,###"))
			If NDec(.Item("KazeiUriageKingaku4")) = 0 AndAlso NDec(.Item("KazeiUriageKingaku5")) = 0 Then
				Report.Text("KazeiUriageKingaku6", String.Empty)
			Else
				Report.Text("KazeiUriageKingaku6", Format(NDec(.Item("KazeiUriageKingaku6")), "##,###,###,###,##0"))
			End If

            Report.Text("KazeiUriageKingaku7", Format(NDec(.Item("KazeiUriageKingaku7")), "##,###,###,###,###"))
            Report.Text("KazeiUriageKingaku8", Format(NDec(.Item("KazeiUriageKingaku8")), "##,###,###,###,###"))
			If NDec(.Item("KazeiUriageKingaku7")) = 0 AndAlso NDec(.Item("KazeiUriageKingaku8")) = 0 Then
				Report.Text("KazeiUriageKingaku9", String.Empty)
			Else
				Report.Text("KazeiUriageKingaku9", Format(NDec(.Item("KazeiUriageKingaku9")), "##,###,###,###,##0"))
			End If
			' The text beside the third group is printed as it is.
			Report.Text("KazeiUriageShotokuName", NStr(.Item("KazeiUriageShotokuName")))

            Report.Text("KazeiUriageKingaku10", Format(NDec(.Item("KazeiUriageKingaku10")), "##,###,###,###,###"))
            Report.Text("KazeiUriageKingaku11", Format(NDec(.Item("KazeiUriageKingaku11")), "##,###,###,###,###"))
			If NDec(.Item("KazeiUriageKingaku10")) = 0 AndAlso NDec(.Item("KazeiUriageKingaku11")) = 0 Then
				Report.Text("KazeiUriageKingaku12", String.Empty)
			Else
				Report.Text("KazeiUriageKingaku12", Format(NDec(.Item("KazeiUriageKingaku12")), "##,###,###,###,##0"))
			End If

			Report.Text("KazeiUriageKingaku13", Format(NDec(.Item("KazeiUriageKingaku13")), "##,###,###,###,###"))
            Report.Text("KazeiUriageKingaku14", Format(NDec(.Item("KazeiUriageKingaku14")), "##,###,###,###,###"))
			If NDec(.Item("KazeiUriageKingaku13")) = 0 AndAlso NDec(.Item("KazeiUriageKingaku14")) = 0 Then
				Report.Text("KazeiUriageKingaku15", String.Empty)
			Else
				Report.Text("KazeiUriageKingaku15", Format(NDec(.Item("KazeiUriageKingaku15")), "##,###,###,###,##0"))
			End If

			' Total 16 is blanked only when all five group results (3, 6, 9, 12 and 15) are zero.
			If NDec(.Item("KazeiUriageKingaku3")) = 0 AndAlso NDec(.Item("KazeiUriageKingaku6")) = 0 AndAlso _
				NDec(.Item("KazeiUriageKingaku9")) = 0 AndAlso NDec(.Item("KazeiUriageKingaku12")) = 0 AndAlso _
				NDec(.Item("KazeiUriageKingaku15")) = 0 Then
				Report.Text("KazeiUriageKingaku16", String.Empty)
				Report.Text("KazeiUriage16Zeikomi", String.Empty)
			Else
				Report.Text("KazeiUriageKingaku16", Format(NDec(.Item("KazeiUriageKingaku16")), "##,###,###,###,###"))
			End If
			' This runs on every path, so the tax-included total shows its own value, and the
			' all-# pattern leaves it blank when it is zero.
			Report.Text("KazeiUriage16Zeikomi", Format(NDec(.Item("KazeiUriage16Zeikomi")), "##,###,###,###,###"))
			' Field 17 depends on the tax-included total. It is blank when that total is zero and
			' otherwise printed with a pattern that shows zero.
			If NDec(.Item("KazeiUriage16Zeikomi")) = 0 Then
				Report.Text("KazeiUriageKingaku17", String.Empty)
			Else
				Report.Text("KazeiUriageKingaku17", Format(NDec(.Item("KazeiUriageKingaku17")), "##,###,###,###,##0"))
			End If

		End With

        '帳票を閉じます。
        Report.FormClose()

    End Sub

End Class
