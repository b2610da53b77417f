Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' Report edit class whose only work is the OutputEdit override; it reads nothing from the instance
''' except UserContext and the inherited PositionSetting.
''' </summary>
Public Class ShzShireKojoMeisaiOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Value of NozeichiAddressInyoMotoKbn that selects the address built from DaihyoshaAddress1
    ''' and DaihyoshaAddress2 of the komonsaki row.
    ''' </summary>
    Private Const NozeichiAddressInyoMotoKbnNozei As String = "0"
    ''' <summary>
    ''' Value of NozeichiAddressInyoMotoKbn that selects the address built from Address1 and
    ''' Address2 of the komonsaki row.
    ''' </summary>
    Private Const NozeichiAddressInyoMotoKbnJigyo As String = "1"

    ''' <summary>
    ''' Writes every field of the form from info.Data. The report kind in info chooses the layers,
    ''' and the same Report instance is handed to PositionSetting before any text is written.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem)

        ' Every typed dataset below merges this same DataSet. A table that ds does not contain
        ' leaves the matching typed table with zero rows, and the Count checks later in the method
        ' handle that case.
        Dim ds As DataSet = info.Data

        Dim zaiKomonsakiinfo As New ShzKomonsakiInfoData
        zaiKomonsakiinfo.Merge(ds)

        Dim zaiKomonsakimasterRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

        Dim ippanData As New ShzShinkokushoIppanData
        ippanData.Merge(ds)

        Dim ippanRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow = Nothing

        Dim kaniData As New ShzShinkokushoKaniData
        kaniData.Merge(ds)

        Dim shiireKojoData As New ShzShiireKojoData
        shiireKojoData.Merge(ds)


        Dim kaniRow As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow

        Dim shisaniData As New ShzShisanJokyoData
        shisaniData.Merge(ds)

        ' The form must be open before LayerSet, Visible and Text are called on it. FormClose at
        ' the end of the method pairs with this call.
        Report.FormOpen("CORZA05K", False)
        ' Layers A and B are always set. D is added for monochrome output and C for colour output.
        ' Simple adds E and SimpleKessan adds F, while General and GeneralKessan add neither. Any
        ' other report kind sets no layers at all.
        Select Case info.ReportSyurui
            Case Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.General, Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.GeneralKessan
                If ReportCommonInfo.Instance.Color = False Then
                    Report.LayerSet("A,B,D")
                Else
                    Report.LayerSet("A,B,C")
                End If
            Case Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.Simple
                If ReportCommonInfo.Instance.Color = False Then
                    Report.LayerSet("A,B,D,E")
                Else
                    Report.LayerSet("A,B,C,E")
                End If
            Case Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.SimpleKessan
                If ReportCommonInfo.Instance.Color = False Then
                    Report.LayerSet("A,B,D,F")
                Else
                    Report.LayerSet("A,B,C,F")
                End If
        End Select

        ' Runs after the layers are chosen and before any field is filled, with the same report
        ' and info objects.
        PositionSetting(Report, info)

        'タイトル部 (左上)
        If zaiKomonsakiinfo.M_CmmKomonsakiInfo.Count = 0 Then
            ' With no komonsaki row, both circles are hidden and the name and address are never
            ' written. ippanRow also stays Nothing here, which sends the era choice at the end of
            ' the method to FromJigyoNendo.
            Report.Visible("Circlezeikomi", False)
            Report.Visible("Circlezeinuki", False)
        Else
            zaiKomonsakimasterRow = zaiKomonsakiinfo.M_CmmKomonsakiInfo(0)

            If ippanData.T_ShzShinkokushoIppan.Count = 0 Then
                ' A new unattached row is used when the ippan table is empty, so ippanRow is never
                ' Nothing once a komonsaki row exists.
                ippanRow = ippanData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
            Else
                ippanRow = ippanData.T_ShzShinkokushoIppan(0)
            End If

            If kaniData.T_ShzShinkokushoKani.Count = 0 Then
                kaniRow = kaniData.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
            Else
                kaniRow = kaniData.T_ShzShinkokushoKani(0)
            End If

            Dim zaiKomonsakiRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = zaiKomonsakimasterRow

            '代表者名                                                            
            If ippanData.T_ShzShinkokushoIppan.Count Then
                ' This code runs only when the ippan table has rows, because the Count test above
                ' is read as True when it is nonzero. The new row made for an empty table
                ' therefore never supplies the name or the address. DaihyoshaNameKbn True prints
                ' the name from the ippan row; False prints the komonsaki row's DaihyoshaName.
                If ippanRow.DaihyoshaNameKbn = True Then
                    Report.Text("Name", ShzNullReplace.NStr(ippanRow("DaihyoshaName")))
                Else
                    Report.Text("Name", ShzNullReplace.NStr(zaiKomonsakiRow("DaihyoshaName")))
                End If

                '住所                                                                
                Dim YogyoAd As String = ShzNullReplace.NStr(zaiKomonsakiRow("DaihyoshaAddress1")) & ShzNullReplace.NStr(zaiKomonsakiRow("DaihyoshaAddress2"))
                Dim KomonsakiAd As String = ShzNullReplace.NStr(zaiKomonsakiRow("Address1")) & ShzNullReplace.NStr(zaiKomonsakiRow("Address2"))

                ' Manually entered address on the ippan row, formed by joining its two parts with
                ' no separator.
                Dim Ad As String = ippanRow.NozeichiAddress1 & ippanRow.NozeichiAddress2


                ' Address source by priority: NozeichiAddressKbn True uses the manual address;
                ' otherwise InyoMotoKbn "0" uses the daihyosha address and "1" uses the komonsaki
                ' address. Any other InyoMotoKbn value leaves Address unwritten. Each choice is
                ' cut with ShzCommon.LeftB at a limit of 80.
                If ippanRow.NozeichiAddressKbn = True Then
                    Report.Text("Address", ShzCommon.LeftB(Ad, 80))
                ElseIf ippanRow.NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then
                    Report.Text("Address", ShzCommon.LeftB(YogyoAd, 80))
                ElseIf ippanRow.NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then
                    Report.Text("Address", ShzCommon.LeftB(KomonsakiAd, 80))
                End If
            End If

            '--------T_ShzShinkokushoIppanが、Zaimhの場合-------------
            Dim UserContextZaimh As UserContextData

            ' The subsystem lookup is given the context returned by Copy2NewUserContext, not
            ' UserContext itself.
            UserContextZaimh = FormController.Instance.Copy2NewUserContext(UserContext)

            '財務との連携用Info
            UserContextZaimh = New Jalnorex.Ixvorio.Framework.UI.ServiceGateway.FwkKomonsakiUtilLogicGW().GetSubSystemUserContextbyJigyoNendoisMatch(UserContextZaimh, "Zai")


            ' A Nothing result means no Zai context matched, so the circle is decided from
            ' ShohizeiShoriHoho alone. A value of "1" or "2" shows Circlezeikomi, and any other
            ' value, including an empty one, shows Circlezeinuki.
            If IsNothing(UserContextZaimh) Then
                If ShzNullReplace.NStr(zaiKomonsakiRow("ShohizeiShoriHoho")) = "1" OrElse ShzNullReplace.NStr(zaiKomonsakiRow("ShohizeiShoriHoho")) = "2" Then
                    Report.Visible("Circlezeikomi", True)
                    Report.Visible("Circlezeinuki", False)
                Else
                    Report.Visible("Circlezeikomi", False)
                    Report.Visible("Circlezeinuki", True)
                End If
            Else
                '財務から、給付情報を取得
                Dim hostzaim As Object = InstanceUtil.CreateInstance("Zai.Fw.UI.ServiceGateway.dll", "ZaiFwBasicInfoLogicGW")
                Dim dsKifu As DataSet = InstanceUtil.ExcuteInstanceMethod(hostzaim, "GetBasicInfoData", UserContextZaimh)

                ' If no table or no row comes back, both circles are hidden. Apart from a missing
                ' komonsaki row, this is the only case in which neither circle is shown.
                If IsNothing(dsKifu) OrElse dsKifu.Tables.Count = 0 OrElse dsKifu.Tables(0).Rows.Count = 0 Then
                    Report.Visible("Circlezeikomi", False)
                    Report.Visible("Circlezeinuki", False)
                Else
                    ' Circlezeikomi needs both ShohizeiShoriHoho "1" or "2" and DirectDebitKbn "0"
                    ' in the first Zai row. For example, Hoho "2" with DirectDebitKbn "1" shows
                    ' Circlezeinuki, and so does Hoho "3" with any DirectDebitKbn.
                    If ShzNullReplace.NStr(zaiKomonsakiRow("ShohizeiShoriHoho")) = "1" OrElse ShzNullReplace.NStr(zaiKomonsakiRow("ShohizeiShoriHoho")) = "2" Then
                        If NullReplace.NStr(dsKifu.Tables(0).Rows(0)("DirectDebitKbn")) = "0" Then
                            Report.Visible("Circlezeikomi", True)
                            Report.Visible("Circlezeinuki", False)
                        Else
                            Report.Visible("Circlezeikomi", False)
                            Report.Visible("Circlezeinuki", True)
                        End If
                    Else
                        Report.Visible("Circlezeikomi", False)
                        Report.Visible("Circlezeinuki", True)
                    End If
                End If
            End If

        End If

        'ボックス内金額部
        Dim shiireKojoRow As ShzShiireKojoData.T_ShzShiireKojoRow

        If shiireKojoData.T_ShzShiireKojo.Count = 0 Then
            ' An empty deduction table still produces a full set of field writes through this new
            ' row, so every cell is set on each run.
            shiireKojoRow = shiireKojoData.T_ShzShiireKojo.NewT_ShzShiireKojoRow
        Else
            shiireKojoRow = shiireKojoData.T_ShzShiireKojo(0)
        End If

        With shiireKojoRow
            ' A pattern made only of # digits formats zero as an empty string, so a zero amount
            ' leaves its cell blank. For example, 1234567 prints as "1,234,567" and 0 prints as
            ' "".
            Report.Text("ShiireKojo1Iran", Format(ShzNullReplace.NDec(!ShiireKojo1Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo1Roran", Format(ShzNullReplace.NDec(!ShiireKojo1Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo1Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo1Roran) = 0 Then
                Report.Text("ShiireKojo1Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo1Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo1Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo2Iran", Format(ShzNullReplace.NDec(!ShiireKojo2Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo2Roran", Format(ShzNullReplace.NDec(!ShiireKojo2Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo2Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo2Roran) = 0 Then
                Report.Text("ShiireKojo2Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo2Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo2Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo3Iran", Format(ShzNullReplace.NDec(!ShiireKojo3Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo3Roran", Format(ShzNullReplace.NDec(!ShiireKojo3Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo3Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo3Roran) = 0 Then
                Report.Text("ShiireKojo3Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo3Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo3Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo4Iran", Format(ShzNullReplace.NDec(!ShiireKojo4Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo4Roran", Format(ShzNullReplace.NDec(!ShiireKojo4Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo4Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo4Roran) = 0 Then
                Report.Text("ShiireKojo4Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo4Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo4Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo5Iran", Format(ShzNullReplace.NDec(!ShiireKojo5Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo5Roran", Format(ShzNullReplace.NDec(!ShiireKojo5Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo5Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo5Roran) = 0 Then
                Report.Text("ShiireKojo5Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo5Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo5Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo6Iran", Format(ShzNullReplace.NDec(!ShiireKojo6Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo6Roran", Format(ShzNullReplace.NDec(!ShiireKojo6Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo6Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo6Roran) = 0 Then
                Report.Text("ShiireKojo6Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo6Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo6Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo7Iran", Format(ShzNullReplace.NDec(!ShiireKojo7Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo7Roran", Format(ShzNullReplace.NDec(!ShiireKojo7Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo7Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo7Roran) = 0 Then
                Report.Text("ShiireKojo7Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo7Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo7Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShotokuName", ShzNullReplace.NStr(!ShiireKojoShotokuName))

            Report.Text("ShiireKojo8Iran", Format(ShzNullReplace.NDec(!ShiireKojo8Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo8Roran", Format(ShzNullReplace.NDec(!ShiireKojo8Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo8Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo8Roran) = 0 Then
                Report.Text("ShiireKojo8Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo8Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo8Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo9Iran", Format(ShzNullReplace.NDec(!ShiireKojo9Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo9Roran", Format(ShzNullReplace.NDec(!ShiireKojo9Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo9Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo9Roran) = 0 Then
                Report.Text("ShiireKojo9Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo9Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo9Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo10Iran", Format(ShzNullReplace.NDec(!ShiireKojo10Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo10Roran", Format(ShzNullReplace.NDec(!ShiireKojo10Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo10Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo10Roran) = 0 Then
                Report.Text("ShiireKojo10Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo10Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo10Kazeishiire), "##,###,###,###,##0"))
            End If

            Report.Text("ShiireKojo11Iran", Format(ShzNullReplace.NDec(!ShiireKojo11Iran), "##,###,###,###,###"))
            Report.Text("ShiireKojo11Roran", Format(ShzNullReplace.NDec(!ShiireKojo11Roran), "##,###,###,###,###"))
            If ShzNullReplace.NDec(!ShiireKojo11Iran) = 0 AndAlso ShzNullReplace.NDec(!ShiireKojo11Roran) = 0 Then
                Report.Text("ShiireKojo11Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo11Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo11Kazeishiire), "##,###,###,###,##0"))
            End If

            If ShzNullReplace.NDec(!ShiireKojo1Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo2Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo3Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo4Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo5Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo6Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo7Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo8Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo9Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo10Kazeishiire) = 0 AndAlso _
                ShzNullReplace.NDec(!ShiireKojo11Kazeishiire) = 0 Then
                Report.Text("ShiireKojo12Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo12Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo12Kazeishiire), "##,###,###,###,##0"))
            End If
            If ShzNullReplace.NDec(!ShiireKojo12Kazeishiire) = 0 Then
                Report.Text("ShiireKojo13Kazeishiire", String.Empty)
            Else
                Report.Text("ShiireKojo13Kazeishiire", Format(ShzNullReplace.NDec(!ShiireKojo13Kazeishiire), "##,###,###,###,##0"))
            End If
            ' Each tick mark's visibility follows its flag through NBool, so a blank flag on a new
            ' row is tested the same way as a stored one.
            If ShzNullReplace.NBool(!KoteiShisanKbn) Then
                Report.Visible("KoteiShisanKbn", True)
            Else
                Report.Visible("KoteiShisanKbn", False)
            End If

            If ShzNullReplace.NBool(!ShiireKinKbn) Then
                Report.Visible("ShiireKinKbn", True)
            Else
                Report.Visible("ShiireKinKbn", False)
            End If

            ' The Other text is written only when its box is ticked. Otherwise it is set to empty,
            ' so the text never appears without the tick.
            If ShzNullReplace.NBool(!OtherKbn) Then
                Report.Visible("OtherKbn", True)
                Report.Text("Other", .Other)
            Else
                Report.Visible("OtherKbn", False)
                Report.Text("Other", String.Empty)
            End If

            ' Special circumstances text is written on every run, including from a new row.
            Report.Text("TokushuJijo", ShzNullReplace.NStr(!TokushuJijo))
        End With

        Dim dateUtil As New DateUtil
        Dim zaiJapaneseEra As JapaneseEra

        ' Row count of the asset table. shisanjokyoRow below holds the table itself, and rows are
        ' read from it by index.
        Dim shisanjokyo As Integer = shisaniData.T_ShzShisanJokyo.Count
        Dim shisanjokyoRow As ShzShisanJokyoData.T_ShzShisanJokyoDataTable = shisaniData.T_ShzShisanJokyo

        For i As Integer = 1 To shisanjokyo

            ' The guard tests i, so at most the first four asset rows are printed; one to four
            ' rows print in full.
            If i > 4 Then
                Exit For
            End If

            ' Field names use the 1-based i while table rows are 0-based. For example, i = 3 reads
            ' row 2 into "ShisanShurui(3)".
            Report.Text("ShisanShurui(" & i & ")", ShzNullReplace.NStr(shisanjokyoRow(i - 1)("ShisanShurui")))
            ' The acquisition price uses a pattern of only # digits, so a zero price prints blank.
            Report.Text("ShutokuKakaku(" & i & ")", Format(ShzNullReplace.NDec(shisanjokyoRow(i - 1)("ShutokuKakaku")), "#,###,###,###,###"))
            Report.Text("TorihikisakiName(" & i & ")", ShzNullReplace.NStr(shisanjokyoRow(i - 1)("TorihikisakiName")))
            Report.Text("TorihikisakiAddress(" & i & ")", ShzNullReplace.NStr(shisanjokyoRow(i - 1)("TorihikisakiAddress")))

            ' A null acquisition date blanks all four date parts, so no era or part of a date is
            ' printed for that row.
            If shisanjokyoRow(i - 1).IsShutokuDateNull Then
                ''ND出力
                Report.Text("ShutokuDategg(" & i & ")", String.Empty)
                Report.Text("ShutokuDateyy(" & i & ")", String.Empty)
                Report.Text("ShutokuDatemm(" & i & ")", String.Empty)
                Report.Text("ShutokuDatedd(" & i & ")", String.Empty)

            ElseIf shisanjokyoRow(i - 1).IsShutokuDateNull = False Then
                ''有出力

                zaiJapaneseEra = dateUtil.ToJapaneseEra(shisanjokyoRow(i - 1)("ShutokuDate"))
                ' The date is split into era, year, month and day parts. The "##" pattern prints
                ' month and day without a leading zero; for example, month 5 prints as "5".
                Report.Text("ShutokuDategg(" & i & ")", zaiJapaneseEra.Era)
                Report.Text("ShutokuDateyy(" & i & ")", zaiJapaneseEra.YearString)
                Report.Text("ShutokuDatemm(" & i & ")", Format(zaiJapaneseEra.Month, "##"))
                Report.Text("ShutokuDatedd(" & i & ")", Format(zaiJapaneseEra.Day, "##"))

            End If

        Next

        ''安全対策（手入力がある場合はそれを優先して出力）
        If ippanRow IsNot Nothing AndAlso IsDate(ippanRow.NFromKazeiKikan) = True Then
            ' The ippan row's FromKazeiKikan is used only when ippanRow exists and NFromKazeiKikan
            ' passes IsDate. ippanRow is Nothing whenever the komonsaki table was empty.
            zaiJapaneseEra = dateUtil.ToJapaneseEra(ippanRow.FromKazeiKikan)
        Else
            ' Fallback start date is taken from the komonsaki on the current UserContext.
            zaiJapaneseEra = dateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
        End If

        ' Era and Nenbun both come from the one date chosen above, so they always match each
        ' other.
        Report.Text("Era", zaiJapaneseEra.Era)
        Report.Text("Nenbun", zaiJapaneseEra.YearString)

        ' Closes the form opened at the start of the method; no field may be written after this
        ' call.
        Report.FormClose()

    End Sub

End Class
