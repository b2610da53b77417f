' Chooses which report edit classes to run for one client and builds the DataSet they print from.
' GetData reads the client's ShinkokushoYoshikiKbn and hands off to one Get...Data function. Each
' of those loads form data through a matching TeiOut business logic, runs CalcKaniAll or
' CalcIppanAll over it, and gathers report class IDs into a ShzTeiFukusuOutResultData. The ID list
' depends on KazeiKbn, FuhyoYoshikiKbn, Boolean flags on T_ShzBase, IppanKingaku8 and the client's
' fiscal period. For layout codes "4", "5" and "6", CheckFuhyoOutPut scans typed rows for nonzero
' amounts to decide on optional second sheets.
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports System.Data.SqlClient

''' <summary>
''' The class has no fields. Every function creates its own DAC and business logic objects on each
''' call, so calls share no state and can be made in any order.
''' </summary>
Public Class ShzTeiFukusuOutLogic
    Inherits BusinessLogicBase


    ''' <summary>
    ''' Dispatches on the layout code in row 0 of T_ShzBase. "6" goes to GetVR051Data, "5" to
    ''' GetVR030Data, "4" to Get10PerData, "3" to GetV272Data, "2" to Get6ShuData and "1" to
    ''' Get8PerData. Any other value goes to Get5PerData. That includes Nothing, because Equals
    ''' called on the literal returns False for a null argument. The table must have a row 0 or the
    ''' indexing throws.
    ''' </summary>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As ShzTeiFukusuOutResultData

        ' DirectCast does no conversion: the object SelectInfo returns must really be a
        ' ShzBaseData or InvalidCastException is thrown. Only row 0 of its T_ShzBase is used
        ' afterwards.
        Dim baseData As ShzBaseData = DirectCast(New ShzBaseDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion), ShzBaseData)

        ' String.Equals is ordinal and case-sensitive, so a stored " 6" with a leading space
        ' matches none of the literals and ends up in Get5PerData.
        If "6".Equals(baseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            Return GetVR051Data(userContext)
        ElseIf "5".Equals(baseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            Return GetVR030Data(userContext)
        ElseIf "4".Equals(baseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            Return Get10PerData(userContext)
        ElseIf "3".Equals(baseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            Return GetV272Data(userContext)
        ElseIf "2".Equals(baseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            Return Get6ShuData(userContext)
        ElseIf "1".Equals(baseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            Return Get8PerData(userContext)
        Else
            Return Get5PerData(userContext)
        End If

    End Function


    ''' <summary>
    ''' ShzVR051定数帳票のレポートデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetVR051Data(ByVal userContext As Framework.Data.UserContextData) As ShzTeiFukusuOutResultData
        ' With Option Infer, teiOutResultData takes the return type of this GetData. That type
        ' decides which CheckFuhyoOutPut overload the calls below bind to, and each overload reads
        ' different Fhyo2_2 tables.
        Dim teiOutLogic = New ShzVR051TeiOutBusinessLogic
        Dim teiOutResultData = teiOutLogic.GetData(userContext)

        ' This variable is assigned only when KazeiKbn is "0", "1" or "2". For any other code the
        ' function returns ReportData Nothing together with an empty ReportClassIDList.
        Dim shzKomonsakiInfoDataSet As DataSet

        ' Later checks call Equals on fuhyoframekbn itself, so FuhyoYoshikiKbn must not be
        ' Nothing, or a NullReferenceException is thrown. A value other than "0" or "1" adds no
        ' attachment sheets at all.
        Dim fuhyoframekbn As String = teiOutResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
        Dim niwaritokureiKbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).NiwaritokureiKbn
        Dim kazeikbn As String = teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
        Dim hojinKojinKbn As Boolean = teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
        ' This is read before the KazeiKbn branch, so row 0 of the VR051 Ippan table must exist
        ' even when the Kani path runs. Only the Ippan branches compare it.
        Dim IppanKingaku8 As Decimal = teiOutResultData.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).IppanKingaku8
        Dim tokurei5_1Kbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn
        Dim tokurei5_2Kbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn
        Dim kanpuOutputKbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KanpuOutputKbn

        ' IDs build up in the order of the Add calls, and ToArray keeps that order in
        ' ReportClassIDList.
        Dim reportClassList As New List(Of String)


        ' hojinKojinKbn is a Boolean, so this branch and the ElseIf True branch cover every case.
        ' In this function both branches add exactly the same IDs. A change made to one needs the
        ' same change in the other, or individual and corporate clients will start to differ.
        If hojinKojinKbn.Equals(False) Then
            ' KazeiKbn "1" runs the Kani calculation, and "0" or "2" run the Ippan calculation.
            ' Any other code matches neither branch, which leaves both the DataSet and the list
            ' empty.
            If "1".Equals(kazeikbn) Then

                Dim shzKaniForm = New ShzKaniInputBusinessLogic
                ' GetAllDataSet turns the typed load into a DataSet for CalcKaniAll. Its return
                ' value becomes ReportData, so the edit classes listed print from the calculated
                ' result, not from the raw load.
                shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("ShzVR051ShinkokushoKaniOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                ' When niwaritokureiKbn is set, ShzVR051Fuhyo6OutputEdit replaces all the
                ' attachment choices below. The fiscal-period special sheet is skipped as well,
                ' because that check sits inside the Else.
                If niwaritokureiKbn.Equals(True) Then
                    reportClassList.Add("ShzVR051Fuhyo6OutputEdit")
                Else
                    ' Layout "0" adds three fixed ShzVR030 Kani attachments. Layout "1" adds
                    ' Shz10Per sheet 41 and the 511/512 pair every time. It adds 42 only when
                    ' target 4 has a nonzero amount, and the 521/522 pair only when target 5 does.
                    If fuhyoframekbn.Equals("0") Then
                        reportClassList.Add("ShzVR030Fuhyo43KaniOutputEdit")
                        reportClassList.Add("ShzVR030Fuhyo531KaniOutputEdit")
                        reportClassList.Add("ShzVR030Fuhyo532KaniOutputEdit")
                    ElseIf fuhyoframekbn.Equals("1") Then
                        reportClassList.Add("Shz10PerFuhyo41KaniOutputEdit")
                        If CheckFuhyoOutPut(teiOutResultData, 4) Then
                            reportClassList.Add("Shz10PerFuhyo42KaniOutputEdit")
                        End If

                        reportClassList.Add("Shz10PerFuhyo511KaniOutputEdit")
                        reportClassList.Add("Shz10PerFuhyo512KaniOutputEdit")
                        If CheckFuhyoOutPut(teiOutResultData, 5) Then
                            reportClassList.Add("Shz10PerFuhyo521KaniOutputEdit")
                            reportClassList.Add("Shz10PerFuhyo522KaniOutputEdit")
                        End If
                    End If

                    ' The special sheet needs a fiscal period that overlaps the window between the
                    ' two constants: it must start on or before the later date and end on or after
                    ' the earlier one. A period ending the day before the earlier date fails the
                    ' inner test. A period starting the day after the later date fails the outer
                    ' test.
                    If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                        If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                            If tokurei5_1Kbn Then
                                reportClassList.Add("Shz10PerT05x01xOutputEdit")
                            End If
                        End If
                    End If

                End If

            ElseIf "0".Equals(kazeikbn) OrElse "2".Equals(kazeikbn) Then

                ' CalcIppanAll gets the same GetAllDataSet input as the Kani path, and its return
                ' value is likewise used directly as ReportData.
                Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
                shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("ShzVR051ShinkokushoIppanOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                ' With niwaritokureiKbn set, only Fuhyo6 is added. The refund detail sheets
                ' further down sit inside the Else, so they are skipped too, whatever
                ' kanpuOutputKbn or IppanKingaku8 hold.
                If niwaritokureiKbn.Equals(True) Then
                    reportClassList.Add("ShzVR051Fuhyo6OutputEdit")
                Else
                    ' Layout "0" pairs ShzVR030Fuhyo13 with the VR051 version of sheet 23. Layout
                    ' "1" adds Fuhyo11 and ShzVR051Fuhyo21 every time. Sheets 12 and 22 follow
                    ' only when CheckFuhyoOutPut finds data for targets 1 and 2.
                    If fuhyoframekbn.Equals("0") Then
                        reportClassList.Add("ShzVR030Fuhyo13IppanOutputEdit")
                        reportClassList.Add("ShzVR051Fuhyo23IppanOutputEdit")
                    ElseIf fuhyoframekbn.Equals("1") Then
                        reportClassList.Add("Shz10PerFuhyo11IppanOutputEdit")
                        If CheckFuhyoOutPut(teiOutResultData, 1) Then
                            reportClassList.Add("Shz10PerFuhyo12IppanOutputEdit")
                        End If

                        reportClassList.Add("ShzVR051Fuhyo21IppanOutputEdit")
                        If CheckFuhyoOutPut(teiOutResultData, 2) Then
                            reportClassList.Add("ShzVR051Fuhyo22IppanOutputEdit")
                        End If
                    End If

                    ' Unlike the Kani branch, the Ippan branch can add both T05x01x and T05x02x
                    ' inside the same fiscal-period window. Each depends on its own flag, so
                    ' either, both or neither may appear.
                    If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                        If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                            If tokurei5_1Kbn Then
                                reportClassList.Add("Shz10PerT05x01xOutputEdit")
                            End If
                            If tokurei5_2Kbn Then
                                reportClassList.Add("Shz10PerT05x02xOutputEdit")
                            End If
                        End If
                    End If

                    ' kanpuOutputKbn forces the two ShzKanpuMeisai sheets. Without it they are
                    ' added only when IppanKingaku8 is at least 1: 1 or 250 qualify, while 0 or
                    ' 0.5 do not. Get6ShuData and Get8PerData use a strict greater-than-zero test
                    ' instead, under which 0.5 would qualify.
                    If kanpuOutputKbn Then
                        '拡充申告書出力区分ON
                        reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                        reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                    Else
                        '税額控除額計欄8が'0'より多い場合
                        If CDec(1) <= CDec(IppanKingaku8) Then
                            reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                            reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                        End If
                    End If
                End If

            End If

            '法人
        ElseIf hojinKojinKbn.Equals(True) Then
            ' The corporate branch repeats the individual branch line for line. The same KazeiKbn
            ' codes, layout checks, date window and refund rule apply.
            If "1".Equals(kazeikbn) Then

                Dim shzKaniForm = New ShzKaniInputBusinessLogic
                shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("ShzVR051ShinkokushoKaniOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                If niwaritokureiKbn.Equals(True) Then
                    reportClassList.Add("ShzVR051Fuhyo6OutputEdit")
                Else
                    If fuhyoframekbn.Equals("0") Then
                        reportClassList.Add("ShzVR030Fuhyo43KaniOutputEdit")
                        reportClassList.Add("ShzVR030Fuhyo531KaniOutputEdit")
                        reportClassList.Add("ShzVR030Fuhyo532KaniOutputEdit")
                    ElseIf fuhyoframekbn.Equals("1") Then
                        reportClassList.Add("Shz10PerFuhyo41KaniOutputEdit")
                        If CheckFuhyoOutPut(teiOutResultData, 4) Then
                            reportClassList.Add("Shz10PerFuhyo42KaniOutputEdit")
                        End If
                        reportClassList.Add("Shz10PerFuhyo511KaniOutputEdit")
                        reportClassList.Add("Shz10PerFuhyo512KaniOutputEdit")
                        If CheckFuhyoOutPut(teiOutResultData, 5) Then
                            reportClassList.Add("Shz10PerFuhyo521KaniOutputEdit")
                            reportClassList.Add("Shz10PerFuhyo522KaniOutputEdit")
                        End If
                    End If

                    If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                        If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                            If tokurei5_1Kbn Then
                                reportClassList.Add("Shz10PerT05x01xOutputEdit")
                            End If
                        End If
                    End If

                End If


            ElseIf "0".Equals(kazeikbn) OrElse "2".Equals(kazeikbn) Then

                Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
                shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("ShzVR051ShinkokushoIppanOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")


                If niwaritokureiKbn.Equals(True) Then
                    reportClassList.Add("ShzVR051Fuhyo6OutputEdit")
                Else
                    If fuhyoframekbn.Equals("0") Then
                        reportClassList.Add("ShzVR030Fuhyo13IppanOutputEdit")
                        reportClassList.Add("ShzVR051Fuhyo23IppanOutputEdit")
                    ElseIf fuhyoframekbn.Equals("1") Then
                        reportClassList.Add("Shz10PerFuhyo11IppanOutputEdit")
                        If CheckFuhyoOutPut(teiOutResultData, 1) Then
                            reportClassList.Add("Shz10PerFuhyo12IppanOutputEdit")
                        End If
                        reportClassList.Add("ShzVR051Fuhyo21IppanOutputEdit")
                        If CheckFuhyoOutPut(teiOutResultData, 2) Then
                            reportClassList.Add("ShzVR051Fuhyo22IppanOutputEdit")
                        End If
                    End If

                    If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                        If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                            If tokurei5_1Kbn Then
                                reportClassList.Add("Shz10PerT05x01xOutputEdit")
                            End If
                            If tokurei5_2Kbn Then
                                reportClassList.Add("Shz10PerT05x02xOutputEdit")
                            End If
                        End If
                    End If

                    If kanpuOutputKbn Then
                        '拡充申告書出力区分ON
                        reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                        reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                    Else
                        '税額控除額計欄8が'0'より多い場合
                        If CDec(1) <= CDec(IppanKingaku8) Then
                            reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                            reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                        End If
                    End If
                End If

            End If

        End If

        ' ReportData and ReportClassIDList are filled together from the locals above. Which branch
        ' ran can only be seen from the IDs themselves.
        Dim reportResultData As New ShzTeiFukusuOutResultData
        reportResultData.ReportData = shzKomonsakiInfoDataSet
        reportResultData.ReportClassIDList = reportClassList.ToArray

        Return reportResultData
    End Function


    ''' <summary>
    ''' ShzVR030定数帳票のレポートデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetVR030Data(ByVal userContext As Framework.Data.UserContextData) As ShzTeiFukusuOutResultData
        ' This has the same shape as GetVR051Data but no niwaritokureiKbn override. The attachment
        ' and date-window checks always run, and the Shinkokusho sheets are the Shz10Per ones. A
        ' third special sheet depends on tokurei5_3Kbn, and the ShzVR030TeiOutResultData overload
        ' of CheckFuhyoOutPut is used.
        Dim teiOutLogic = New ShzVR030TeiOutBusinessLogic
        Dim teiOutResultData = teiOutLogic.GetData(userContext)

        ' As in GetVR051Data, this stays Nothing, and the list stays empty, when KazeiKbn is not
        ' "0", "1" or "2".
        Dim shzKomonsakiInfoDataSet As DataSet

        Dim fuhyoframekbn As String = teiOutResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
        Dim kazeikbn As String = teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
        Dim hojinKojinKbn As Boolean = teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
        ' The amount comes from the Shz10Per Ippan table, not from a VR030-specific one. It is
        ' read before the branch, so that table needs a row 0 even for Kani clients.
        Dim IppanKingaku8 As Decimal = teiOutResultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).IppanKingaku8
        Dim tokurei5_1Kbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn
        Dim tokurei5_2Kbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn
        Dim tokurei5_3Kbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_3Kbn
        Dim kanpuOutputKbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KanpuOutputKbn

        Dim reportClassList As New List(Of String)

        If hojinKojinKbn.Equals(False) Then
            If "1".Equals(kazeikbn) Then

                Dim shzKaniForm = New ShzKaniInputBusinessLogic
                shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("Shz10PerShinkokushoKaniOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                ' These are the same Kani attachment rules as in GetVR051Data. Here the
                ' date-window check sits outside the layout test, so it runs for any
                ' FuhyoYoshikiKbn.
                If fuhyoframekbn.Equals("0") Then
                    reportClassList.Add("ShzVR030Fuhyo43KaniOutputEdit")
                    reportClassList.Add("ShzVR030Fuhyo531KaniOutputEdit")
                    reportClassList.Add("ShzVR030Fuhyo532KaniOutputEdit")
                ElseIf fuhyoframekbn.Equals("1") Then
                    reportClassList.Add("Shz10PerFuhyo41KaniOutputEdit")
                    If CheckFuhyoOutPut(teiOutResultData, 4) Then
                        reportClassList.Add("Shz10PerFuhyo42KaniOutputEdit")
                    End If
                    reportClassList.Add("Shz10PerFuhyo511KaniOutputEdit")
                    reportClassList.Add("Shz10PerFuhyo512KaniOutputEdit")
                    If CheckFuhyoOutPut(teiOutResultData, 5) Then
                        reportClassList.Add("Shz10PerFuhyo521KaniOutputEdit")
                        reportClassList.Add("Shz10PerFuhyo522KaniOutputEdit")
                    End If
                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_1Kbn Then
                            reportClassList.Add("Shz10PerT05x01xOutputEdit")
                        End If
                    End If

                End If

            ElseIf "0".Equals(kazeikbn) OrElse "2".Equals(kazeikbn) Then

                Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
                shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("Shz10PerShinkokushoIppanOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                ' Layout "0" adds ShzVR030 sheets 13 and 23. Layout "1" mixes Shz10PerFuhyo11/12
                ' with ShzVR030Fuhyo21/22, and the second sheet of each pair is gated on targets 1
                ' and 2.
                If fuhyoframekbn.Equals("0") Then
                    reportClassList.Add("ShzVR030Fuhyo13IppanOutputEdit")
                    reportClassList.Add("ShzVR030Fuhyo23IppanOutputEdit")
                ElseIf fuhyoframekbn.Equals("1") Then
                    reportClassList.Add("Shz10PerFuhyo11IppanOutputEdit")
                    If CheckFuhyoOutPut(teiOutResultData, 1) Then
                        reportClassList.Add("Shz10PerFuhyo12IppanOutputEdit")
                    End If
                    reportClassList.Add("ShzVR030Fuhyo21IppanOutputEdit")
                    If CheckFuhyoOutPut(teiOutResultData, 2) Then
                        reportClassList.Add("ShzVR030Fuhyo22IppanOutputEdit")
                    End If
                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_1Kbn Then
                            reportClassList.Add("Shz10PerT05x01xOutputEdit")
                        End If
                        If tokurei5_2Kbn Then
                            reportClassList.Add("Shz10PerT05x02xOutputEdit")
                        End If
                    End If
                End If

                ' The T05x03x window has the same lower bound as the one above but an earlier
                ' upper bound. A period starting between the two upper constants can therefore get
                ' T05x01x or T05x02x but never T05x03x. This check exists only in the Ippan
                ' branches.
                If userContext.Komonsaki.FromJigyoNendo <= New Date(2020, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_3Kbn Then
                            reportClassList.Add("Shz10PerT05x03xOutputEdit")
                        End If
                    End If
                End If

                ' This refund rule matches GetVR051Data: the flag forces both sheets; otherwise
                ' IppanKingaku8 must be 1 or more.
                If kanpuOutputKbn Then
                    '拡充申告書出力区分ON
                    reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                    reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                Else
                    '税額控除額計欄8が'0'より多い場合
                    If CDec(1) <= CDec(IppanKingaku8) Then
                        reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                        reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                    End If
                End If

            End If

        ElseIf hojinKojinKbn.Equals(True) Then
            ' The corporate branch repeats the individual branch exactly, including the T05x03x
            ' window limited to Ippan.
            If "1".Equals(kazeikbn) Then

                Dim shzKaniForm = New ShzKaniInputBusinessLogic
                shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("Shz10PerShinkokushoKaniOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                If fuhyoframekbn.Equals("0") Then
                    reportClassList.Add("ShzVR030Fuhyo43KaniOutputEdit")
                    reportClassList.Add("ShzVR030Fuhyo531KaniOutputEdit")
                    reportClassList.Add("ShzVR030Fuhyo532KaniOutputEdit")
                ElseIf fuhyoframekbn.Equals("1") Then
                    reportClassList.Add("Shz10PerFuhyo41KaniOutputEdit")
                    If CheckFuhyoOutPut(teiOutResultData, 4) Then
                        reportClassList.Add("Shz10PerFuhyo42KaniOutputEdit")
                    End If
                    reportClassList.Add("Shz10PerFuhyo511KaniOutputEdit")
                    reportClassList.Add("Shz10PerFuhyo512KaniOutputEdit")
                    If CheckFuhyoOutPut(teiOutResultData, 5) Then
                        reportClassList.Add("Shz10PerFuhyo521KaniOutputEdit")
                        reportClassList.Add("Shz10PerFuhyo522KaniOutputEdit")
                    End If
                End If
                If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_1Kbn Then
                            reportClassList.Add("Shz10PerT05x01xOutputEdit")
                        End If
                    End If

                End If

            ElseIf "0".Equals(kazeikbn) OrElse "2".Equals(kazeikbn) Then

                Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
                shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("Shz10PerShinkokushoIppanOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                If fuhyoframekbn.Equals("0") Then
                    reportClassList.Add("ShzVR030Fuhyo13IppanOutputEdit")
                    reportClassList.Add("ShzVR030Fuhyo23IppanOutputEdit")
                ElseIf fuhyoframekbn.Equals("1") Then
                    reportClassList.Add("Shz10PerFuhyo11IppanOutputEdit")
                    If CheckFuhyoOutPut(teiOutResultData, 1) Then
                        reportClassList.Add("Shz10PerFuhyo12IppanOutputEdit")
                    End If
                    reportClassList.Add("ShzVR030Fuhyo21IppanOutputEdit")
                    If CheckFuhyoOutPut(teiOutResultData, 2) Then
                        reportClassList.Add("ShzVR030Fuhyo22IppanOutputEdit")
                    End If

                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_1Kbn Then
                            reportClassList.Add("Shz10PerT05x01xOutputEdit")
                        End If
                        If tokurei5_2Kbn Then
                            reportClassList.Add("Shz10PerT05x02xOutputEdit")
                        End If
                    End If
                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2020, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_3Kbn Then
                            reportClassList.Add("Shz10PerT05x03xOutputEdit")
                        End If
                    End If
                End If

                If kanpuOutputKbn Then
                    '拡充申告書出力区分ON
                    reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                    reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                Else
                    '税額控除額計欄8が'0'より多い場合
                    If CDec(1) <= CDec(IppanKingaku8) Then
                        reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                        reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                    End If
                End If
            End If
        End If

        Dim reportResultData As New ShzTeiFukusuOutResultData
        reportResultData.ReportData = shzKomonsakiInfoDataSet
        reportResultData.ReportClassIDList = reportClassList.ToArray

        Return reportResultData

    End Function

    ''' <summary>
    ''' Shz10PerV102定数帳票のレポートデータを取得する
    ''' Shz10PerV104定数帳票のレポートデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get10PerData(ByVal userContext As Framework.Data.UserContextData) As ShzTeiFukusuOutResultData
        ' This runs for layout code "4". Unlike the two functions above, it does not branch on
        ' FuhyoYoshikiKbn. Every Kani or Ippan path uses the Shz10Per attachment sheets, with
        ' optional second sheets decided by the Shz10PerTeiOutResultData overload of
        ' CheckFuhyoOutPut.
        Dim teiOutLogic = New Shz10PerTeiOutBusinessLogic
        Dim teiOutResultData = teiOutLogic.GetData(userContext)

        Dim shzKomonsakiInfoDataSet As DataSet

        Dim fuhyoframekbn As String = teiOutResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
        Dim kazeikbn As String = teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
        Dim hojinKojinKbn As Boolean = teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
        ' Row 0 of the Shz10Per Ippan table must exist, since this runs before the KazeiKbn
        ' branch.
        Dim IppanKingaku8 As Decimal = teiOutResultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).IppanKingaku8
        Dim tokurei5_1Kbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn
        Dim tokurei5_2Kbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn
        Dim tokurei5_3Kbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_3Kbn
        Dim kanpuOutputKbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).KanpuOutputKbn

        Dim reportClassList As New List(Of String)

        If hojinKojinKbn.Equals(False) Then
            If "1".Equals(kazeikbn) Then

                Dim shzKaniForm = New ShzKaniInputBusinessLogic
                shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("Shz10PerShinkokushoKaniOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                ' Sheet 41 and the 511/512 pair are added every time. Sheet 42 follows only when
                ' target 4 has data, and 521/522 only when target 5 has data.
                reportClassList.Add("Shz10PerFuhyo41KaniOutputEdit")
                If CheckFuhyoOutPut(teiOutResultData, 4) Then
                    reportClassList.Add("Shz10PerFuhyo42KaniOutputEdit")
                End If
                reportClassList.Add("Shz10PerFuhyo511KaniOutputEdit")
                reportClassList.Add("Shz10PerFuhyo512KaniOutputEdit")
                If CheckFuhyoOutPut(teiOutResultData, 5) Then
                    reportClassList.Add("Shz10PerFuhyo521KaniOutputEdit")
                    reportClassList.Add("Shz10PerFuhyo522KaniOutputEdit")
                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_1Kbn Then
                            reportClassList.Add("Shz10PerT05x01xOutputEdit")
                        End If
                    End If

                End If


            ElseIf "0".Equals(kazeikbn) OrElse "2".Equals(kazeikbn) Then

                Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
                shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("Shz10PerShinkokushoIppanOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                ' Ippan sheets 11 and 21 are added every time, while 12 and 22 depend on targets 1
                ' and 2. Both pairs here use the Shz10Per names.
                reportClassList.Add("Shz10PerFuhyo11IppanOutputEdit")
                If CheckFuhyoOutPut(teiOutResultData, 1) Then
                    reportClassList.Add("Shz10PerFuhyo12IppanOutputEdit")
                End If

                reportClassList.Add("Shz10PerFuhyo21IppanOutputEdit")
                If CheckFuhyoOutPut(teiOutResultData, 2) Then
                    reportClassList.Add("Shz10PerFuhyo22IppanOutputEdit")
                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_1Kbn Then
                            reportClassList.Add("Shz10PerT05x01xOutputEdit")
                        End If
                        If tokurei5_2Kbn Then
                            reportClassList.Add("Shz10PerT05x02xOutputEdit")
                        End If
                    End If
                End If

                ' The shorter window applies to T05x03x, as in GetVR030Data. Its shared lower
                ' bound means a period ending before that bound gets none of the three special
                ' sheets.
                If userContext.Komonsaki.FromJigyoNendo <= New Date(2020, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_3Kbn Then
                            reportClassList.Add("Shz10PerT05x03xOutputEdit")
                        End If
                    End If
                End If

                ' kanpuOutputKbn forces the refund pair. Otherwise IppanKingaku8 must reach 1, so
                ' 0.99 adds nothing.
                If kanpuOutputKbn Then
                    '拡充申告書出力区分ON
                    reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                    reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                Else
                    '税額控除額計欄8が'0'より多い場合
                    If CDec(1) <= CDec(IppanKingaku8) Then
                        reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                        reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                    End If
                End If

            End If

        ElseIf hojinKojinKbn.Equals(True) Then
            ' The corporate branch is identical to the individual branch above for both Kani and
            ' Ippan.
            If "1".Equals(kazeikbn) Then

                Dim shzKaniForm = New ShzKaniInputBusinessLogic
                shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("Shz10PerShinkokushoKaniOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                reportClassList.Add("Shz10PerFuhyo41KaniOutputEdit")
                If CheckFuhyoOutPut(teiOutResultData, 4) Then
                    reportClassList.Add("Shz10PerFuhyo42KaniOutputEdit")
                End If
                reportClassList.Add("Shz10PerFuhyo511KaniOutputEdit")
                reportClassList.Add("Shz10PerFuhyo512KaniOutputEdit")

                If CheckFuhyoOutPut(teiOutResultData, 5) Then
                    reportClassList.Add("Shz10PerFuhyo521KaniOutputEdit")
                    reportClassList.Add("Shz10PerFuhyo522KaniOutputEdit")
                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_1Kbn Then
                            reportClassList.Add("Shz10PerT05x01xOutputEdit")
                        End If
                    End If
                End If

            ElseIf "0".Equals(kazeikbn) OrElse "2".Equals(kazeikbn) Then

                Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
                shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())

                reportClassList.Add("Shz10PerShinkokushoIppanOutputEdit")
                reportClassList.Add("Shz10PerKazeihyojunOutputEdit")

                reportClassList.Add("Shz10PerFuhyo11IppanOutputEdit")
                If CheckFuhyoOutPut(teiOutResultData, 1) Then
                    reportClassList.Add("Shz10PerFuhyo12IppanOutputEdit")
                End If

                reportClassList.Add("Shz10PerFuhyo21IppanOutputEdit")
                If CheckFuhyoOutPut(teiOutResultData, 2) Then
                    reportClassList.Add("Shz10PerFuhyo22IppanOutputEdit")
                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2023, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_1Kbn Then
                            reportClassList.Add("Shz10PerT05x01xOutputEdit")
                        End If
                        If tokurei5_2Kbn Then
                            reportClassList.Add("Shz10PerT05x02xOutputEdit")
                        End If
                    End If
                End If

                If userContext.Komonsaki.FromJigyoNendo <= New Date(2020, 9, 30) Then
                    If userContext.Komonsaki.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        If tokurei5_3Kbn Then
                            reportClassList.Add("Shz10PerT05x03xOutputEdit")
                        End If
                    End If
                End If

                If kanpuOutputKbn Then
                    '拡充申告書出力区分ON
                    reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                    reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                Else
                    '税額控除額計欄8が'0'より多い場合
                    If CDec(1) <= CDec(IppanKingaku8) Then
                        reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                        reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
                    End If
                End If
            End If
        End If

        Dim reportResultData As New ShzTeiFukusuOutResultData
        reportResultData.ReportData = shzKomonsakiInfoDataSet
        reportResultData.ReportClassIDList = reportClassList.ToArray

        Return reportResultData
    End Function

    ''' <summary>
    ''' ShzV272定数帳票のレポートデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetV272Data(ByVal userContext As Framework.Data.UserContextData) As ShzTeiFukusuOutResultData
        ' This runs for layout code "3". Only KazeiKbn decides the calculation: "1" goes to
        ' CalcKaniAll, and every other value, Nothing included, goes to CalcIppanAll, so
        ' ReportData is always set. Corporate status, date windows and kanpuOutputKbn play no part
        ' here.
        Dim teiOutLogic = New ShzV272TeiOutBusinessLogic
        Dim teiOutResultData = teiOutLogic.GetData(userContext)

        Dim shzKomonsakiInfoDataSet As DataSet

        Dim fuhyoframekbn As String = teiOutResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
        Dim reportClassList As New List(Of String)

        If "1".Equals(teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn) Then

            Dim shzKaniForm = New ShzKaniInputBusinessLogic
            shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

            reportClassList.Add("ShzV272ShinkokushoKaniOutputEdit")
            ' The Kani attachments reuse the Shz6Shu edit classes. Layout "0" adds Fuhyo5 and
            ' layout "1" adds Fuhyo4 plus 521/522. Any other value leaves only the Shinkokusho
            ' sheet.
            If fuhyoframekbn.Equals("0") Then
                reportClassList.Add("Shz6ShuFuhyo5OutputEdit")
            ElseIf fuhyoframekbn.Equals("1") Then
                reportClassList.Add("Shz6ShuFuhyo4OutputEdit")
                reportClassList.Add("Shz6ShuFuhyo521OutputEdit")
                reportClassList.Add("Shz6ShuFuhyo522OutputEdit")
            End If

        Else

            ' Both values are read inside the Else, so the V272 Ippan table row and
            ' TokuKazeiShiireKbn are needed only on the Ippan path.
            Dim IppanKingaku8 As Decimal = teiOutResultData.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).IppanKingaku8
            Dim tokuKazeiShiireKbn As Boolean = teiOutResultData.ShzBase.T_ShzBase(0).TokuKazeiShiireKbn


            Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
            shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())


            reportClassList.Add("ShzV272ShinkokushoIppanOutputEdit")

            ' When the flag is set, the TokuKazeiShiire sheet goes straight after the Shinkokusho
            ' sheet and before any attachment.
            If tokuKazeiShiireKbn Then
                reportClassList.Add("ShzV272TokuKazeiShiireOutputEdit")
            End If

            If fuhyoframekbn.Equals("0") Then
                reportClassList.Add("ShzV272Fuhyo2OutputEdit")
            ElseIf fuhyoframekbn.Equals("1") Then
                reportClassList.Add("ShzV272Fuhyo1OutputEdit")
                reportClassList.Add("ShzV272Fuhyo22OutputEdit")
            End If

            '税額控除額計欄8が'0'より多い場合
            If CDec(1) <= CDec(IppanKingaku8) Then
                ' There is no forcing flag in this function. The refund pair depends only on
                ' IppanKingaku8 being at least 1, so 0 or 0.5 adds nothing.
                reportClassList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                reportClassList.Add("ShzKanpuMeisaiUraOutputEdit")
            End If

        End If

        Dim reportResultData As New ShzTeiFukusuOutResultData
        reportResultData.ReportData = shzKomonsakiInfoDataSet
        reportResultData.ReportClassIDList = reportClassList.ToArray

        Return reportResultData

    End Function


    ''' <summary>
    ''' Shz6ShuV101定数帳票のレポートデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get6ShuData(ByVal userContext As Framework.Data.UserContextData) As ShzTeiFukusuOutResultData
        ' This runs for layout code "2". It builds the ID array from literals rather than a list.
        ' The layout test is "0" versus anything else, because it uses Else rather than ElseIf
        ' "1", so an unexpected code gets the multi-sheet set.
        Dim teiOutLogic = New Shz6ShuTeiOutBusinessLogic
        Dim teiOutResultData = teiOutLogic.GetData(userContext)

        Dim shzKomonsakiInfoDataSet As DataSet
        ' Every If below has an Else, so this array is assigned on every path and is never Nothing
        ' when returned.
        Dim reportClassID() As String

        Dim fuhyoframekbn As String = teiOutResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn

        If "1".Equals(teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn) Then

            Dim shzKaniForm = New ShzKaniInputBusinessLogic
            shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

            If "0".Equals(fuhyoframekbn) Then
                reportClassID = {"Shz6ShuShinkokushoKaniOutputEdit",
                                 "Shz6ShuFuhyo5OutputEdit"
                                }
            Else
                reportClassID = {"Shz6ShuShinkokushoKaniOutputEdit",
                                 "Shz6ShuFuhyo4OutputEdit",
                                 "Shz6ShuFuhyo521OutputEdit",
                                 "Shz6ShuFuhyo522OutputEdit"
                                }
            End If

        Else
            ' IppanKingaku8 comes from the Shz8per Ippan table even in this function, and the
            ' Ippan attachment sheets listed are the Shz8Per ones.
            Dim IppanKingaku8 As Decimal = teiOutResultData.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0).IppanKingaku8

            Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
            shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())

            If "0".Equals(fuhyoframekbn) Then

                ' The refund sheets need an amount strictly above zero. For example 0.5 qualifies
                ' here, though it would fail the at-least-1 test used for layouts "3" to "6"; 0
                ' and negative amounts add nothing.
                If CDec(0) < CDec(IppanKingaku8) Then
                    reportClassID = {"Shz6ShuShinkokushoIppanOutputEdit",
                                    "Shz8PerFuhyo2OutputEdit",
                                    "ShzKanpuMeisaiOmoteOutputEdit",
                                    "ShzKanpuMeisaiUraOutputEdit"
                                   }
                Else
                    reportClassID = {"Shz6ShuShinkokushoIppanOutputEdit",
                                "Shz8PerFuhyo2OutputEdit"
                               }
                End If

            Else

                If CDec(0) < CDec(IppanKingaku8) Then
                    reportClassID = {"Shz6ShuShinkokushoIppanOutputEdit",
                                 "Shz8PerFuhyo1OutputEdit",
                                 "Shz8PerFuhyo22OutputEdit",
                                 "ShzKanpuMeisaiOmoteOutputEdit",
                                 "ShzKanpuMeisaiUraOutputEdit"
                                }
                Else
                    reportClassID = {"Shz6ShuShinkokushoIppanOutputEdit",
                                 "Shz8PerFuhyo1OutputEdit",
                                 "Shz8PerFuhyo22OutputEdit"
                                }
                End If

            End If

        End If

        Dim reportResultData As New ShzTeiFukusuOutResultData
        reportResultData.ReportData = shzKomonsakiInfoDataSet
        reportResultData.ReportClassIDList = reportClassID

        Return reportResultData
    End Function


    ''' <summary>
    ''' Shz8PerV102定数帳票のレポートデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get8PerData(ByVal userContext As Framework.Data.UserContextData) As ShzTeiFukusuOutResultData
        ' This runs for layout code "1". It follows the same decision tree as Get6ShuData, with
        ' Shz8Per Shinkokusho sheets and Shz8Per Kani attachments.
        Dim teiOutLogic = New Shz8PerTeiOutBusinessLogic
        Dim teiOutResultData = teiOutLogic.GetData(userContext)

        Dim shzKomonsakiInfoDataSet As DataSet
        Dim reportClassID() As String

        Dim fuhyoframekbn As String = teiOutResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn

        If "1".Equals(teiOutResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn) Then

            Dim shzKaniForm = New ShzKaniInputBusinessLogic
            shzKomonsakiInfoDataSet = shzKaniForm.CalcKaniAll(userContext, teiOutResultData.GetAllDataSet())

            If "0".Equals(fuhyoframekbn) Then
                reportClassID = {"Shz8PerShinkokushoKaniOutputEdit",
                                 "Shz8PerFuhyo5OutputEdit"
                                }
            Else
                reportClassID = {"Shz8PerShinkokushoKaniOutputEdit",
                                 "Shz8PerFuhyo4OutputEdit",
                                 "Shz8PerFuhyo521OutputEdit",
                                 "Shz8PerFuhyo522OutputEdit"
                                }
            End If

        Else
            ' Row 0 of the Shz8per Ippan table must exist, but only on this non-Kani path, since
            ' the read sits inside the Else.
            Dim IppanKingaku8 As Decimal = teiOutResultData.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0).IppanKingaku8

            Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
            shzKomonsakiInfoDataSet = shzHonsokuForm.CalcIppanAll(userContext, teiOutResultData.GetAllDataSet())

            If "0".Equals(fuhyoframekbn) Then

                ' A strict comparison again: 1 or 0.01 adds the refund pair, and 0 does not.
                If CDec(0) < CDec(IppanKingaku8) Then
                    reportClassID = {"Shz8PerShinkokushoIppanOutputEdit",
                                    "Shz8PerFuhyo2OutputEdit",
                                    "ShzKanpuMeisaiOmoteOutputEdit",
                                    "ShzKanpuMeisaiUraOutputEdit"
                                   }
                Else
                    reportClassID = {"Shz8PerShinkokushoIppanOutputEdit",
                                "Shz8PerFuhyo2OutputEdit"
                               }
                End If

            Else

                If CDec(0) < CDec(IppanKingaku8) Then
                    reportClassID = {"Shz8PerShinkokushoIppanOutputEdit",
                                 "Shz8PerFuhyo1OutputEdit",
                                 "Shz8PerFuhyo22OutputEdit",
                                 "ShzKanpuMeisaiOmoteOutputEdit",
                                 "ShzKanpuMeisaiUraOutputEdit"
                                }
                Else
                    reportClassID = {"Shz8PerShinkokushoIppanOutputEdit",
                                 "Shz8PerFuhyo1OutputEdit",
                                 "Shz8PerFuhyo22OutputEdit"
                                }
                End If

            End If

        End If

        Dim reportResultData As New ShzTeiFukusuOutResultData
        reportResultData.ReportData = shzKomonsakiInfoDataSet
        reportResultData.ReportClassIDList = reportClassID

        Return reportResultData
    End Function

    ''' <summary>
    ''' Shz5PerV101定数帳票のレポートデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Private Function Get5PerData(ByVal userContext As Framework.Data.UserContextData) As ShzTeiFukusuOutResultData

        ' This is the fallback for every layout code not matched in GetData. It works on an
        ' untyped DataSet and reads cells by table and column name. A renamed table or column
        ' therefore fails only at run time.
        Dim resultData As New ShzTeiFukusuOutResultData

        ' Only ShzTeiOutData is kept from the GetData result, and the same DataSet is then passed
        ' to the calculation.
        Dim shzTeiOutResultDs As DataSet = New ShzTeiOutBusinessLogic().GetData(userContext).ShzTeiOutData

        '添付明細書の表示・出力では、控除対象の金額は関係しないので
        '控除対象金額データを取得しない。

        Dim reportDataSet As DataSet

        ' Row 0 of M_CmmKomonsakiInfo and of T_ShzBase must exist. NStr and NBool convert the raw
        ' cell values before they are compared.
        Dim kazeiKbn As String = NStr(shzTeiOutResultDs.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn"))
        Dim hojinKojinKbn As Boolean = NBool(shzTeiOutResultDs.Tables("M_CmmKomonsakiInfo").Rows(0)("HojinKojinKbn"))

        ' kanpuYoshikiKbn decides further down whether a client with a positive IppanKingaku8 gets
        ' ShzShireKojoMeisai sheets or the ShzKanpuMeisai pair.
        Dim kanpuYoshikiKbn As String = NStr(shzTeiOutResultDs.Tables("T_ShzBase").Rows(0)("KanpuYoshikiKbn"))

        '課税区分が'簡易課税'の場合
        If "1".Equals(kazeiKbn) Then
            '簡易計算処理
            Dim shzKaniForm = New ShzKaniInputBusinessLogic
            ' The calculation's return value, not shzTeiOutResultDs, becomes ReportData.
            reportDataSet = shzKaniForm.CalcKaniAll(userContext, shzTeiOutResultDs)
        Else
            '本則計算処理
            Dim shzHonsokuForm = New ShzHonsokuInputBusinessLogic
            reportDataSet = shzHonsokuForm.CalcIppanAll(userContext, shzTeiOutResultDs)
        End If

        'レポートsのリストを作成
        Dim reportClassIDList As ArrayList = New ArrayList
        Dim IppanKingaku8 As Decimal

        ' This matches the If above: "1" takes the Kani sheets, and every other value, including
        ' "0", "2" or an empty string, takes Case Else with the Ippan sheets.
        Select Case kazeiKbn
            Case "1" '//課税区分が簡易
                '申告書_簡易、
                'Shz5PerFuhyo5_1_Kani、
                'Shz5PerFuhyo5_2_Kani
                reportClassIDList.Add("ShzShinkokushoKaniOutputEdit")

                reportClassIDList.Add("ShzFuhyo5OutputEdit")
            Case Else '//課税区分が簡易以外
                '申告書_本則
                'Shz5PerFuhyo2_1_Ippan
                'Shz5PerFuhyo2_2_Ippan
                '控除明細書本店用、
                '控除明細書本店法人用
                reportClassIDList.Add("ShzShinkokushoIppanOutputEdit")

                ' This is read from shzTeiOutResultDs, the DataSet handed to CalcIppanAll, not
                ' from the returned reportDataSet. The T_ShzShinkokushoIppan table is needed only
                ' on this branch.
                IppanKingaku8 = NDec(shzTeiOutResultDs.Tables("T_ShzShinkokushoIppan").Rows(0)("IppanKingaku8"))

                reportClassIDList.Add("ShzFuhyo2OutputEdit")

                ' The test is strictly greater than zero. With kanpuYoshikiKbn "0", hojinKojinKbn
                ' picks the Hojin or the plain ShzShireKojoMeisai sheet. Any other kanpuYoshikiKbn
                ' adds the ShzKanpuMeisai pair instead, so 0.5 with code "1" gives Omote and Ura.
                If IppanKingaku8 > 0 Then
                    '控除明細書出力
                    If "0".Equals(kanpuYoshikiKbn) Then
                        If hojinKojinKbn Then
                            '法人出力
                            reportClassIDList.Add("ShzShireKojoMeisaiHojinOutputEdit")
                        Else
                            reportClassIDList.Add("ShzShireKojoMeisaiOutputEdit")
                        End If
                    Else
                        reportClassIDList.Add("ShzKanpuMeisaiOmoteOutputEdit")
                        reportClassIDList.Add("ShzKanpuMeisaiUraOutputEdit")
                    End If
                End If
        End Select

        ' ToArray(GetType(String)) builds a String array from the ArrayList in insertion order,
        ' and CType only changes the static type. Every element is a string literal, so the typed
        ' copy cannot fail on element type.
        resultData.ReportClassIDList = CType(reportClassIDList.ToArray(GetType(String)), String())
        resultData.ReportData = reportDataSet


        Return resultData
    End Function

    ''' <summary>
    ''' 申告書2枚目以降出力要否を調べる
    ''' </summary>
    ''' <param name="teiOutResultData">定数帳票データ</param>
    ''' <param name="target">対象申告書フラグ</param>
    ''' <returns>'A'～'C'のいずれかの列に'0'以外の金額が設定されている場合はtrue。それ以外はfalse。</returns>
    ''' <remarks>
    ''' ・申告書別表1（2） -1：前期以前課税資産の譲渡等に係る税額の控除額 
    ''' ・課税資産の譲渡等の対価の額の計算表1（2）-2：課税期間中に行った資産の譲渡・貸付け及び役務提供一覧表
    ''' ・課税資産の譲渡等の対価の額の計算表4（2）：軽減売上割合(5％又は10％)・経過措置対象資産を課税仕入れ等を行った場合の課税仕入れ等に係る消費税額の計算表
    ''' ・課税仕入れ等に係る消費税額の計算表5（2）-１：軽減売上割合(5％又は10％)を適用する課税資産の譲渡等がある場合の
    ''' 控除対象仕入税額等及び返還等対価素税額の計算書
    ''' ・課税仕入れ等に係る消費税額の計算表5（2）-２：経過措置対象資産の譲渡等を行った場合の控除対象仕入税額等及び返還等対価素税額の計算書
    ''' </remarks>
    Private Function CheckFuhyoOutPut(ByVal teiOutResultData As Shz10PerTeiOutResultData, ByVal target As Integer) As Boolean
        ' rtn starts False and only a nonzero amount found below sets it. A target other than 1,
        ' 2, 4 or 5 returns False unchanged. For each target, columns A, B and C of row 0 are
        ' scanned in that order, and the scan stops at the first hit.
        Dim rtn As Boolean = False

        If target = 1 Then
            ' Row 0 must exist. Column names are built with String.Format, and the row's string
            ' indexer throws ArgumentException for a name the table lacks, so every range below
            ' must match the schema.
            Dim teiFhyo1_2Ippan = teiOutResultData.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)

            ' For target 1 with t = "B", the scan reads Fhyo1_2Kingaku1_1B and 5_1B, then
            ' Fhyo1_2Kingaku1B to 9B, then 11B to 15B. Column A skips the 11 to 15 range, only
            ' column C also reads the _2 variants, and row 10 is never read.
            For Each t As String In New String() {"A", "B", "C"}
                '「還付額」または「金額」に金額０以外のデータある場合
                If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku1_1{0}", t))) <> 0 OrElse
                    NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku5_1{0}", t))) <> 0 Then
                    rtn = True
                    Exit For
                End If
                ' The C-only test does not exit the loop. A hit here only makes the later scans
                ' skip through Not rtn, and the final If rtn ends the loop.
                If Not rtn AndAlso t.Equals("C") Then
                    If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku1_2{0}", t))) <> 0 OrElse
                        NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku5_2{0}", t))) <> 0 Then
                        rtn = True
                    End If
                End If
                '1～9行目
                If Not rtn Then
                    ' Exit For inside this loop leaves only the row loop. The column loop is left
                    ' through the If rtn check at the bottom.
                    For n As Integer = 1 To 9
                        If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                If Not rtn AndAlso (t.Equals("B") OrElse t.Equals("C")) Then
                    For n As Integer = 11 To 15
                        If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo1_2Ippan = Nothing
        ElseIf target = 2 Then
            Dim teiFhyo2_2Ippan = teiOutResultData.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)

            For Each t As String In New String() {"A", "B", "C"}
                ' For target 2, a nonzero row 1 sets rtn at once; a zero row 1 falls back to rows
                ' 9 and 10. Column C then also reads 11 to 13, and every column reads 14 to 25.
                ' Rows 2 to 8 are not read. Example: column A with rows 1, 9 and 10 zero and 20A =
                ' 500 returns True from the last loop.
                If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku1{0}", t))) = 0 Then
                    If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku9{0}", t))) <> 0 OrElse
                        NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku10{0}", t))) <> 0 Then
                        rtn = True
                    End If
                Else
                    rtn = True
                End If
                If Not rtn AndAlso t.Equals("C") Then
                    For n As Integer = 11 To 13
                        If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                If Not rtn Then
                    For n As Integer = 14 To 25
                        If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If

                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo2_2Ippan = Nothing

        ElseIf target = 4 Then
            Dim teiFhyo4_2Kani = teiOutResultData.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)

            For Each t As String In New String() {"A", "B", "C"}
                '「還付額」に値があればtrue
                If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku1_1{0}", t))) <> 0 Then
                    rtn = True
                    Exit For
                End If
                If Not rtn Then
                    '1～9行目
                    For n As Integer = 1 To 9
                        If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                    If Not rtn Then
                        If t.Equals("B") OrElse t.Equals("C") Then
                            For n As Integer = 11 To 15
                                If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku{0}{1}", n, t))) <> 0 Then
                                    rtn = True
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                End If
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo4_2Kani = Nothing

        ElseIf target = 5 Then
            Dim teiFhyo5_2Kani = teiOutResultData.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)

            For Each t As String In New String() {"A", "B", "C"}
                ' For target 5, all 37 rows of each column are read. A lone nonzero
                ' Fhyo5_2Kingaku37C is found only after A and B are fully scanned, 111 cells in
                ' all.
                For n As Integer = 1 To 37
                    If NDec(teiFhyo5_2Kani(String.Format("Fhyo5_2Kingaku{0}{1}", n, t))) <> 0 Then
                        rtn = True
                        Exit For
                    End If
                Next
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo5_2Kani = Nothing

        End If
        Return rtn
    End Function
    Private Function CheckFuhyoOutPut(ByVal teiOutResultData As ShzVR030TeiOutResultData, ByVal target As Integer) As Boolean
        ' This matches the Shz10PerTeiOutResultData overload for targets 1, 4 and 5, reading the
        ' same Shz10Per tables from the VR030 result. Target 2 reads ShzVR030Fhyo2_2Ippan instead,
        ' and its last row range runs one row further.
        Dim rtn As Boolean = False

        If target = 1 Then

            Dim teiFhyo1_2Ippan = teiOutResultData.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)

            For Each t As String In New String() {"A", "B", "C"}
                '「還付額」または「金額」に金額０以外のデータある場合
                If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku1_1{0}", t))) <> 0 OrElse
                    NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku5_1{0}", t))) <> 0 Then
                    rtn = True
                    Exit For
                End If
                If Not rtn AndAlso t.Equals("C") Then
                    If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku1_2{0}", t))) <> 0 OrElse
                        NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku5_2{0}", t))) <> 0 Then
                        rtn = True
                    End If
                End If
                '1～9行目
                If Not rtn Then
                    For n As Integer = 1 To 9
                        If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                If Not rtn AndAlso (t.Equals("B") OrElse t.Equals("C")) Then
                    For n As Integer = 11 To 15
                        If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo1_2Ippan = Nothing
        ElseIf target = 2 Then
            Dim teiFhyo2_2Ippan = teiOutResultData.ShzVR030Fhyo2_2Ippan.T_ShzVR030Fhyo2_2Ippan(0)

            For Each t As String In New String() {"A", "B", "C"}
                If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku1{0}", t))) = 0 Then
                    If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku9{0}", t))) <> 0 OrElse
                        NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku10{0}", t))) <> 0 Then
                        rtn = True
                    End If
                Else
                    rtn = True
                End If
                If Not rtn AndAlso t.Equals("C") Then
                    For n As Integer = 11 To 13
                        If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                If Not rtn Then
                    ' This range is 14 to 26, where the Shz10Per overload stops at 25. The typed
                    ' row must have column 26 in each of A, B and C.
                    For n As Integer = 14 To 26
                        If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If

                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo2_2Ippan = Nothing

        ElseIf target = 4 Then
            Dim teiFhyo4_2Kani = teiOutResultData.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)

            For Each t As String In New String() {"A", "B", "C"}
                '「還付額」に値があればtrue
                If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku1_1{0}", t))) <> 0 Then
                    rtn = True
                    Exit For
                End If
                If Not rtn Then
                    '1～9行目
                    For n As Integer = 1 To 9
                        If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                    If Not rtn Then
                        If t.Equals("B") OrElse t.Equals("C") Then
                            For n As Integer = 11 To 15
                                If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku{0}{1}", n, t))) <> 0 Then
                                    rtn = True
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                End If
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo4_2Kani = Nothing

        ElseIf target = 5 Then
            Dim teiFhyo5_2Kani = teiOutResultData.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)

            For Each t As String In New String() {"A", "B", "C"}
                For n As Integer = 1 To 37
                    If NDec(teiFhyo5_2Kani(String.Format("Fhyo5_2Kingaku{0}{1}", n, t))) <> 0 Then
                        rtn = True
                        Exit For
                    End If
                Next
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo5_2Kani = Nothing

        End If
        Return rtn
    End Function
    Private Function CheckFuhyoOutPut(ByVal teiOutResultData As ShzVR051TeiOutResultData, ByVal target As Integer) As Boolean
        ' Targets 1, 4 and 5 behave as in the other overloads. Target 2 reads
        ' ShzVR051Fhyo2_2Ippan, whose row numbers are shifted by two.
        Dim rtn As Boolean = False

        If target = 1 Then
            Dim teiFhyo1_2Ippan = teiOutResultData.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)

            For Each t As String In New String() {"A", "B", "C"}
                '「還付額」または「金額」に金額０以外のデータある場合
                If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku1_1{0}", t))) <> 0 OrElse
                    NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku5_1{0}", t))) <> 0 Then
                    rtn = True
                    Exit For
                End If
                If Not rtn AndAlso t.Equals("C") Then
                    If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku1_2{0}", t))) <> 0 OrElse
                        NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku5_2{0}", t))) <> 0 Then
                        rtn = True
                    End If
                End If
                '1～9行目
                If Not rtn Then
                    For n As Integer = 1 To 9
                        If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                If Not rtn AndAlso (t.Equals("B") OrElse t.Equals("C")) Then
                    For n As Integer = 11 To 15
                        If NDec(teiFhyo1_2Ippan(String.Format("Fhyo1_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo1_2Ippan = Nothing
        ElseIf target = 2 Then
            Dim teiFhyo2_2Ippan = teiOutResultData.ShzVR051Fhyo2_2Ippan.T_ShzVR051Fhyo2_2Ippan(0)

            For Each t As String In New String() {"A", "B", "C"}
                ' When row 1 is zero, any of rows 9 to 12 sets rtn; column C then reads 13 to 15,
                ' and every column reads 16 to 28. Example: column B with only Fhyo2_2Kingaku11B =
                ' 3 returns True here. In the Shz10Per overload, row 11 is read only for column C.
                If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku1{0}", t))) = 0 Then
                    If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku9{0}", t))) <> 0 OrElse
                        NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku10{0}", t))) <> 0 OrElse
                        NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku11{0}", t))) <> 0 OrElse
                        NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku12{0}", t))) <> 0 Then
                        rtn = True
                    End If
                Else
                    rtn = True
                End If
                If Not rtn AndAlso t.Equals("C") Then
                    For n As Integer = 13 To 15
                        If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If
                If Not rtn Then
                    For n As Integer = 16 To 28
                        If NDec(teiFhyo2_2Ippan(String.Format("Fhyo2_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                End If

                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo2_2Ippan = Nothing

        ElseIf target = 4 Then
            Dim teiFhyo4_2Kani = teiOutResultData.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)

            For Each t As String In New String() {"A", "B", "C"}
                '「還付額」に値があればtrue
                If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku1_1{0}", t))) <> 0 Then
                    rtn = True
                    Exit For
                End If
                If Not rtn Then
                    '1～9行目
                    For n As Integer = 1 To 9
                        If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku{0}{1}", n, t))) <> 0 Then
                            rtn = True
                            Exit For
                        End If
                    Next
                    If Not rtn Then
                        If t.Equals("B") OrElse t.Equals("C") Then
                            For n As Integer = 11 To 15
                                If NDec(teiFhyo4_2Kani(String.Format("Fhyo4_2Kingaku{0}{1}", n, t))) <> 0 Then
                                    rtn = True
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                End If
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo4_2Kani = Nothing

        ElseIf target = 5 Then
            Dim teiFhyo5_2Kani = teiOutResultData.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)

            For Each t As String In New String() {"A", "B", "C"}
                For n As Integer = 1 To 37
                    If NDec(teiFhyo5_2Kani(String.Format("Fhyo5_2Kingaku{0}{1}", n, t))) <> 0 Then
                        rtn = True
                        Exit For
                    End If
                Next
                'データがあればこの段階で処理を抜ける
                If rtn Then
                    Exit For
                End If
            Next
            teiFhyo5_2Kani = Nothing

        End If
        Return rtn
    End Function


    ''' <summary>
    ''' 申告書種類1-8解析処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキ</param>
    ''' <param name="userContextList">ユーザコンテキリスト（組織内ID分保持）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShinkokushoYoshikiKbn(ByVal userContext As Framework.Data.UserContextData, ByVal userContextList As List(Of Framework.Data.UserContextData)) _
                                        As Dictionary(Of Integer, String)
        ' Keys are each context's Komonsaki.NaibuID, and values are the raw ShinkokushoYoshikiKbn,
        ' the same code GetData dispatches on. An empty list gives an empty dictionary.
        Dim rtnDic As New Dictionary(Of Integer, String)
        Dim baseData As ShzBaseData
        ' One ShzBaseDac instance serves every SelectInfo call in the loop.
        Dim baseDac As New ShzBaseDac
        For Each item In userContextList
            baseData = DirectCast(baseDac.SelectInfo(item.JimushoID,
                                                        item.Komonsaki.NaibuID,
                                                         Nothing, Nothing,
                                                         item.SubSystemVersion), ShzBaseData)
            ' Using disposes each loaded ShzBaseData at the end of the iteration. The dictionary
            ' keeps only the code string, not the data object.
            Using baseData
                ' A context whose T_ShzBase has no rows is left out, so callers must expect
                ' missing keys rather than an empty value.
                If baseData.T_ShzBase.Count > 0 Then
                    ' Dictionary.Add throws ArgumentException when two contexts share a NaibuID,
                    ' so the list must hold distinct IDs.
                    rtnDic.Add(item.Komonsaki.NaibuID, baseData.T_ShzBase(0).ShinkokushoYoshikiKbn)
                End If
            End Using
        Next item
        baseDac = Nothing
        Return rtnDic
    End Function


End Class
