' Fills one report form with the deduction-detail data held in the DataSet passed in, by
' overriding OutputEdit from EditBase. The DataSet is merged into four typed datasets, and only
' the first row of each table is read, apart from the repeating block at the end. The form is
' opened first, then its layers are chosen by report kind and colour setting and positions are
' set, all before any text or visibility is written; it is closed last. The six numbered marks
' depend on the client row, on its ShohizeiShoriHoho value, and on basic-info data fetched through
' a gateway loaded by name at run time. The repeating block writes one numbered set of slots per
' row of T_ShzMainKazeiShiire.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

Public Class ShzShireKojoMeisaiHojinOutputEdit
    Inherits EditBase

#Region " Override Method "

    ''' <summary>
    ''' Reads only the first row of each table it uses; when a table is empty, a new row stands in
    ''' so that the same writes still run. Any error is rethrown to the caller.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Try

            ' Each typed dataset below is filled by merging this same DataSet, so all of the
            ' values written to the form come from info.Data.
            Dim targetData As DataSet = info.Data

            '①納税地所轄税務署情報
            Dim komonsakiInfo As New ShzKomonsakiInfoData
            komonsakiInfo.Merge(targetData)

            '②仮受消費税額
            Dim shiireKojoInfo As New ShzShiireKojoHojinData
            shiireKojoInfo.Merge(targetData)

            Dim shzMainKazeiShiire As New ShzMainKazeiShiireData
            shzMainKazeiShiire.Merge(targetData)

            '③確定申告書（一般用）データセット
            Dim ippanData As New ShzShinkokushoIppanData
            ippanData.Merge(targetData)

            '帳票オープン
            report.FormOpen("CORZA05H", False)

            '白黒判別出力指示書種類で組み替える
            Select Case info.ReportSyurui
                ' Every layer list starts with A and B. The colour flag picks C for colour and D
                ' for monochrome, and the report kind adds E or F. Example: FutanShosi in
                ' monochrome gives "A,B,D,E". A kind not listed here leaves LayerSet uncalled.
                Case ReportSyurui.SyusyokuShosi, ReportSyurui.Tepureto   '出力対象：主書式
                    If ReportCommonInfo.Instance.Color = False Then    '白黒印刷
                        report.LayerSet("A,B,D")  'レイヤーの指定　(白黒)
                    Else                                               'カラー印刷
                        report.LayerSet("A,B,C")  'レイヤーの指定　(カラー)
                    End If
                Case ReportSyurui.FutanShosi    '付加者の控え
                    If ReportCommonInfo.Instance.Color = False Then    '白黒印刷
                        report.LayerSet("A,B,D,E")  'レイヤーの指定　(白黒)
                    Else                                               'カラー印刷
                        report.LayerSet("A,B,C,E")  'レイヤーの指定　(カラー)
                    End If
                Case ReportSyurui.ShoruiHozonyoSikaku    '書類保存用
                    If ReportCommonInfo.Instance.Color = False Then    '白黒印刷
                        report.LayerSet("A,B,D,F")  'レイヤーの指定　(白黒)
                    Else                                               'カラー印刷
                        report.LayerSet("A,B,C,F")  'レイヤーの指定　(カラー)
                    End If
            End Select

            ' Runs after LayerSet and before any Text or Visible call, with the same report and
            ' info.
            Call PositionSetting(report, info)

            ' With no client row, name and address are skipped and the numbered marks are hidden.
            ' The keys hidden here carry the same 1 to 3 suffix as those set below.
            If komonsakiInfo.M_CmmKomonsakiInfo.Count = 0 Then
                'データ数のない場合は申告税種を非表示
                report.Visible("Circlezeikomi1", False)
                report.Visible("Circlezeikomi2", False)
                report.Visible("Circlezeikomi3", False)
                report.Visible("Circlezeinuki1", False)
                report.Visible("Circlezeinuki2", False)
                report.Visible("Circlezeinuki3", False)
            Else
                ' Only the first client row is used, and any further rows are ignored.
                Dim m_CmmKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfo.M_CmmKomonsakiInfo(0)

                Dim tShzShinkokushoIppanRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow

                ' A row made by NewT_ShzShinkokushoIppanRow is not added to the table; it only
                ' lets the flag and field reads below run when the table is empty.
                If ippanData.T_ShzShinkokushoIppan.Count = 0 Then
                    tShzShinkokushoIppanRow = ippanData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
                Else
                    tShzShinkokushoIppanRow = ippanData.T_ShzShinkokushoIppan(0)
                End If

                '項目取得

                With m_CmmKomonsakiInfoRow
                    '名称（屋号または顧問先名）
                    If tShzShinkokushoIppanRow.YagoKbn = True Then
                        ' YagoKbn chooses between the Yago field of the ippan row and the client's
                        ' KomonsakiName.
                        report.Text("Name", NullReplace.NStr(tShzShinkokushoIppanRow("Yago")))
                    Else
                        report.Text("Name", NullReplace.NStr(!KomonsakiName))
                    End If
                    '住所（納税地住所または顧問先住所）
                    Dim strAddress As String = NullReplace.NStr(!Address1) & NullReplace.NStr(!Address2)
                    ' Both addresses are joined from their two parts before NozeichiAddressKbn
                    ' picks one, and the chosen text is passed through ShzCommon.LeftB with 80 as
                    ' the limit.
                    Dim strAddress2 As String = NullReplace.NStr(tShzShinkokushoIppanRow("NozeichiAddress1")) & NullReplace.NStr(tShzShinkokushoIppanRow("NozeichiAddress2"))
                    If tShzShinkokushoIppanRow.NozeichiAddressKbn = True Then
                        report.Text("Address", ShzCommon.LeftB(strAddress2, 80))
                    Else
                        report.Text("Address", ShzCommon.LeftB(strAddress, 80))
                    End If

                    ' The lookup receives a context built by Copy2NewUserContext from UserContext,
                    ' not UserContext itself. If it returns Nothing, the marks are decided by
                    ' ShohizeiShoriHoho alone.
                    Dim newUsercont As UserContextData = FormController.Instance.Copy2NewUserContext(UserContext)
                    newUsercont = (New ServiceGateway.FwkKomonsakiUtilLogicGW).GetSubSystemUserContextbyJigyoNendoisMatch(newUsercont, "Zai")
                    If IsNothing(newUsercont) Then
                        ' The values "1" and "2" show the zeikomi marks and hide the zeinuki
                        ' marks; any other value, including an empty one, does the reverse, so
                        ' exactly one group of three is visible.
                        If NullReplace.NStr(!ShohizeiShoriHoho) = "1" OrElse NullReplace.NStr(!ShohizeiShoriHoho) = "2" Then
                            '申告税種は消費税及び地方消費税
                            report.Visible("Circlezeikomi1", True)
                            report.Visible("Circlezeikomi2", True)
                            report.Visible("Circlezeikomi3", True)
                            report.Visible("Circlezeinuki1", False)
                            report.Visible("Circlezeinuki2", False)
                            report.Visible("Circlezeinuki3", False)
                        Else
                            '申告税種は指定なしか地方消費税のみの場合は非表示
                            report.Visible("Circlezeikomi1", False)
                            report.Visible("Circlezeikomi2", False)
                            report.Visible("Circlezeikomi3", False)
                            report.Visible("Circlezeinuki1", True)
                            report.Visible("Circlezeinuki2", True)
                            report.Visible("Circlezeinuki3", True)
                        End If
                    Else
                        ' The gateway is created from an assembly and type name at run time, and
                        ' GetBasicInfoData is invoked by name with the new context. Neither is
                        ' checked at compile time, and the result is used only as a plain DataSet.
                        Dim gw As Object = InstanceUtil.CreateInstance("Zai.Fw.UI.ServiceGateway.dll", "ZaiFwBasicInfoLogicGW", New Object() {})
                        Dim otherds As DataSet = InstanceUtil.ExcuteInstanceMethod(gw, "GetBasicInfoData", New Object() {newUsercont})


                        ' Unlike the branch with no context, a missing or empty result here hides
                        ' all six marks. Only the first row of the first table is read below.
                        If IsNothing(otherds) OrElse _
                               otherds.Tables.Count = 0 OrElse _
                                   otherds.Tables(0).Rows.Count = 0 Then
                            '申告税種は指定なしか地方消費税のみの場合は非表示
                            report.Visible("Circlezeikomi1", False)
                            report.Visible("Circlezeikomi2", False)
                            report.Visible("Circlezeikomi3", False)
                            report.Visible("Circlezeinuki1", False)
                            report.Visible("Circlezeinuki2", False)
                            report.Visible("Circlezeinuki3", False)
                        Else
                            '口座振替依頼をする選択者が取得されたときのみ'1($)',"2($)"をｾｯﾄする()
                            If (NullReplace.NStr(!ShohizeiShoriHoho) = "1" OrElse NullReplace.NStr(!ShohizeiShoriHoho) = "2") AndAlso _
                               NullReplace.NStr(otherds.Tables(0).Rows(0).Item("DirectDebitKbn")) = "0" Then
                                '申告税種は消費税及び地方消費税
                                report.Visible("Circlezeikomi1", True)
                                report.Visible("Circlezeikomi2", True)
                                report.Visible("Circlezeikomi3", True)
                                report.Visible("Circlezeinuki1", False)
                                report.Visible("Circlezeinuki2", False)
                                report.Visible("Circlezeinuki3", False)
                            Else
                                '申告税種は指定なしか地方消費税のみの場合は非表示
                                report.Visible("Circlezeikomi1", False)
                                report.Visible("Circlezeikomi2", False)
                                report.Visible("Circlezeikomi3", False)
                                report.Visible("Circlezeinuki1", True)
                                report.Visible("Circlezeinuki2", True)
                                report.Visible("Circlezeinuki3", True)
                            End If
                        End If
                    End If
                End With
            End If


            '②
            Dim row As ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow
            ' As with the ippan row, an empty table gives a detached new row, so every field write
            ' below still runs.
            If shiireKojoInfo.T_ShzShiireKojoHojin.Count = 0 Then
                row = shiireKojoInfo.T_ShzShiireKojoHojin.NewT_ShzShiireKojoHojinRow
            Else
                row = shiireKojoInfo.T_ShzShiireKojoHojin(0)
            End If

            With row
                '額
                report.Text("ShiireKojo1Iran", Format(NullReplace.NDec(!ShiireKojo1Iran), "##,###,###,###,###"))
                report.Text("ShiireKojo1Roran", Format(NullReplace.NDec(!ShiireKojo1Roran), "##,###,###,###,###"))
                '計
                If NullReplace.NDec(!ShiireKojo1Iran) = 0 AndAlso NullReplace.NDec(!ShiireKojo1Roran) = 0 Then
                    ' The total is blank only when both amounts are zero. Otherwise the stored
                    ' ShiireKojo1Kojotaisho is written rather than a sum computed here, and the
                    ' trailing 0 in its pattern prints a stored zero as "0". Example: Iran 0 and
                    ' Roran 500 with a stored total of 0 prints "0".
                    report.Text("ShiireKojo1Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo1Kojotaisho", Format(NullReplace.NDec(!ShiireKojo1Kojotaisho), "##,###,###,###,##0"))
                End If

                '額
                report.Text("ShiireKojo2Iran", Format(NullReplace.NDec(!ShiireKojo2Iran), "##,###,###,###,###"))
                ' Groups 2, 3, 4, 6 and 7 repeat the blank-or-stored rule of group 1.
                report.Text("ShiireKojo2Roran", Format(NullReplace.NDec(!ShiireKojo2Roran), "##,###,###,###,###"))
                '計
                If NullReplace.NDec(!ShiireKojo2Iran) = 0 AndAlso NullReplace.NDec(!ShiireKojo2Roran) = 0 Then
                    report.Text("ShiireKojo2Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo2Kojotaisho", Format(NullReplace.NDec(!ShiireKojo2Kojotaisho), "##,###,###,###,##0"))
                End If

                '額
                report.Text("ShiireKojo3Iran", Format(NullReplace.NDec(!ShiireKojo3Iran), "##,###,###,###,###"))
                report.Text("ShiireKojo3Roran", Format(NullReplace.NDec(!ShiireKojo3Roran), "##,###,###,###,###"))
                '計
                If NullReplace.NDec(!ShiireKojo3Iran) = 0 AndAlso NullReplace.NDec(!ShiireKojo3Roran) = 0 Then
                    report.Text("ShiireKojo3Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo3Kojotaisho", Format(NullReplace.NDec(!ShiireKojo3Kojotaisho), "##,###,###,###,##0"))
                End If

                '額
                report.Text("ShiireKojo4Iran", Format(NullReplace.NDec(!ShiireKojo4Iran), "##,###,###,###,###"))
                report.Text("ShiireKojo4Roran", Format(NullReplace.NDec(!ShiireKojo4Roran), "##,###,###,###,###"))
                '計
                If NullReplace.NDec(!ShiireKojo4Iran) = 0 AndAlso NullReplace.NDec(!ShiireKojo4Roran) = 0 Then
                    report.Text("ShiireKojo4Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo4Kojotaisho", Format(NullReplace.NDec(!ShiireKojo4Kojotaisho), "##,###,###,###,##0"))
                End If

                '課税貨物に係る消費税額の計
                If NullReplace.NDec(!ShiireKojo1Kojotaisho) = 0 AndAlso NullReplace.NDec(!ShiireKojo2Kojotaisho) = 0 AndAlso NullReplace.NDec(!ShiireKojo3Kojotaisho) = 0 AndAlso NullReplace.NDec(!ShiireKojo4Kojotaisho) = 0 Then
                    ' Total 5 is blanked by the stored totals 1 to 4, not by their amounts, so an
                    ' amount with a zero stored total still blanks it.
                    report.Text("ShiireKojo5Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo5Kojotaisho", Format(NullReplace.NDec(!ShiireKojo5Kojotaisho), "##,###,###,###,##0"))
                End If

                '額
                report.Text("ShiireKojo6Iran", Format(NullReplace.NDec(!ShiireKojo6Iran), "##,###,###,###,###"))
                report.Text("ShiireKojo6Roran", Format(NullReplace.NDec(!ShiireKojo6Roran), "##,###,###,###,###"))
                '計
                If NullReplace.NDec(!ShiireKojo6Iran) = 0 AndAlso NullReplace.NDec(!ShiireKojo6Roran) = 0 Then
                    report.Text("ShiireKojo6Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo6Kojotaisho", Format(NullReplace.NDec(!ShiireKojo6Kojotaisho), "##,###,###,###,##0"))
                End If

                '額
                report.Text("ShiireKojo7Iran", Format(NullReplace.NDec(!ShiireKojo7Iran), "##,###,###,###,###"))
                report.Text("ShiireKojo7Roran", Format(NullReplace.NDec(!ShiireKojo7Roran), "##,###,###,###,###"))
                '計
                If NullReplace.NDec(!ShiireKojo7Iran) = 0 AndAlso NullReplace.NDec(!ShiireKojo7Roran) = 0 Then
                    report.Text("ShiireKojo7Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo7Kojotaisho", Format(NullReplace.NDec(!ShiireKojo7Kojotaisho), "##,###,###,###,##0"))
                End If

                '課税貨物に係る地方消費税額の計
                If NullReplace.NDec(!ShiireKojo6Kojotaisho) = 0 AndAlso NullReplace.NDec(!ShiireKojo7Kojotaisho) = 0 Then
                    ' Total 8 depends only on the stored totals 6 and 7.
                    report.Text("ShiireKojo8Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo8Kojotaisho", Format(NullReplace.NDec(!ShiireKojo8Kojotaisho), "##,###,###,###,##0"))
                End If

                '仮払消費税額等の合計額
                If NullReplace.NDec(!ShiireKojo1Kojotaisho) = 0 AndAlso NullReplace.NDec(!ShiireKojo2Kojotaisho) = 0 AndAlso _
                   NullReplace.NDec(!ShiireKojo3Kojotaisho) = 0 AndAlso NullReplace.NDec(!ShiireKojo4Kojotaisho) = 0 AndAlso _
                   NullReplace.NDec(!ShiireKojo5Kojotaisho) = 0 AndAlso NullReplace.NDec(!ShiireKojo6Kojotaisho) = 0 AndAlso _
                   NullReplace.NDec(!ShiireKojo7Kojotaisho) = 0 AndAlso NullReplace.NDec(!ShiireKojo8Kojotaisho) = 0 Then
                    ' Total 9 is blank only when totals 1 to 8 are all zero; a single nonzero
                    ' stored total makes total 9 print as stored.
                    report.Text("ShiireKojo9Kojotaisho", String.Empty)
                Else
                    report.Text("ShiireKojo9Kojotaisho", Format(NullReplace.NDec(!ShiireKojo9Kojotaisho), "##,###,###,###,##0"))
                End If


                ' These two marks follow their flags directly, with no text attached.
                report.Visible("SetsubiKbn", NullReplace.NBool(!SetsubiKbn))
                report.Visible("YushutsuKbn", NullReplace.NBool(!YushutsuKbn))

                ' The Other text is written only when OtherKbn is set; otherwise it is cleared, so
                ' no text shows without its mark.
                If NullReplace.NBool(!OtherKbn) Then
                    report.Visible("OtherKbn", True)
                    report.Text("Other", .Other)
                Else
                    report.Visible("OtherKbn", False)
                    report.Text("Other", String.Empty)
                End If
            End With


            ''Ver2004対応　ここから''
            Dim japanesedateStr As DateUtil = New DateUtil
            Dim japaneseEra As JapaneseEra
            ' Each row fills slots whose names carry a 1-based index, so row 0 writes
            ' "ShisanShurui(1)". The loop writes as many indexed slot sets as the table has rows.
            Dim cnt As Integer = shzMainKazeiShiire.T_ShzMainKazeiShiire.Count
            With shzMainKazeiShiire.T_ShzMainKazeiShiire
                For i As Integer = 1 To cnt
                    report.Text("ShisanShurui(" & i & ")", NullReplace.NStr(.Item(i - 1)("ShisanShurui")))
                    ' This pattern also has no trailing 0, so a zero price leaves the slot blank.
                    report.Text("ShutokuKakaku(" & i & ")", Format(NullReplace.NDec(.Item(i - 1)("ShutokuKakaku")), "#,###,###,###,###"))
                    report.Text("TorihikisakiName(" & i & ")", NullReplace.NStr(.Item(i - 1)("TorihikisakiName")))
                    report.Text("TorihikisakiAddress(" & i & ")", NullReplace.NStr(.Item(i - 1)("TorihikisakiAddress")))

                    ' A null date clears all four date parts. Otherwise ToJapaneseEra splits the
                    ' date into era, year string, month and day, and the "##" pattern drops
                    ' leading zeros, so month 4 prints as "4".
                    If .Item(i - 1).IsShutokuDateNull Then
                        report.Text("ShutokuDategg(" & i & ")", String.Empty)
                        report.Text("ShutokuDateyy(" & i & ")", String.Empty)
                        report.Text("ShutokuDatemm(" & i & ")", String.Empty)
                        report.Text("ShutokuDatedd(" & i & ")", String.Empty)
                    Else
                        If Not .Item(i - 1).IsShutokuDateNull Then
                            japaneseEra = japanesedateStr.ToJapaneseEra(CDate(.Item(i - 1)("ShutokuDate")))
                            report.Text("ShutokuDategg(" & i & ")", japaneseEra.Era)
                            report.Text("ShutokuDateyy(" & i & ")", japaneseEra.YearString)
                            report.Text("ShutokuDatemm(" & i & ")", Format(japaneseEra.Month, "##"))
                            report.Text("ShutokuDatedd(" & i & ")", Format(japaneseEra.Day, "##"))
                        End If
                    End If
                Next
            End With

            ''Ver2004対応　ここまで''

            report.FormClose()

        Catch ex As Exception
            ' Any exception from the steps above skips FormClose and passes to the caller.
            Throw (ex)
        End Try

    End Sub

#End Region

End Class
