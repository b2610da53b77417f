' Prints the table-3 form for the older-rate schedule. OutputEdit opens one of two forms depending
' on ShinkokushoYoshikiKbn, selects layers by report kind, sets positions and calls EditDataSet,
' then closes the form in Finally. EditDataSet writes the taxable period and the representative
' name through ShzReportCommon. It then writes the Fhyo columns of the first
' T_ShzVR030Fhyo1_3Ippan row into the form fields of the same names, truncating or skipping some
' amounts.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 消費税法等の一部を改正する等の法律の施行に伴う経過措置の適用を受ける旧税率対応用の別表
''' 別表第３（一般用）
''' ＶＲ印刷
''' </summary>
Public Class ShzVR030Fuhyo13IppanOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 編集
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit( _
        ByVal report As EngineBase, _
        ByVal info As OutputInfoItem _
        )
        Try

            Dim baseData As New ShzBaseData
            baseData.Merge( _
                    info.Data.Tables("T_ShzBase"))

            ' A ShinkokushoYoshikiKbn of "5" opens the VR030 form, and any other value opens the
            ' VR051 form.
            If baseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("5") Then
                report.FormOpen("CorShzVR030Fuhyo13", False)
            Else
                report.FormOpen("CorShzVR051Fuhyo13", False)
            End If

            ' Stays empty when the report kind matches no case, and that empty list is still
            ' passed to LayerSet.
            Dim layerString As String = String.Empty
            Select Case info.ReportSyurui
                Case ReportSyurui.DouhyouShinkokushoIro, ReportSyurui.JyusinnienkinHitugiIro
                    layerString = "A,B"

                Case ReportSyurui.Color
                    layerString = "A,B,E"

                Case ReportSyurui.Mono
                    layerString = "A,B,F"

            End Select
            report.LayerSet(layerString)

            '座標設定
            PositionSetting(report, info)

            EditDataSet(report, info)

        Finally
            report.FormClose()
        End Try
    End Sub


    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet( _
        ByVal report As EngineBase, _
        ByVal info As OutputInfoItem _
        )
        Dim fhyo13Data As New ShzVR030Fhyo1_3IppanData
        fhyo13Data.Merge( _
                info.Data.Tables("T_ShzVR030Fhyo1_3Ippan"))
        Dim shzVR030Fhyo1_3IppanRow As ShzVR030Fhyo1_3IppanData.T_ShzVR030Fhyo1_3IppanRow = fhyo13Data.T_ShzVR030Fhyo1_3Ippan.Item(0)

        ' The period dates come from the row returned by GetOutputShinkokuData, not from the
        ' table-3 row.
        Dim dataTable As DataRow = ShzReportCommon.GetOutputShinkokuData(info.Data)

        ShzReportCommon.SetFuhyoReportDateText(report, _
                                               "KIKAN-ZI-", _
                                               dataTable("FromKazeiKikan"))
        ShzReportCommon.SetFuhyoReportDateText(report, _
                                               "KIKAN-IT-", _
                                               dataTable("ToKazeiKikan"))

        ShzReportCommon.SetFuhyoReportDaihyoshaName(report, info.Data, 36, _
                                "DAIHYO", "DaihyoshaName")
        '-------------------------------------------------------
        ' 「消費税額又は地方消費税額」の計算
        '-----------------------------------------------------------------------------
        With shzVR030Fhyo1_3IppanRow

            Dim tempString As String
            'カラムを手動で設定
            Dim columnList As New ArrayList
            ' Every column whose name starts with Fhyo and does not end with Kbn is a candidate,
            ' written to the field of the same name, so a new column named this way reaches the
            ' form with no code change.
            For Each column As DataColumn In .Table.Columns
                If column.ColumnName.StartsWith("Fhyo") AndAlso _
                             Not column.ColumnName.EndsWith("Kbn") Then
                    columnList.Add(column.ColumnName)
                End If
            Next
            '設定された値を小数点以下は切り捨てて表示する
            For Each columnName As String In columnList
                '下4桁を切り捨てるブロックを含んでいるものについては下4桁を切り捨てた
                If (columnName.Remove(columnName.Length - 1, 1).Equals("Fhyo1_3Kingaku1")) Then
                    '絶対値が1000円以上であれば表示
                    If UNIT_THOUSAND <= Math.Abs( _
                            NullReplace.NDec(.Item(columnName))) Then
                        ' Matches names made of Fhyo1_3Kingaku1 plus one trailing character. These
                        ' print only when their absolute value is at least UNIT_THOUSAND; the
                        ' value is divided by UNIT_THOUSAND, truncated toward zero with Fix, and
                        ' printed with a comma appended.
                        report.Text(columnName, Strings.RSetFormat( _
                                    Fix(NullReplace.NDec(.Item(columnName)) / UNIT_THOUSAND), "##,###,###,###", 16) & ",")
                    End If
                    '下2桁を切り捨てるブロックを含んでいるものについては下2桁を切り捨てた
                ElseIf (columnName.Equals("Fhyo1_3Kingaku9C") OrElse _
                        columnName.Equals("Fhyo1_3Kingaku11C") OrElse _
                        columnName.Equals("Fhyo1_3Kingaku13C")) Then
                    ' Columns 9C, 11C and 13C print only when their absolute value is at least
                    ' UNIT_HUNDRED.
                    If UNIT_HUNDRED <= Math.Abs( _
                            NullReplace.NDec(.Item(columnName))) Then
                        tempString = Strings.RSetFormat( _
                                    NullReplace.NDec(.Item(columnName)), "##,###,###,###,###", 19)
                        ' Removing the last two characters of the formatted text drops the two
                        ' lowest digits, e.g. 123,456 becomes 123,4 with its left padding kept.
                        report.Text(columnName, _
                                    tempString.Remove(tempString.Length - 2, 2))
                    End If
                Else
                    ' All other columns print the full value in width 19, with no threshold or
                    ' truncation.
                    report.Text(columnName, Strings.RSetFormat( _
                                   NullReplace.NDec(.Item(columnName)), "##,###,###,###,###", 19))
                End If
            Next

        End With

        '-----------------------------------------------------------------------------
        ' Disposeの実行
        '-----------------------------------------------------------------------------
        fhyo13Data.Dispose()
        fhyo13Data = Nothing

    End Sub

End Class
