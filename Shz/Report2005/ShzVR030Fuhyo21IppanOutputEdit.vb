' Prints table 2-1 (taxable sales ratio and deductible input tax) for the 10% transitional return.
' OutputEdit opens the form, sets layers by report kind and positions, calls EditDataSet, and
' closes the form in Finally. EditDataSet reads the first rows of the client-info, return and
' table 2-1 data and writes the taxable period and a name chosen by HojinKojinKbn. It then prints
' every Fhyo column into its same-named field, and adds the sales ratio and a proportional-method
' note when they apply.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 経過措置１０％第１表
''' （付表２－１　課税売上割合・控除対象仕入税額等の計算表（一般用））
''' ＶＲ印刷
''' </summary>
Public Class ShzVR030Fuhyo21IppanOutputEdit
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

        ' The form is opened before the Try, so FormClose in Finally runs only once the form is
        ' open.
        report.FormOpen("CorShzVR030Fuhyo21", False)

        Try
            ' A report kind not listed here leaves the layers unset.
            Select Case info.ReportSyurui
                Case ReportSyurui.DouhyouShinkokushoIro, ReportSyurui.JyusinnienkinHitugiIro
                    report.LayerSet("A,B")

                Case ReportSyurui.Color
                    report.LayerSet("A,B,E")

                Case ReportSyurui.Mono
                    report.LayerSet("A,B,F")

            End Select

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
        '***************************************************************************
        ' 消費税及び地方消費税の確定申告書（一般用）取得
        '***************************************************************************
        Dim komonsakiInfoData As New ShzKomonsakiInfoData
        komonsakiInfoData.Merge( _
                info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim shzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = _
            komonsakiInfoData.M_CmmKomonsakiInfo.Item(0)

        Dim shinkokushoIppanData As New Shz10PerShinkokushoIppanData
        shinkokushoIppanData.Merge( _
                info.Data.Tables("T_Shz10PerShinkokushoIppan"))
        Dim shz10PerShinkokushoIppanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = _
            shinkokushoIppanData.T_Shz10PerShinkokushoIppan.Item(0)

        '***************************************************************************
        ' 課税売上割合・控除対象仕入税額等の計算表（一般用）編集
        '***************************************************************************
        Dim fhyo21Data As New ShzVR030Fhyo2_1IppanData
        fhyo21Data.Merge( _
                info.Data.Tables("T_ShzVR030Fhyo2_1Ippan"))
        Dim shzVR030Fhyo2_1IppanRow As ShzVR030Fhyo2_1IppanData.T_ShzVR030Fhyo2_1IppanRow = fhyo21Data.T_ShzVR030Fhyo2_1Ippan.Item(0)

        '【課税期間】
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-ZI-", shz10PerShinkokushoIppanRow.NFromKazeiKikan)
        ShzReportCommon.SetFuhyoReportDateText(report, "KIKAN-IT-", shz10PerShinkokushoIppanRow.NToKazeiKikan)
        '【住所】【名称】
        Dim sName As String
        ' HojinKojinKbn True prints the representative's name and False the business name; in each
        ' case an override flag on the return row takes precedence over the client-info value.
        If shzKomonsakiInfoRow.HojinKojinKbn Then
            If shz10PerShinkokushoIppanRow.DaihyoshaNameKbn Then
                sName = shz10PerShinkokushoIppanRow.DaihyoshaName
            Else
                sName = shzKomonsakiInfoRow.DaihyoshaName
            End If
        Else
            If shz10PerShinkokushoIppanRow.YagoKbn Then
                sName = shz10PerShinkokushoIppanRow.Yago
            Else
                sName = shzKomonsakiInfoRow.KomonsakiName
            End If
        End If

        Dim enc As Encoding = Encoding.GetEncoding("Shift_Jis")
        ' The Shift_JIS byte length picks the target field. Full-width characters take two bytes,
        ' so a name of 18 full-width characters (36 bytes) goes to DAIHYO and one of 19 goes to
        ' DaihyoshaName.
        Dim byteCount As Integer = enc.GetByteCount(sName)

        If byteCount <= 36 Then
            report.Text("DAIHYO", sName)
        Else
            report.Text("DaihyoshaName", sName)
        End If

        '----------------------------------------
        With shzVR030Fhyo2_1IppanRow

            'カラムを手動で設定
            Dim columnList As New ArrayList
            ' Every column that starts with Fhyo and does not end in Kbn is printed into the
            ' report field of the same name.
            For Each column As DataColumn In .Table.Columns
                If column.ColumnName.StartsWith("Fhyo") AndAlso _
                            Not column.ColumnName.EndsWith("Kbn") Then
                    columnList.Add(column.ColumnName)
                End If
            Next

            Dim Fmt As String

            For Each columnName As String In columnList

                ' 4F switches to a pattern ending in a 0 placeholder when any of 1F to 3F is
                ' non-zero, so a zero total can still show a digit; otherwise it uses the all-#
                ' pattern of the other columns.
                If (columnName.Equals("Fhyo2_1Kingaku4F")) Then

                    If ( _
                       .Fhyo2_1Kingaku1F <> Decimal.Zero OrElse _
                       .Fhyo2_1Kingaku2F <> Decimal.Zero OrElse _
                       .Fhyo2_1Kingaku3F <> Decimal.Zero _
                        ) Then
                        Fmt = "##,###,###,###,##0"
                    Else
                        Fmt = "##,###,###,###,###"
                    End If

                    report.Text(columnName, Strings.RSetFormat( _
                        NullReplace.NDec(.Item(columnName)), Fmt, 19))
                ElseIf (columnName.Equals("Fhyo2_1Kingaku7F")) Then

                    ' 7F follows the same rule, driven by 5F and 6F.
                    If ( _
                       .Fhyo2_1Kingaku5F <> Decimal.Zero OrElse _
                       .Fhyo2_1Kingaku6F <> Decimal.Zero _
                        ) Then
                        Fmt = "##,###,###,###,##0"
                    Else
                        Fmt = "##,###,###,###,###"
                    End If

                    report.Text(columnName, Strings.RSetFormat( _
                       NullReplace.NDec(.Item(columnName)), Fmt, 19))
                Else

                    report.Text(columnName, Strings.RSetFormat( _
                        NullReplace.NDec(.Item(columnName)), "##,###,###,###,###", 19))

                End If

            Next

            ' A zero ratio leaves KazeiUriageRate blank; any other ratio is shown with two
            ' decimals, e.g. 95.5 as 95.50.
            If .KazeiUriageRate <> Decimal.Zero Then
                report.Text("KazeiUriageRate", _
                    Strings.RSetFormat(.KazeiUriageRate, "##0.00", 6))
            End If

        End With

        '個別対応方式
        With shzKomonsakiInfoRow
            ' The note is printed only when ShirekojoAnbunKbn is True and JunzuruWariai is
            ' non-zero, with the rate formatted to two decimals in width 5.
            If .ShirekojoAnbunKbn AndAlso .JunzuruWariai <> Decimal.Zero Then
                report.Text("Junzuruwariai", _
                    String.Format("※個別対応方式の計算は課税売上割合に準ずる割合（{0}%）を使用しています。", _
                    Strings.RSetFormat(.JunzuruWariai, "#0.00", 5)))
            End If
        End With

        '-----------------------------------------------------------------------------
        ' Disposeの実行
        '-----------------------------------------------------------------------------
        komonsakiInfoData.Dispose()
        komonsakiInfoData = Nothing

        shinkokushoIppanData.Dispose()
        shinkokushoIppanData = Nothing

        fhyo21Data.Dispose()
        fhyo21Data = Nothing

    End Sub
End Class
