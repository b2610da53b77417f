' Picks a form template and a layer list for the report, opens that form, fills it and closes it
' again. OutputEdit chooses the form from ShinkokushoYoshikiKbn, the client row's HojinKojinKbn
' and KazeiKbn, the print mode and, for "5", the per-return ShinkokushoYoshiki2Kbn. It then calls
' PositionSetting and EditDataSet between FormOpen and FormClose. EditDataSet writes the Nozeichi,
' Yago, Daihyosha, period, ShinkokushoKbn and Kingaku values into named report fields. Each value
' comes from the per-return row when that row's own flag is set, and from the client row
' otherwise. Both methods read row 0 of every table they use from info.Data, so each of those
' tables must hold at least one row.
Imports System.Collections.Generic
Imports System.Linq
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
'''  課税標準額等の内訳書　出力編集
''' </summary>
Public Class Shz10PerKazeihyojunOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' 法人区分用に使用されているプロパティ
    ''' </summary>
    Private Property IsHojin As Boolean = False

    Private Const Reiwa2Kaisei = "0"
    Private Const Reiwa4Kaisei = "1"

    ''' <summary>
    ''' 出力編集処理
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(report As Engine.EngineBase, info As Engine.OutputInfoItem)
        Dim FormName As String
        Dim LayerName As String

        ' Each typed dataset merges the matching table from info.Data, and row 0 is taken by
        ' index, which throws when the table is empty.
        Dim KomonsakiInfoData As New ShzKomonsakiInfoData
        KomonsakiInfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim KomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = KomonsakiInfoData.M_CmmKomonsakiInfo(0)

        Dim BaseData As New ShzBaseData
        BaseData.Merge(info.Data.Tables("T_ShzBase"))
        Dim ShinkokushoIppanData As New Shz10PerShinkokushoIppanData
        Dim ShinkokushoIppanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
        Dim ShinkokushoKaniData As New Shz10PerShinkokushoKaniData
        Dim ShinkokushoKaniRow As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow

        ' The Ippan and Kani rows are loaded only for ShinkokushoYoshikiKbn "4" or "5"; for other
        ' values they stay Nothing. Every later read of them sits inside a "4"/"5" test, so the
        ' other cases never touch them.
        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") OrElse BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
            ShinkokushoIppanData.Merge(info.Data.Tables(ShinkokushoIppanData.T_Shz10PerShinkokushoIppan.TableName))
            ShinkokushoIppanRow = ShinkokushoIppanData.T_Shz10PerShinkokushoIppan(0)
            ShinkokushoKaniData.Merge(info.Data.Tables(ShinkokushoKaniData.T_Shz10PerShinkokushoKani.TableName))
            ShinkokushoKaniRow = ShinkokushoKaniData.T_Shz10PerShinkokushoKani(0)

        End If

        ' The flag is read from the untyped table through NBool and then inverted, so IsHojin is
        ' True exactly when HojinKojinKbn is False.
        Me.IsHojin = Not Framework.Library.NullReplace.NBool(info.Data.Tables("M_CmmKomonsakiInfo").Rows(0)("HojinKojinKbn"))

        ' Both names start empty. When PrintSyurui is neither Print nor Gateway and Etax is off,
        ' no branch below assigns them, and FormOpen and LayerSet receive empty strings.
        FormName = String.Empty
        LayerName = String.Empty

        ' Print output and e-Tax output share the same form and layer choice; Gateway output has
        ' its own direct forms further down.
        If ReportCommonInfo.Instance.PrintSyurui = Engine.PrintSyurui.Print OrElse ReportCommonInfo.Instance.Etax Then
            If Me.IsHojin Then
                ' For "4" the Shz10Per forms are used. For "5" the VR030 forms are used when the
                ' matching row's ShinkokushoYoshiki2Kbn is "0" and the VR050 forms otherwise, and
                ' any other value uses VR051. KazeiKbn "1" picks the Kani form and reads the Kani
                ' row, and anything else picks the Ipn form and the Ippan row. For example, "5"
                ' with KazeiKbn "2" and Ippan ShinkokushoYoshiki2Kbn "1" gives
                ' CorShzVR050KazeihyojunIpnHojin.
                If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                    If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                        FormName = "CorShz10PerKazeihyojunKaniHojin"
                    Else
                        FormName = "CorShz10PerKazeihyojunIpnHojin"
                    End If
                ElseIf BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                    If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                        '元号によって帳票が異なる
                        If ShinkokushoKaniRow.ShinkokushoYoshiki2Kbn = "0" Then
                            FormName = "CorShzVR030KazeihyojunKaniHojin"
                        Else
                            FormName = "CorShzVR050KazeihyojunKaniHojin"
                        End If
                    Else
                        '元号によって帳票が異なる
                        If ShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = "0" Then
                            FormName = "CorShzVR030KazeihyojunIpnHojin"
                        Else
                            FormName = "CorShzVR050KazeihyojunIpnHojin"
                        End If
                    End If
                Else
                    If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                        FormName = "CorShzVR051KazeihyojunKaniHojin"
                    Else
                        FormName = "CorShzVR051KazeihyojunIpnHojin"
                    End If
                End If

                ' This is a string comparison: "4" and "5" sort before "6" and take the layer
                ' lists that include AM or AC, while "6" takes the shorter lists. LayerName is a
                ' comma-separated set of layer names handed to LayerSet as it stands.
                If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn < "6" Then  '2024
                    If info.ReportSyurui = Engine.ReportSyurui.A Then
                        LayerName = "A,AM,B,H"
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.B Then
                        LayerName = "A,AM,B,E,H"
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.C Then
                        LayerName = "A,AM,B,D,E,H"
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.D Then
                        '帳票PDFファイル作成（税目）削除要請対応（2014.05.21）
                        If ReportCommonInfo.Instance.Color Then
                            LayerName = "A,AC,B,G,I"
                        Else
                            LayerName = "A,AM,B,F,I"
                        End If
                    End If
                Else
                    ' From "6" on, D shares A's list, and none of these lists contains AM, AC or
                    ' H.
                    If info.ReportSyurui = Engine.ReportSyurui.D OrElse info.ReportSyurui = Engine.ReportSyurui.A Then
                        LayerName = "A,B"
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.B Then
                        LayerName = "A,B,E"
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.C Then
                        LayerName = "A,B,D,E"
                    End If
                End If
            Else
                ' Mirrors the Hojin form choice above, with the Kojin variants of each form.
                If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
                    If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                        FormName = "CorShz10PerKazeihyojunKaniKojin"
                    Else
                        FormName = "CorShz10PerKazeihyojunIpnKojin"
                    End If
                ElseIf BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                    If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                        '元号によって帳票が異なる
                        If ShinkokushoKaniRow.ShinkokushoYoshiki2Kbn = "0" Then
                            FormName = "CorShzVR030KazeihyojunKaniKojin"
                        Else
                            FormName = "CorShzVR050KazeihyojunKaniKojin"
                        End If
                    Else
                        '元号によって帳票が異なる
                        If ShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = "0" Then
                            FormName = "CorShzVR030KazeihyojunIpnKojin"
                        Else
                            FormName = "CorShzVR050KazeihyojunIpnKojin"
                        End If
                    End If
                Else
                    If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                        FormName = "CorShzVR051KazeihyojunKaniKojin"
                    Else
                        FormName = "CorShzVR051KazeihyojunIpnKojin"
                    End If
                End If
                If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn < "6" Then  '2024
                    ' ReportSyurui A has no case here, unlike in the Hojin branch, so for A the
                    ' LayerName stays empty. C lists E before D, and LayerSet receives that order
                    ' as written.
                    If info.ReportSyurui = Engine.ReportSyurui.D Then
                        '帳票PDFファイル作成（税目）削除要請対応（2014.05.21）
                        If ReportCommonInfo.Instance.Color Then
                            LayerName = "A,AC,B,G,I"
                        Else
                            LayerName = "A,AM,B,F,I"
                        End If
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.B Then
                        LayerName = "A,AM,B,E,H"
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.C Then
                        LayerName = "A,AM,B,E,D,H"
                    End If
                Else
                    ' As above, ReportSyurui A has no case for "6" and later, so it keeps an empty
                    ' LayerName.
                    If info.ReportSyurui = Engine.ReportSyurui.D Then
                        LayerName = "A,B"
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.B Then
                        LayerName = "A,B,E"
                    ElseIf info.ReportSyurui = Engine.ReportSyurui.C Then
                        LayerName = "A,B,E,D"
                    End If
                End If
            End If

        ElseIf ReportCommonInfo.Instance.PrintSyurui = Engine.PrintSyurui.Gateway Then
            ' For "4" and "5", Gateway starts from the Shz10Per direct form and switches to VR050
            ' when the row matching KazeiKbn has ShinkokushoYoshiki2Kbn "1". For example, KazeiKbn
            ' "1" with a Kani value of "1" gives VR050, and with "0" it keeps Shz10Per. Any other
            ' ShinkokushoYoshikiKbn, "6" included, uses VR050.
            If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") OrElse BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                FormName = "CorShz10PerKazeihyojunDirect"
                If KomonsakiInfoRow.KazeiKbn.Equals("1") AndAlso ShinkokushoKaniRow.ShinkokushoYoshiki2Kbn = "1" Then
                    FormName = "CorShzVR050KazeihyojunDirect"
                ElseIf Not KomonsakiInfoRow.KazeiKbn.Equals("1") AndAlso ShinkokushoIppanRow.ShinkokushoYoshiki2Kbn = "1" Then
                    FormName = "CorShzVR050KazeihyojunDirect"
                End If

            Else
                FormName = "CorShzVR050KazeihyojunDirect"
            End If
            ' Gateway output uses the single layer A, whatever the ReportSyurui.
            LayerName = "A"
        End If

        '以下、コード追加(2006/4)-------------------------------------------
        Try
            ' The Try starts before FormOpen, so FormClose in the Finally block runs even when
            ' FormOpen, LayerSet, PositionSetting or EditDataSet throws.
            report.FormOpen(FormName, False)
            report.LayerSet(LayerName)

            ' PositionSetting runs first, and EditDataSet then fills fields on the same opened
            ' form with the same layer set.
            Call PositionSetting(report, info)
            Call Me.EditDataSet(report, info)

        Finally
            report.FormClose()  'FormOpen/Closeは必ず対で扱う
        End Try
        '以下、コード追加(2006/4)-------------------------------------------

    End Sub

    ''' <summary>
    ''' データセットオブジェクトの内容を設定する
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(report As Engine.EngineBase, info As Engine.OutputInfoItem)

        ' These locals collect the values from whichever per-return row applies. Strings without
        ' an initializer stay Nothing and Booleans stay False when ShinkokushoYoshikiKbn is not
        ' "4", "5" or "6", because no branch below fills them, so the fallbacks further down work
        ' from those defaults.
        Dim gengoKbn As String = ""
        Dim daihyoFuriganaKbn As Boolean
        Dim daihyoFurigana As String = ""
        Dim daihyoNameKbn As Boolean
        Dim daihyoName As String = ""
        Dim nozeichiYubin As String
        Dim nozeichiYubinKbn As Boolean
        Dim nozeichiAddressFurigana1 As String
        Dim nozeichiAddressFurigana2 As String
        Dim nozeichiAddressFuriganaKbn As Boolean
        Dim nozeichiAddress1 As String = ""
        Dim nozeichiAddress2 As String = ""
        Dim nozeichiAddressKbn As Boolean = False
        Dim nozeichiAddressInyoMotoKbn As String = ""
        Dim nozeichiTelKbn As Boolean
        Dim nozeichiTel As String
        Dim yagoFurigana As String
        Dim yagoFuriganaKbn As Boolean
        Dim yago As String
        Dim yagoKbn As Boolean
        Dim kikanFrom As Object
        Dim kikanTo As Object
        Dim tyukanFrom As Object
        Dim tyukanTo As Object
        Dim shinkokushoKbn As String
        Dim shinkokushoYoshiki2Kbn As String

        ' All four print switches default to True, so every field they govern prints unless
        ' GetPrintItemSettings replaces the dictionary. Later code indexes these keys directly, so
        ' a replacement that lacks a key that is read throws KeyNotFoundException.
        Dim targetPropertys As New Dictionary(Of String, Boolean)
        targetPropertys.Add("KazKbn", True)
        targetPropertys.Add("SeiKbn", True)
        targetPropertys.Add("SinKbn", True)
        targetPropertys.Add("SimeiKbn", True)

        ' EditDataSet builds its own typed datasets from info.Data instead of receiving those
        ' built in OutputEdit, and it again uses row 0 of each.
        Dim KomonsakiInfoData As New ShzKomonsakiInfoData
        KomonsakiInfoData.Merge(info.Data.Tables(KomonsakiInfoData.M_CmmKomonsakiInfo.TableName))
        Dim KomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = KomonsakiInfoData.M_CmmKomonsakiInfo(0)

        Dim BaseData As New ShzBaseData
        BaseData.Merge(info.Data.Tables(BaseData.T_ShzBase.TableName))
        Dim BaseRow As ShzBaseData.T_ShzBaseRow = BaseData.T_ShzBase(0)

        ' This row is read for every ShinkokushoYoshikiKbn, "6" included, and is used only for the
        ' Kingaku amounts at the end.
        Dim ShinkokushoData As New Shz10PerKazeihyojunData
        ShinkokushoData.Merge(info.Data.Tables(ShinkokushoData.T_Shz10PerKazeihyojun.TableName))
        Dim ShinkokushoRow As Shz10PerKazeihyojunData.T_Shz10PerKazeihyojunRow = ShinkokushoData.T_Shz10PerKazeihyojun(0)

        ' DirectCast yields Nothing when Customize is Nothing and throws InvalidCastException when
        ' Customize holds another type. The settings lookup runs only when a holder has PrintKbn
        ' True and the ReportSyurui is A, B, C or D.
        Dim holderData As ShzReportDataHolderData = DirectCast(info.Customize, ShzReportDataHolderData)
        If holderData IsNot Nothing AndAlso holderData.PrintKbn Then

            ' 事業者区分を制御する場合
            If info.ReportSyurui = Engine.ReportSyurui.D OrElse _
               info.ReportSyurui = Engine.ReportSyurui.A OrElse _
               info.ReportSyurui = Engine.ReportSyurui.B OrElse _
               info.ReportSyurui = Engine.ReportSyurui.C Then
                ' isJigyo is True for D and A and False for B and C. The class's own type name is
                ' passed as the form name, together with the fixed key "Shz10PerKazeiH".
                Dim isJigyo As Boolean = info.ReportSyurui = Engine.ReportSyurui.D OrElse info.ReportSyurui = Engine.ReportSyurui.A
                Dim formName As String = Me.GetType().Name
                Dim isPrint As Boolean = ReportCommonInfo.Instance.PrintSyurui = Engine.PrintSyurui.Gateway
                targetPropertys = ShzReportCommon.GetPrintItemSettings(Me.UserContext, "Shz10PerKazeiH", formName, targetPropertys.Keys.ToArray(), isJigyo)
                ' Outside Gateway mode, SeiKbn, KazKbn and SinKbn are forced back to True, so only
                ' SimeiKbn can be switched off there. The indexer assignment also adds any of
                ' these keys that the returned dictionary lacks.
                If isPrint = False Then
                    For Each setting In {"SeiKbn", "KazKbn", "SinKbn"}
                        targetPropertys(setting) = True
                    Next
                End If
            End If
        End If

        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") OrElse BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then

            Dim ippanData As New Shz10PerShinkokushoIppanData
            ippanData.Merge(info.Data.Tables(ippanData.T_Shz10PerShinkokushoIppan.TableName))
            Dim ippanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = ippanData.T_Shz10PerShinkokushoIppan(0)

            Dim kaniData As New Shz10PerShinkokushoKaniData
            kaniData.Merge(info.Data.Tables(kaniData.T_Shz10PerShinkokushoKani.TableName))
            Dim kaniRow As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow = kaniData.T_Shz10PerShinkokushoKani(0)

            ' Only the row matching KazeiKbn is read: "1" takes the Kani row and anything else the
            ' Ippan row. That row's dataset is disposed once its values sit in the locals.
            If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                nozeichiAddressKbn = kaniRow.NozeichiAddressKbn
                nozeichiAddress1 = kaniRow.NozeichiAddress1
                nozeichiAddress2 = kaniRow.NozeichiAddress2
                nozeichiAddressInyoMotoKbn = kaniRow.NozeichiAddressInyoMotoKbn
                nozeichiTelKbn = kaniRow.NozeichiTelKbn
                nozeichiTel = kaniRow.NozeichiTel
                yagoFuriganaKbn = kaniRow.YagoFuriganaKbn
                yagoFurigana = kaniRow.YagoFurigana
                yagoKbn = kaniRow.YagoKbn
                yago = kaniRow.Yago
                daihyoFuriganaKbn = kaniRow.DaihyoshaFuriganaKbn
                daihyoFurigana = kaniRow.DaihyoshaFurigana
                daihyoNameKbn = kaniRow.DaihyoshaNameKbn
                daihyoName = kaniRow.DaihyoshaName
                kikanFrom = kaniRow.NFromKazeiKikan
                kikanTo = kaniRow.NToKazeiKikan
                shinkokushoKbn = kaniRow.ShinkokushoKbn
                tyukanFrom = kaniRow.NFromChukanShinkokuKikan
                tyukanTo = kaniRow.NToChukanShinkokuKikan
                ' ShinkokushoYoshiki2Kbn is read only on this "4"/"5" path, and later it is
                ' compared only together with ShinkokushoYoshikiKbn "5".
                shinkokushoYoshiki2Kbn = kaniRow.ShinkokushoYoshiki2Kbn

                kaniRow = Nothing
                kaniData.Dispose()
            Else
                nozeichiAddressKbn = ippanRow.NozeichiAddressKbn
                nozeichiAddress1 = ippanRow.NozeichiAddress1
                nozeichiAddress2 = ippanRow.NozeichiAddress2
                nozeichiAddressInyoMotoKbn = ippanRow.NozeichiAddressInyoMotoKbn
                nozeichiTelKbn = ippanRow.NozeichiTelKbn
                nozeichiTel = ippanRow.NozeichiTel
                yagoFuriganaKbn = ippanRow.YagoFuriganaKbn
                yagoFurigana = ippanRow.YagoFurigana
                yagoKbn = ippanRow.YagoKbn
                yago = ippanRow.Yago
                daihyoFuriganaKbn = ippanRow.DaihyoshaFuriganaKbn
                daihyoFurigana = ippanRow.DaihyoshaFurigana
                daihyoNameKbn = ippanRow.DaihyoshaNameKbn
                daihyoName = ippanRow.DaihyoshaName
                kikanFrom = ippanRow.NFromKazeiKikan
                kikanTo = ippanRow.NToKazeiKikan
                shinkokushoKbn = ippanRow.ShinkokushoKbn
                tyukanFrom = ippanRow.NFromChukanShinkokuKikan
                tyukanTo = ippanRow.NToChukanShinkokuKikan
                shinkokushoYoshiki2Kbn = ippanRow.ShinkokushoYoshiki2Kbn

                ippanRow = Nothing
                ippanData.Dispose()
            End If
        ElseIf BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6") Then

            ' For "6" the VR051 rows are used. They also supply the postal code and the address
            ' furigana, which are printed only for "6" below; ShinkokushoYoshiki2Kbn is not read
            ' on this path.
            Dim ippanData As New ShzVR051ShinkokushoIppanData
            ippanData.Merge(info.Data.Tables(ippanData.T_ShzVR051ShinkokushoIppan.TableName))
            Dim ippanRow As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow = ippanData.T_ShzVR051ShinkokushoIppan(0)

            Dim kaniData As New ShzVR051ShinkokushoKaniData
            kaniData.Merge(info.Data.Tables(kaniData.T_ShzVR051ShinkokushoKani.TableName))
            Dim kaniRow As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow = kaniData.T_ShzVR051ShinkokushoKani(0)

            If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                nozeichiYubinKbn = kaniRow.NozeichiYubinKbn
                nozeichiYubin = kaniRow.NozeichiYubin
                nozeichiAddressFuriganaKbn = kaniRow.NozeichiAddressFuriganaKbn
                nozeichiAddressFurigana1 = kaniRow.NozeichiAddressFurigana1
                nozeichiAddressFurigana2 = kaniRow.NozeichiAddressFurigana2
                nozeichiAddressKbn = kaniRow.NozeichiAddressKbn
                nozeichiAddress1 = kaniRow.NozeichiAddress1
                nozeichiAddress2 = kaniRow.NozeichiAddress2
                nozeichiAddressInyoMotoKbn = kaniRow.NozeichiAddressInyoMotoKbn
                nozeichiTelKbn = kaniRow.NozeichiTelKbn
                nozeichiTel = kaniRow.NozeichiTel
                yagoFuriganaKbn = kaniRow.YagoFuriganaKbn
                yagoFurigana = kaniRow.YagoFurigana
                yagoKbn = kaniRow.YagoKbn
                yago = kaniRow.Yago
                daihyoFuriganaKbn = kaniRow.DaihyoshaFuriganaKbn
                daihyoFurigana = kaniRow.DaihyoshaFurigana
                daihyoNameKbn = kaniRow.DaihyoshaNameKbn
                daihyoName = kaniRow.DaihyoshaName
                kikanFrom = kaniRow.NFromKazeiKikan
                kikanTo = kaniRow.NToKazeiKikan
                shinkokushoKbn = kaniRow.ShinkokushoKbn
                tyukanFrom = kaniRow.NFromChukanShinkokuKikan
                tyukanTo = kaniRow.NToChukanShinkokuKikan

                kaniRow = Nothing
                kaniData.Dispose()
            Else
                'パラメータセット
                nozeichiYubinKbn = ippanRow.NozeichiYubinKbn
                nozeichiYubin = ippanRow.NozeichiYubin
                nozeichiAddressFuriganaKbn = ippanRow.NozeichiAddressFuriganaKbn
                nozeichiAddressFurigana1 = ippanRow.NozeichiAddressFurigana1
                nozeichiAddressFurigana2 = ippanRow.NozeichiAddressFurigana2
                nozeichiAddressKbn = ippanRow.NozeichiAddressKbn
                nozeichiAddress1 = ippanRow.NozeichiAddress1
                nozeichiAddress2 = ippanRow.NozeichiAddress2
                nozeichiAddressInyoMotoKbn = ippanRow.NozeichiAddressInyoMotoKbn
                nozeichiTelKbn = ippanRow.NozeichiTelKbn
                nozeichiTel = ippanRow.NozeichiTel
                yagoFuriganaKbn = ippanRow.YagoFuriganaKbn
                yagoFurigana = ippanRow.YagoFurigana
                yagoKbn = ippanRow.YagoKbn
                yago = ippanRow.Yago
                daihyoFuriganaKbn = ippanRow.DaihyoshaFuriganaKbn
                daihyoFurigana = ippanRow.DaihyoshaFurigana
                daihyoNameKbn = ippanRow.DaihyoshaNameKbn
                daihyoName = ippanRow.DaihyoshaName
                kikanFrom = ippanRow.NFromKazeiKikan
                kikanTo = ippanRow.NToKazeiKikan
                shinkokushoKbn = ippanRow.ShinkokushoKbn
                tyukanFrom = ippanRow.NFromChukanShinkokuKikan
                tyukanTo = ippanRow.NToChukanShinkokuKikan

                ippanRow = Nothing
                ippanData.Dispose()
            End If
        End If

        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
            '納税地
            Dim NouzeiYubin As String = String.Empty
            ' The value is chosen in this order. The row's own value is used when its flag is set.
            ' Otherwise the client ZipCode is used when HojinKojinKbn is False. Otherwise
            ' DaihyoshaZipCode is used when NozeichiAddressInyoMotoKbn is "0", and the client
            ' ZipCode for any other value.
            If nozeichiYubinKbn Then
                NouzeiYubin = nozeichiYubin
            ElseIf Not KomonsakiInfoRow.HojinKojinKbn Then
                NouzeiYubin = KomonsakiInfoRow.ZipCode
            ElseIf nozeichiAddressInyoMotoKbn.Equals("0") Then
                NouzeiYubin = KomonsakiInfoRow.DaihyoshaZipCode
            Else
                NouzeiYubin = KomonsakiInfoRow.ZipCode
            End If
            ' Spaces are removed only for this emptiness test. The printed parts keep them.
            ' The value is split at a hyphen, e.g. "123-4567" gives "123" and "4567". Without a hyphen the whole value goes to YUBIN1.
            If Not String.IsNullOrEmpty(NouzeiYubin.Replace(" ", "")) Then
                Dim zips() As String = NouzeiYubin.Split("-"c)
                report.Text("YUBIN1", zips(0))
                ' Parts after a second hyphen are not printed: "1-2-3" writes "1" and "2".
                If zips.Length > 1 Then report.Text("YUBIN2", zips(1))
            End If
        End If

        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
            '納税地
            Dim nozeiFurigana1 As String = String.Empty
            Dim nozeiFurigana2 As String = String.Empty
            ' Both furigana parts come from one source, picked in the same order as the postal
            ' code.
            If nozeichiAddressFuriganaKbn Then
                nozeiFurigana1 = nozeichiAddressFurigana1
                nozeiFurigana2 = nozeichiAddressFurigana2
            ElseIf Not KomonsakiInfoRow.HojinKojinKbn Then
                nozeiFurigana1 = KomonsakiInfoRow.AddressFurigana1
                nozeiFurigana2 = KomonsakiInfoRow.AddressFurigana2
            ElseIf nozeichiAddressInyoMotoKbn.Equals("0") Then
                nozeiFurigana1 = KomonsakiInfoRow.DaihyoshaAddressFurigana1
                nozeiFurigana2 = KomonsakiInfoRow.DaihyoshaAddressFurigana2
            Else
                nozeiFurigana1 = KomonsakiInfoRow.AddressFurigana1
                nozeiFurigana2 = KomonsakiInfoRow.AddressFurigana2
            End If
            ' The two parts are joined without a separator into the single NOUZEIFURIGANA field;
            ' for example, "ABC" and "DEF" print as "ABCDEF".
            Dim nozeiFurigana As String = nozeiFurigana1 + nozeiFurigana2
            report.Text("NOUZEIFURIGANA", nozeiFurigana)
        End If

        '納税地
        Dim nouzeiAddress1 As String = String.Empty
        Dim nouzeiAddress2 As String = String.Empty
        ' The address uses this choice for every ShinkokushoYoshikiKbn. For example, with the row
        ' flag off, HojinKojinKbn True and NozeichiAddressInyoMotoKbn "0", both lines come from
        ' DaihyoshaAddress1 and DaihyoshaAddress2.
        If nozeichiAddressKbn Then
            nouzeiAddress1 = nozeichiAddress1
            nouzeiAddress2 = nozeichiAddress2
        ElseIf Not KomonsakiInfoRow.HojinKojinKbn Then
            nouzeiAddress1 = KomonsakiInfoRow.Address1
            nouzeiAddress2 = KomonsakiInfoRow.Address2
        ElseIf nozeichiAddressInyoMotoKbn.Equals("0") Then
            nouzeiAddress1 = KomonsakiInfoRow.DaihyoshaAddress1
            nouzeiAddress2 = KomonsakiInfoRow.DaihyoshaAddress2
        Else
            nouzeiAddress1 = KomonsakiInfoRow.Address1
            nouzeiAddress2 = KomonsakiInfoRow.Address2
        End If

        report.Text("NOUZEI-1", nouzeiAddress1)
        report.Text("NOUZEI-2", nouzeiAddress2)

        Dim nouzeiTel As String = String.Empty
        ' Unlike the address, the last fallback here requires NozeichiAddressInyoMotoKbn to be
        ' "1". Any other value leaves nouzeiTel empty, and no TEL field is written.
        If nozeichiTelKbn Then
            nouzeiTel = nozeichiTel
        ElseIf Not KomonsakiInfoRow.HojinKojinKbn Then
            nouzeiTel = KomonsakiInfoRow.Tel1
        ElseIf "0".Equals(nozeichiAddressInyoMotoKbn) Then
            nouzeiTel = KomonsakiInfoRow.DaihyoshaTel
        ElseIf nozeichiAddressInyoMotoKbn.Equals("1") Then
            nouzeiTel = KomonsakiInfoRow.Tel1
        End If

        ' The phone is split at hyphens, e.g. "012-345-6789" gives "012", "345" and "6789". Missing parts are left blank.
        If Not String.IsNullOrEmpty(nouzeiTel) Then
            Dim tels() As String = nouzeiTel.Split("-"c)
            ' Split returns at least one element, so TEL-1 is written whenever a phone value
            ' exists.
            report.Text("TEL-1", tels(0))
            If tels.Length > 1 Then report.Text("TEL-2", tels(1))
            ' Parts after a third hyphen are not printed.
            If tels.Length > 2 Then report.Text("TEL-3", tels(2))
        End If

        ' 屋号
        Dim yagoFuriganaTmp As String = String.Empty
        ' The Yago fallbacks ignore NozeichiAddressInyoMotoKbn. With the flag off, HojinKojinKbn
        ' False prints KomonsakiName and its furigana, and True prints the client's own Yago
        ' fields.
        If yagoFuriganaKbn Then
            yagoFuriganaTmp = yagoFurigana
        ElseIf Not KomonsakiInfoRow.HojinKojinKbn Then
            yagoFuriganaTmp = KomonsakiInfoRow.KomonsakiNameFurigana
        Else
            yagoFuriganaTmp = KomonsakiInfoRow.YagoFurigana
        End If
        report.Text("YAGO-1", yagoFuriganaTmp)

        Dim yagoTmp As String = String.Empty
        If yagoKbn Then
            yagoTmp = yago
        ElseIf Not KomonsakiInfoRow.HojinKojinKbn Then
            yagoTmp = KomonsakiInfoRow.KomonsakiName
        Else
            yagoTmp = KomonsakiInfoRow.Yago
        End If
        report.Text("YAGO-2", yagoTmp)

        '代表者

        '代表者ふりがな
        Dim daihyoFuriganaTmp As String = String.Empty
        ' The Daihyosha furigana is always written, with no print switch, while the name below
        ' depends on SimeiKbn. Both fall back to the client row's Daihyosha fields when the row
        ' flag is off.
        If daihyoFuriganaKbn Then
            daihyoFuriganaTmp = daihyoFurigana
        Else
            daihyoFuriganaTmp = KomonsakiInfoRow.DaihyoshaNameFurigana
        End If
        report.Text("DAIHYO-FURI", daihyoFuriganaTmp)
        If targetPropertys("SimeiKbn") Then
            '代表者名
            Dim daihyoTmp As String = String.Empty
            If daihyoNameKbn Then
                daihyoTmp = daihyoName
            Else
                daihyoTmp = KomonsakiInfoRow.DaihyoshaName
            End If
            report.Text("DAIHYO", daihyoTmp)
        End If

        ' 整理番号
        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
        ElseIf targetPropertys("SeiKbn") Then
            ' SeiriCode is never written for "6"; for other values the SeiKbn switch decides.
            report.Text("SEIRI-NO", KomonsakiInfoRow.SeiriCode)
        End If

        '課税売上割合に準ずる割合欄設定

        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
        ElseIf KomonsakiInfoRow.KazeiKbn.Equals("1") Then
            ' For values other than "6", KeigenTokurei5_1Kbn shows the first circle. The second
            ' circle can show only when KazeiKbn is not "1", and then KeigenTokurei5_2Kbn decides.
            report.Visible("CIRCLE-KATU(01)", BaseData.T_ShzBase(0).KeigenTokurei5_1Kbn)
            report.Visible("CIRCLE-KATU(01)1", False)
        Else
            report.Visible("CIRCLE-KATU(01)", BaseData.T_ShzBase(0).KeigenTokurei5_1Kbn)
            report.Visible("CIRCLE-KATU(01)1", BaseData.T_ShzBase(0).KeigenTokurei5_2Kbn)
        End If


        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
            ' Reiwa6Nen
            If BaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                ' For "6" the flags are written as codes instead of shown as circles: True prints
                ' "1" and False prints "2".
                report.Text("KATU", "1")
            Else
                report.Text("KATU", "2")
            End If
        End If

        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
            ' Reiwa6Nen
            If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                ' With KazeiKbn "1", KATU1 gets "2" only when KeigenTokurei5_2Kbn is False and is
                ' left unwritten when it is True. Otherwise True prints 1 and False prints 2.
                If Not BaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                    report.Text("KATU1", 2)
                End If
            Else
                If BaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                    report.Text("KATU1", 1)
                Else
                    report.Text("KATU1", 2)
                End If
            End If
        End If

        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
        ElseIf BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "5" AndAlso shinkokushoYoshiki2Kbn = "1" Then
        Else
            ' The third circle is handled only when the value is neither "6" nor "5" paired with
            ' ShinkokushoYoshiki2Kbn "1". For KazeiKbn "1" it is hidden, and otherwise
            ' KeigenTokurei5_3Kbn decides. The same skip pattern governs the era circles for both
            ' periods below.
            If KomonsakiInfoRow.KazeiKbn.Equals("1") Then
                report.Visible("CIRCLE-KATU(01)2", False)
            Else
                report.Visible("CIRCLE-KATU(01)2", BaseData.T_ShzBase(0).KeigenTokurei5_3Kbn)
            End If
        End If

        '課税期間
        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
        ElseIf BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "5" AndAlso shinkokushoYoshiki2Kbn = "1" Then
        Else
            ' The era circle is set from kikanFrom alone, and the date texts are written
            ' separately under KazKbn.
            Call ShzReportCommon.SetReportDateEraCircle(report, "KIKAN-ZI-", kikanFrom, True)
        End If

        If targetPropertys("KazKbn") Then
            ' These calls run for every ShinkokushoYoshikiKbn, with the KIKAN- prefixes and with
            ' FromJigyoNendo and ToJigyoNendo from UserContext as the last argument.
            Call ShzReportCommon.SetReportDateText(report, "KIKAN-ZI-", kikanFrom, UserContext.Komonsaki.FromJigyoNendo)
            Call ShzReportCommon.SetReportDateText(report, "KIKAN-IT-", kikanTo, UserContext.Komonsaki.ToJigyoNendo)
        End If

        '申告区分
        If targetPropertys("SinKbn") Then
            ' GetName turns the code into the KBN text, and an empty result leaves KBN unwritten.
            Dim SinkokushoKbn As String = ShzCommon.ShinkokushoKbn.GetName(shinkokushoKbn)
            If Not String.IsNullOrEmpty(SinkokushoKbn) Then
                report.Text("KBN", SinkokushoKbn)
            End If
        End If

        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
            ' For "6" the raw code also goes to SHINKOKUKBN, whatever the SinKbn switch says.
            report.Text("SHINKOKUKBN", shinkokushoKbn)
        End If

        '中間納付課税期間
        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
        ElseIf BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "5" AndAlso shinkokushoYoshiki2Kbn = "1" Then
        Else
            ' Follows the skip pattern of the period circle, but takes its date from tyukanFrom.
            Call ShzReportCommon.SetReportDateEraCircle(report, "TYUKAN-ZI-", tyukanFrom, True)
        End If

        '中間納付課税期限（５／２４用フィールド）
        Dim SetChukan As Boolean = False
        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
            ' Reiwa6Nen
            If shinkokushoKbn = "2" OrElse shinkokushoKbn = "4" Then
                SetChukan = True
            End If
        Else
            SetChukan = ShzReportCommon.CanChukanGengoOutput(shinkokushoKbn)
        End If


        If SetChukan Then
            Dim tyukanKikanFrom As Object
            Dim tyukanKikanTo As Object
            ' Only kikanFrom is tested. When it is a date, kikanFrom and kikanTo become the
            ' reference pair; otherwise FromJigyoNendo and ToJigyoNendo do.
            If IsDate(kikanFrom) Then
                tyukanKikanFrom = kikanFrom
                tyukanKikanTo = kikanTo
            Else
                tyukanKikanFrom = UserContext.Komonsaki.FromJigyoNendo
                tyukanKikanTo = UserContext.Komonsaki.ToJigyoNendo
            End If
            '中間納付課税期間
            Call ShzReportCommon.SetReportDateText(report, "TYUKAN-ZI-", tyukanFrom, tyukanKikanFrom)
            Call ShzReportCommon.SetReportDateText(report, "TYUKAN-IT-", tyukanTo, tyukanKikanTo)
        End If


        If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
            ' The format ends in 000, so the text ends in three digits, and Substring removes
            ' exactly three characters. The lowest three digits are therefore cut off, not
            ' rounded.
            Dim Kingaku1 As String = RSetFormat(ShinkokushoRow.Kingaku1, "##,###,###,###,000", 19)
            Kingaku1 = Kingaku1.Substring(0, Kingaku1.Length - 3)
            report.Text("Kingaku1", Kingaku1)
        Else
            ' Other variants print whole thousands with width 11. Fix truncates toward zero, so
            ' 1234567 gives 1234 and -1500 gives -1.
            Dim kingaku1 As String = RSetFormat(Fix(ShinkokushoRow.Kingaku1 / 1000), "###########", 11)
            report.Text("Kingaku1", kingaku1)
        End If
        '金額２～
        For Each i As Integer In {2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23}
            ' Kingaku2 to Kingaku23 are read by column name and written to report fields of the
            ' same name, so the row must have each column or Item throws. NDec converts the column
            ' value first. "6" uses grouped digits in width 19, and the other variants use plain
            ' digits in width 14.
            If BaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "6" Then
                ' Reiwa6Nen
                report.Text($"Kingaku{i}", RSetFormat(NullReplace.NDec(ShinkokushoRow.Item($"Kingaku{i}")), "##,###,###,###,###", 19))
            Else
                report.Text($"Kingaku{i}", RSetFormat(NullReplace.NDec(ShinkokushoRow.Item($"Kingaku{i}")), "##############", 14))
            End If
        Next

        ' The datasets disposed here are the instances created in this method, separate from those
        ' OutputEdit built. Disposal comes only after every field has been written.
        holderData = Nothing
        ShinkokushoRow = Nothing
        ShinkokushoData.Dispose()

        KomonsakiInfoRow = Nothing
        KomonsakiInfoData.Dispose()
        BaseRow = Nothing
        BaseData.Dispose()

    End Sub

End Class
