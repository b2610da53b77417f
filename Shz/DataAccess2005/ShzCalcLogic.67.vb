' Runs the full tax calculation for one dataset by calling a chain of per-form calculation methods
' in a fixed order. Each step takes the DataSet the previous step returned and passes its own
' result to the next step, so later forms read totals that earlier forms wrote. IppanAll and
' KaniAll choose the chain from HojinKojinKbn in M_CmmKomonsakiInfo, ShinkokushoYoshikiKbn and
' FuhyoYoshikiKbn in T_ShzBase, and NiwaritokureiKbn. The private helpers below this region either
' derive one deduction amount or clamp numeric, percentage and date values into bounds.
Imports System.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute.Service


Partial Public Class ShzCalcLogic

    '保留状態（複数表の相互参照が必要な項目への対応)


#Region "個別計算処理"

    ''' <summary>
    ''' Builds the chain for the IppanAll calculation and returns the DataSet produced by its last
    ''' step. If an OverflowException occurs, it logs the error and returns whatever DataSet the
    ''' chain had reached, so later forms keep their earlier values. Other exceptions are not caught
    ''' and pass to the caller.
    ''' </summary>
    Public Function IppanAll(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' ds2 carries the result from one step to the next. It starts as the input, so an overflow
        ' in the first step returns the input unchanged.
        Dim ds2 As DataSet = ds
        Try
            ' Both tables must hold at least one row. Only row 0 is read, and an empty or missing
            ' table raises an exception that the OverflowException handler does not catch.
            Dim masterRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
            Dim baseRow As DataRow = ds.Tables("T_ShzBase").Rows(0)
            ' A False HojinKojinKbn takes the corporate path (法人). A True value takes the
            ' individual path in the Else branch.
            If Not ShzNullReplace.NBool(masterRow("HojinKojinKbn")) Then
                '法人（個人以外）
                '仮払仮受の処理
                If ds.Tables("T_ShzKanpuShiireKingaku") IsNot Nothing AndAlso ds.Tables("T_ShzKanpuShiireKingaku").Rows.Count > 0 Then
                    ' For corporate data, the T_ShzKanpuShiireKingaku detail runs before any form,
                    ' so the forms below see its output. On the individual path it runs last
                    ' instead.
                    ds2 = KanpushinkokuMeisaiHojin(userContext, ds2)
                End If
                ' Any value other than "0" through "5", including an empty one, falls to Case
                ' Else.
                Select Case ShzNullReplace.NStr(baseRow("ShinkokushoYoshikiKbn"))
                    Case "0"
                        ds2 = ShireKojoMeisaiHojin(userContext, ds2)
                        ds2 = Fuhyo2(userContext, ds2)
                        ds2 = ShinkokushoIppan(userContext, ds2)

                    Case "1", "2"
                        ' Codes "1" and "2" run the same four steps. Fuhyo2 runs before Fuhyo22,
                        ' then Fuhyo1, then the return itself, so each form can use the forms
                        ' computed before it.
                        ds2 = Shz8PerFuhyo2(userContext, ds2)
                        ds2 = Shz8PerFuhyo22(userContext, ds2)
                        ds2 = Shz8PerFuhyo1(userContext, ds2)
                        ds2 = Shz8PerShinkokushoIppan(userContext, ds2)

                    Case "3"
                        ' Code "3" adds ShzV272TokuKazeiShiire between Fuhyo1 and the return, so
                        ' the return sees its output.
                        ds2 = ShzV272Fuhyo2(userContext, ds2)
                        ds2 = ShzV272Fuhyo22(userContext, ds2)
                        ds2 = ShzV272Fuhyo1(userContext, ds2)
                        ds2 = ShzV272TokuKazeiShiire(userContext, ds2)
                        ds2 = ShzV272ShinkokushoIppan(userContext, ds2)

                    Case "4"
                        ds2 = Shz10PerT05x01x(userContext, ds2)
                        ds2 = Shz10PerT05x02x(userContext, ds2)
                        ds2 = Shz10PerT05x03x(userContext, ds2)
                        ' The Fuhyo22/Fuhyo21 pair runs twice. On the second pass each form reads
                        ' values the other wrote on the first pass, which settles the items that
                        ' refer to each other across tables.
                        ds2 = Shz10PerFuhyo22Ippan(userContext, ds2)
                        ds2 = Shz10PerFuhyo21Ippan(userContext, ds2)
                        ds2 = Shz10PerFuhyo22Ippan(userContext, ds2)
                        ds2 = Shz10PerFuhyo21Ippan(userContext, ds2)
                        ds2 = Shz10PerFuhyo12Ippan(userContext, ds2)
                        ds2 = Shz10PerFuhyo11Ippan(userContext, ds2)
                        ds2 = Shz10PerKazeihyojun(userContext, ds2)
                        ds2 = Shz10PerShinkokushoIppan(userContext, ds2)
                    Case "5"
                        ds2 = Shz10PerT05x01x(userContext, ds2)
                        ds2 = Shz10PerT05x02x(userContext, ds2)
                        ds2 = Shz10PerT05x03x(userContext, ds2)
                        ' Only "1" takes the split 21_22 / 12 / 11 forms. Any other
                        ' FuhyoYoshikiKbn value, including empty, takes the combined 23/13 forms.
                        If ShzNullReplace.NStr(baseRow("FuhyoYoshikiKbn")) = "1" Then
                            ds2 = ShzVR030Fuhyo21_22(userContext, ds2)
                            ds2 = Shz10PerFuhyo12Ippan(userContext, ds2)
                            ds2 = Shz10PerFuhyo11Ippan(userContext, ds2)
                        Else
                            ds2 = ShzVR030Fuhyo23(userContext, ds2)
                            ds2 = ShzVR030Fuhyo13(userContext, ds2)
                        End If
                        ds2 = Shz10PerKazeihyojun(userContext, ds2)
                        ds2 = Shz10PerShinkokushoIppan(userContext, ds2)

                    Case Else
                        ' When NiwaritokureiKbn is True, the T05x and Fuhyo chain is skipped and
                        ' only ShzVR051Fuhyo6 runs. Kazeihyojun and the return still run on both
                        ' branches.
                        If Not ShzNullReplace.NBool(baseRow("NiwaritokureiKbn")) Then
                            ds2 = Shz10PerT05x01x(userContext, ds2)
                            ds2 = Shz10PerT05x02x(userContext, ds2)
                            'VR051対応
                            If ShzNullReplace.NStr(baseRow("FuhyoYoshikiKbn")) = "1" Then
                                ds2 = ShzVR051Fuhyo21_22(userContext, ds2)
                                ds2 = Shz10PerFuhyo12Ippan(userContext, ds2)
                                ds2 = Shz10PerFuhyo11Ippan(userContext, ds2)
                            Else
                                ds2 = ShzVR051Fuhyo23(userContext, ds2)
                                ' The combined branch pairs ShzVR051Fuhyo23 with ShzVR030Fuhyo13,
                                ' the same Fuhyo13 step that code "5" uses.
                                ds2 = ShzVR030Fuhyo13(userContext, ds2)
                            End If
                        Else
                            ds2 = ShzVR051Fuhyo6(userContext, ds2)
                        End If

                        ds2 = Shz10PerKazeihyojun(userContext, ds2)
                        ds2 = ShzVR051ShinkokushoIppan(userContext, ds2)


                End Select
            Else
                ' 個人
                'シートID・成果物のみ表示
                Select Case ShzNullReplace.NStr(baseRow("ShinkokushoYoshikiKbn"))
                    Case "0"
                        ' Individual code "0" first builds the J/N/F transaction steps and the
                        ' sales and purchase totals, then the deduction detail, then Fuhyo2 and
                        ' the return.
                        ds2 = KazeiTorihikiJ(userContext, ds2)
                        ds2 = KazeiTorihikiN(userContext, ds2)
                        ds2 = KazeiTorihikiF(userContext, ds2)
                        ds2 = KazeiUriage(userContext, ds2)
                        ds2 = KazeiShire(userContext, ds2)
                        ds2 = ShireKojoMeisai(userContext, ds2)
                        ds2 = Fuhyo2(userContext, ds2)
                        ds2 = ShinkokushoIppan(userContext, ds2)


                    Case "1", "2", "3"
                        '* VR272用個人計算処理追加
                        ds2 = ShzV272KazeiTorihikiJ(userContext, ds2)
                        ds2 = ShzV272KazeiTorihikiN(userContext, ds2)
                        ds2 = ShzV272KazeiTorihikiF(userContext, ds2)
                        ds2 = ShzV272KazeiUriage(userContext, ds2)
                        ds2 = ShzV272KazeiShire(userContext, ds2)

                        ds2 = Shz8PerKazeiTorihikiJ(userContext, ds2)
                        ds2 = Shz8PerKazeiTorihikiN(userContext, ds2)
                        ds2 = Shz8PerKazeiTorihikiF(userContext, ds2)
                        ds2 = Shz8PerKazeiUriage(userContext, ds2)
                        ds2 = Shz8PerKazeiShire(userContext, ds2)
                        ' This repeats the outer test. Case Else here can only be reached with
                        ' "3".
                        Select Case ShzNullReplace.NStr(baseRow("ShinkokushoYoshikiKbn"))
                            Case "1", "2"
                                ds2 = Shz8PerFuhyo2(userContext, ds2)
                                ds2 = Shz8PerFuhyo22(userContext, ds2)
                                ds2 = Shz8PerFuhyo1(userContext, ds2)
                                ds2 = Shz8PerShinkokushoIppan(userContext, ds2)
                            Case Else

                                ds2 = ShzV272Fuhyo2(userContext, ds2)
                                ds2 = ShzV272Fuhyo22(userContext, ds2)
                                ds2 = ShzV272Fuhyo1(userContext, ds2)
                                ds2 = ShzV272TokuKazeiShiire(userContext, ds2)
                                ds2 = ShzV272ShinkokushoIppan(userContext, ds2)
                        End Select


                    Case "4", "5"
                        ' The five Shz10PerKazei steps feed the T05x steps, which the forms then
                        ' read.
                        ds2 = Shz10PerKazeiJigyo(userContext, ds2)
                        ds2 = Shz10PerKazeiNogyo(userContext, ds2)
                        ds2 = Shz10PerKazeiFudosan(userContext, ds2)
                        ds2 = Shz10PerKazeiUriage(userContext, ds2)
                        ds2 = Shz10PerKazeiShiire(userContext, ds2)
                        ds2 = Shz10PerT05x01x(userContext, ds2)
                        ds2 = Shz10PerT05x02x(userContext, ds2)
                        ds2 = Shz10PerT05x03x(userContext, ds2)
                        ' Code "5" picks its forms by FuhyoYoshikiKbn as on the corporate path.
                        ' Code "4" always uses the double Fuhyo22/Fuhyo21 pass.
                        If ShzNullReplace.NStr(baseRow("ShinkokushoYoshikiKbn")) = "5" Then
                            If ShzNullReplace.NStr(baseRow("FuhyoYoshikiKbn")) = "1" Then
                                ds2 = ShzVR030Fuhyo21_22(userContext, ds2)
                                ds2 = Shz10PerFuhyo12Ippan(userContext, ds2)
                                ds2 = Shz10PerFuhyo11Ippan(userContext, ds2)
                            Else
                                ds2 = ShzVR030Fuhyo23(userContext, ds2)
                                ds2 = ShzVR030Fuhyo13(userContext, ds2)
                            End If
                        Else
                            ds2 = Shz10PerFuhyo22Ippan(userContext, ds2)
                            ds2 = Shz10PerFuhyo21Ippan(userContext, ds2)
                            ds2 = Shz10PerFuhyo22Ippan(userContext, ds2)
                            ds2 = Shz10PerFuhyo21Ippan(userContext, ds2)
                            ds2 = Shz10PerFuhyo12Ippan(userContext, ds2)
                            ds2 = Shz10PerFuhyo11Ippan(userContext, ds2)
                        End If

                        ds2 = Shz10PerKazeihyojun(userContext, ds2)
                        ds2 = Shz10PerShinkokushoIppan(userContext, ds2)

                    Case Else

                        ' Every individual code outside "0" to "5", including an empty one, uses
                        ' the VR060 transaction steps before the same NiwaritokureiKbn split as
                        ' the corporate Case Else.
                        ds2 = ShzVR060KazeiJigyo(userContext, ds2)
                        ds2 = ShzVR060KazeiNogyo(userContext, ds2)
                        ds2 = ShzVR060KazeiFudosan(userContext, ds2)
                        ds2 = ShzVR060KazeiUriage(userContext, ds2)
                        ds2 = ShzVR060KazeiShiire(userContext, ds2)

                        If Not ShzNullReplace.NBool(baseRow("NiwaritokureiKbn")) Then
                            ds2 = Shz10PerT05x01x(userContext, ds2)
                            ds2 = Shz10PerT05x02x(userContext, ds2)
                            'VR051対応
                            If ShzNullReplace.NStr(baseRow("FuhyoYoshikiKbn")) = "1" Then
                                ds2 = ShzVR051Fuhyo21_22(userContext, ds2)
                                ds2 = Shz10PerFuhyo12Ippan(userContext, ds2)
                                ds2 = Shz10PerFuhyo11Ippan(userContext, ds2)
                            Else
                                ds2 = ShzVR051Fuhyo23(userContext, ds2)
                                ds2 = ShzVR030Fuhyo13(userContext, ds2)
                            End If
                        Else
                            'FOR VR051 2013-04-09↓↓↓
                            ds2 = ShzVR051Fuhyo6(userContext, ds2)
                        End If

                        ds2 = Shz10PerKazeihyojun(userContext, ds2)
                        ds2 = ShzVR051ShinkokushoIppan(userContext, ds2)


                End Select

                '仮払仮受の処理
                If ds.Tables("T_ShzKanpuShiireKingaku") IsNot Nothing AndAlso ds.Tables("T_ShzKanpuShiireKingaku").Rows.Count > 0 Then
                    ' This runs after all forms, so it works on the finished form values rather
                    ' than feeding them.
                    ds2 = KanpushinkokuMeisaiKojin(userContext, ds2)
                End If
            End If
            Return ds2
        Catch ex As OverflowException
            ' On overflow the error is logged and the partly computed ds2 is returned instead of
            ' being thrown.
            Logger.Instance.WriteLine(LogLevel.Error_, "消費税計算処理でオーバーフローが発生しました。")
            Logger.Instance.WriteLine(LogLevel.Error_, ex.ToString)
            Return ds2
        Finally
            ' isF2SecondCalc is reset to False after every call, whether the call returns
            ' normally, overflows, or throws something else.
            isF2SecondCalc = False
        End Try

    End Function

    ''' <summary>
    ''' Builds the chain for the KaniAll calculation with the same step-passing rules and the same
    ''' overflow handling as IppanAll. The corporate and individual split is made inside each code's
    ''' branch rather than around the whole selection.
    ''' </summary>
    Public Function KaniAll(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim ds2 As DataSet = ds
        Dim masterRow As DataRow
        Dim baseRow As DataRow
        Try
            ' As in IppanAll, both tables need a row 0, and a missing row is not caught.
            masterRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
            baseRow = ds.Tables("T_ShzBase").Rows(0)
            ' Any code other than "0" through "5" goes to Case Else.
            Select Case ShzNullReplace.NStr(baseRow("ShinkokushoYoshikiKbn"))
                Case "0"
                    '単一業種
                    If Not ShzNullReplace.NBool(masterRow("HojinKojinKbn")) Then
                        '法人（個人以外はシートID・成果物のみ）
                        ds2 = ShireKojoMeisaiHojin(userContext, ds2)
                    Else
                        ds2 = KazeiTorihikiJ(userContext, ds2)

                        ds2 = KazeiTorihikiN(userContext, ds2)
                        ds2 = KazeiTorihikiF(userContext, ds2)
                        ds2 = KazeiUriage(userContext, ds2)
                        ds2 = KazeiShire(userContext, ds2)
                        ds2 = ShireKojoMeisai(userContext, ds2)
                    End If
                    ds2 = Fuhyo5(userContext, ds2)
                    ds2 = ShinkokushoKani(userContext, ds2)

                Case "1", "2", "3"
                    ' A True HojinKojinKbn is the individual case here, so only individuals build
                    ' the V272 and 8Per transaction steps. Corporate data goes straight to the
                    ' forms.
                    If ShzNullReplace.NBool(masterRow("HojinKojinKbn")) Then
                        '個人
                        ' ※本体処理は計算ロジック上、アウトライン処理と全く同じ処理となっていた為、
                        ' ※こちらで呼び出し
                        ds2 = ShzV272KazeiTorihikiJ(userContext, ds2)
                        ds2 = ShzV272KazeiTorihikiN(userContext, ds2)
                        ds2 = ShzV272KazeiTorihikiF(userContext, ds2)
                        ds2 = ShzV272KazeiUriage(userContext, ds2)
                        ds2 = ShzV272KazeiShire(userContext, ds2)

                        ds2 = Shz8PerKazeiTorihikiJ(userContext, ds2)
                        ds2 = Shz8PerKazeiTorihikiN(userContext, ds2)
                        ds2 = Shz8PerKazeiTorihikiF(userContext, ds2)
                        ds2 = Shz8PerKazeiUriage(userContext, ds2)
                        ds2 = Shz8PerKazeiShire(userContext, ds2)
                    End If
                    Select Case ShzNullReplace.NStr(baseRow("ShinkokushoYoshikiKbn"))
                        ' "1" uses the 8Per forms. "2" and "3" use the Shz6Shu forms for 5, 52 and
                        ' the return but still share Shz8PerFuhyo4.
                        Case "1"
                            ds2 = Shz8PerFuhyo5(userContext, ds2)
                            ds2 = Shz8PerFuhyo52(userContext, ds2)
                            ds2 = Shz8PerFuhyo4(userContext, ds2)
                            ds2 = Shz8PerShinkokushoKani(userContext, ds2)
                        Case Else
                            'ここの計算に関しては「02_機能設計」に定義が無かったので
                            '既存の有るものを流用しました

                            ds2 = Shz6ShuFuhyo5(userContext, ds2)
                            ds2 = Shz6ShuFuhyo52(userContext, ds2)
                            ds2 = Shz8PerFuhyo4(userContext, ds2)
                            ds2 = Shz6ShuShinkokushoKani(userContext, ds2)
                    End Select


                Case "4"

                    '複数の業種を含む場合
                    If Not ShzNullReplace.NBool(masterRow("HojinKojinKbn")) Then
                        '個人のみ処理を行う
                    Else
                        ' For "4", corporate data skips the transaction steps entirely. The empty
                        ' Then branch is the corporate case.
                        ds2 = Shz10PerKazeiJigyo(userContext, ds2)
                        ds2 = Shz10PerKazeiNogyo(userContext, ds2)
                        ds2 = Shz10PerKazeiFudosan(userContext, ds2)
                        ds2 = Shz10PerKazeiUriage(userContext, ds2)
                        ds2 = Shz10PerKazeiShiire(userContext, ds2)
                    End If
                    ds2 = Shz10PerT05x01x(userContext, ds2)
                    ' The Fuhyo52Kani/Fuhyo51Kani pair runs twice so that each sees the other's
                    ' first-pass values before Fuhyo42Kani and Fuhyo41Kani read them.
                    ds2 = Shz10PerFuhyo52Kani(userContext, ds2)
                    ds2 = Shz10PerFuhyo51Kani(userContext, ds2)
                    ds2 = Shz10PerFuhyo52Kani(userContext, ds2)
                    ds2 = Shz10PerFuhyo51Kani(userContext, ds2)
                    ds2 = Shz10PerFuhyo42Kani(userContext, ds2)
                    ds2 = Shz10PerFuhyo41Kani(userContext, ds2)
                    ds2 = Shz10PerKazeihyojun(userContext, ds2)
                    ds2 = Shz10PerShinkokushoKani(userContext, ds2)


                Case "5"
                    '複数の業種を含む場合
                    If Not ShzNullReplace.NBool(masterRow("HojinKojinKbn")) Then
                        '個人のみ処理を行う
                    Else
                        ds2 = Shz10PerKazeiJigyo(userContext, ds2)
                        ds2 = Shz10PerKazeiNogyo(userContext, ds2)
                        ds2 = Shz10PerKazeiFudosan(userContext, ds2)
                        ds2 = Shz10PerKazeiUriage(userContext, ds2)
                        ds2 = Shz10PerKazeiShiire(userContext, ds2)
                    End If
                    ds2 = Shz10PerT05x01x(userContext, ds2)
                    'VR051対応
                    If ShzNullReplace.NStr(baseRow("FuhyoYoshikiKbn")) = "1" Then
                        ds2 = Shz10PerFuhyo52Kani(userContext, ds2)
                        ds2 = Shz10PerFuhyo51Kani(userContext, ds2)
                        ds2 = Shz10PerFuhyo52Kani(userContext, ds2)
                        ds2 = Shz10PerFuhyo51Kani(userContext, ds2)
                        ds2 = Shz10PerFuhyo42Kani(userContext, ds2)
                        ds2 = Shz10PerFuhyo41Kani(userContext, ds2)
                    Else
                        ds2 = ShzVR030Fuhyo53(userContext, ds2)
                        ds2 = ShzVR030Fuhyo43(userContext, ds2)
                    End If

                    ds2 = Shz10PerKazeihyojun(userContext, ds2)
                    ds2 = Shz10PerShinkokushoKani(userContext, ds2)

                Case Else
                    '複数の業種を含む場合

                    If ShzNullReplace.NBool(masterRow("HojinKojinKbn")) Then
                        '個人のみ処理を行う
                        ds2 = ShzVR060KazeiJigyo(userContext, ds2)
                        ds2 = ShzVR060KazeiNogyo(userContext, ds2)
                        ds2 = ShzVR060KazeiFudosan(userContext, ds2)
                        ds2 = ShzVR060KazeiUriage(userContext, ds2)
                        ds2 = ShzVR060KazeiShiire(userContext, ds2)
                    End If

                    ' When NiwaritokureiKbn is True, ShzVR051Fuhyo6 replaces T05x01x and all
                    ' Fuhyo5x/4x steps. Kazeihyojun and ShzVR051ShinkokushoKani still run
                    ' afterwards.
                    If Not ShzNullReplace.NBool(baseRow("NiwaritokureiKbn")) Then
                        ds2 = Shz10PerT05x01x(userContext, ds2)
                        'VR051対応
                        If ShzNullReplace.NStr(baseRow("FuhyoYoshikiKbn")) = "1" Then
                            ds2 = Shz10PerFuhyo52Kani(userContext, ds2)
                            ds2 = Shz10PerFuhyo51Kani(userContext, ds2)
                            ds2 = Shz10PerFuhyo52Kani(userContext, ds2)
                            ds2 = Shz10PerFuhyo51Kani(userContext, ds2)
                            ds2 = Shz10PerFuhyo42Kani(userContext, ds2)
                            ds2 = Shz10PerFuhyo41Kani(userContext, ds2)
                        Else
                            ds2 = ShzVR030Fuhyo53(userContext, ds2)
                            ds2 = ShzVR030Fuhyo43(userContext, ds2)
                        End If
                    Else
                        'FOR VR051 2013-04-09↓↓↓
                        ds2 = ShzVR051Fuhyo6(userContext, ds2)
                    End If

                    ds2 = Shz10PerKazeihyojun(userContext, ds2)
                    ds2 = ShzVR051ShinkokushoKani(userContext, ds2)
            End Select
            Return ds2
        Catch ex As OverflowException
            ' Same handling as in IppanAll: log the overflow and return the partial ds2. KaniAll
            ' has no Finally block.
            Logger.Instance.WriteLine(LogLevel.Error_, "消費税計算処理でオーバーフローが発生しました。")
            Logger.Instance.WriteLine(LogLevel.Error_, ex.ToString)
            Return ds2
        End Try
    End Function

#End Region


#Region "計算ロジック用メソッド"

    '' <summary>
    '' 控除対象仕入税額（VR048対応）
    '' </summary>
    '' <param name="useGyoshu1">課税売上区分（業種１）１番目の計算区分使用フラグ</param>
    '' <param name="useGyoshu2">課税売上区分（業種１）２番目の計算区分使用フラグ</param>
    '' <param name="isUwagaki">1:上書きフラグ</param>
    '' <param name="shiireZeigaku">控除対象仕入税額</param>
    '' <param name="kazeiU1">課税売上額（課税売上割合）</param>
    '' <param name="kazeiU2">個別対応課税売上額（課税売上割合）</param>
    '' <param name="zeigaku">税額（課税売上額）</param>
    '' <param name="kisoZeigaku">基礎税額（個別対応方式）</param>
    '' <param name="kazeiUTotal">課税売上額合計（課税売上割合）</param>
    '' <param name="zeigakuTotal">税額小計（課税売上割合）</param>
    '' <param name="minashiRate1">みなし仕入率1（業種１番目）</param>
    '' <param name="minashiRate2">みなし仕入率2（業種２番目）</param>
    '' <returns>控除対象仕入税額</returns>
    '' <remarks></remarks>
    Private Function ShiireZeiCalc _
        (ByVal useGyoshu1 As Boolean, _
         ByVal useGyoshu2 As Boolean, _
         ByVal isUwagaki As Object, _
         ByVal shiireZeigaku As Object, _
         ByVal kazeiU1 As Object, _
         ByVal kazeiU2 As Object, _
         ByVal zeigaku As Object, _
         ByVal kisoZeigaku As Object, _
         ByVal kazeiUTotal As Object, _
         ByVal zeigakuTotal As Object, _
         ByVal minashiRate1 As Decimal, _
         ByVal minashiRate2 As Decimal) _
        As Decimal

        ' Recomputes the deductible purchase tax only when useGyoshu1 and useGyoshu2 are both True
        ' and isUwagaki is not set, and only when the rounded ratio (kazeiU1 + kazeiU2) /
        ' kazeiUTotal is at least 0.75. In every other case the incoming shiireZeigaku is returned
        ' as a Decimal. Because shiireZeigaku is passed ByVal, the new value reaches the caller
        ' only through the return value.
        If useGyoshu1 Then
            If useGyoshu2 AndAlso ShzNullReplace.NBool(isUwagaki) = False Then

                '1:上書きフラグ に 未設定(False)の場合 （Aの場合）
                '-----------------------------------------------------------

                If Framework.Library.Math.RoundDown((ShzNullReplace.NDec(kazeiU1) + ShzNullReplace.NDec(kazeiU2)) / ShzNullReplace.NDec(kazeiUTotal), 2) >= 0.75D Then
                    '「（課税売上額+個別対応課税売上額）」÷「合計課税売上額」≧75％ の場合

                    Dim res As Decimal = _
                        Framework.Library.Math.RoundDown(ShzNullReplace.NDec(zeigaku) * minashiRate1, 0)

                    ' res2 applies the second rate to the part of zeigakuTotal not covered by
                    ' zeigaku. Example: kazeiU1 600, kazeiU2 200, kazeiUTotal 1000 gives a ratio
                    ' of 0.80. With zeigaku 50 and minashiRate1 0.9, res is 45. With zeigakuTotal
                    ' 80 and minashiRate2 0.8, res2 is 30 × 0.8 = 24. With kisoZeigaku 80, the
                    ' result is 80 × 69 / 80 = 69.
                    Dim res2 As Decimal = _
                        Framework.Library.Math.RoundDown((ShzNullReplace.NDec(zeigakuTotal) - ShzNullReplace.NDec(zeigaku)) * minashiRate2, 0)


                    ' Any exception here, including a DivideByZeroException when zeigakuTotal is
                    ' zero, is logged and yields zero rather than being thrown.
                    Try
                        shiireZeigaku = _
                            Framework.Library.Math.RoundDown(ShzNullReplace.NDec(kisoZeigaku) * (res + res2) / ShzNullReplace.NDec(zeigakuTotal), 0)

                    Catch ex As System.Exception
                        Logger.Instance.WriteLine _
                            (LogLevel.Error_, "消費税計算処理(控除対象仕入税額算出)でオーバーフローが発生しました。")
                        Logger.Instance.WriteLine _
                            (LogLevel.Error_, ex.ToString)
                        shiireZeigaku = Decimal.Zero
                    End Try

                Else
                    '「（課税売上額+個別対応課税売上額）」÷「合計課税売上額」＜75％の場合 
                    '　（課税売上額=0の場合も含む）
                    'Bの場合 （上書きなし）
                    '-----------------------------------------------------------
                    '「控除対象仕入税額」は初期値のまま
                    '本メソッド 実行前の分子（課税売上額）÷分母（合計課税売上額）×基礎消費税で算出された値から変わらず

                End If

            Else
                '1:上書きフラグ が TRUEの場合 （Cの場合）
                '-----------------------------------------------------------
                '「控除対象仕入税額」は初期値のまま
                '本メソッド 実行前の分子（課税売上額）÷分母（合計課税売上額）×基礎消費税で算出された値から変わらず

            End If

        End If


        ' The same conversion applies to recomputed and untouched values alike, so the caller
        ' always receives a Decimal.
        Return ShzNullReplace.NDec(shiireZeigaku)

    End Function



    '' <summary>
    '' テーブルデータの最大値・最小値を制限する
    '' </summary>
    '' <param name="ds">処理対象のＤＳ</param>
    '' <param name="tableName">処理対象のテーブル名</param>
    '' <param name="maxValue">最大値</param>
    '' <param name="minValue">最小値</param>
    '' <returns>処理後のＤＳ</returns>
    '' <remarks></remarks>
    Private Function DatasetLimitCheck(ByVal ds As DataSet, ByVal tableName As String, ByVal maxValue As Decimal, ByVal minValue As Decimal) As DataSet

        ' Modifies the named table in place and returns the same DataSet. The table must exist in
        ' ds.
        Dim i, j As Integer

        For i = 0 To ds.Tables(tableName).Rows.Count - 1
            For j = 0 To ds.Tables(tableName).Columns.Count - 1
                ' Only columns whose type name is Decimal, compared without regard to case, are
                ' limited. Columns of other numeric types are left as they are.
                If ds.Tables(tableName).Columns(j).DataType.Name.ToUpper() = "DECIMAL" Then
                    ds.Tables(tableName).Rows(i).Item(j) = LimitCheck(ds.Tables(tableName).Rows(i).Item(j), maxValue, minValue)
                End If
            Next
        Next

        Return ds

    End Function



    '' <summary>
    '' 値の最大値・最小値を制限する
    '' </summary>
    '' <param name="value">処理対象の値</param>
    '' <param name="maxValue">最大値</param>
    '' <param name="minValue">最小値</param>
    '' <returns>処理後の値</returns>
    '' <remarks></remarks>
    Private Function LimitCheck(ByVal value As Object, ByVal maxValue As Decimal, ByVal minValue As Decimal) As Object

        ' Values that are not numeric, such as DBNull or Nothing, are returned unchanged. Numeric
        ' values, including numeric text, are converted and passed to DecimalUtil.CutDecimal with
        ' the given bounds.
        If IsNumeric(value) Then
            value = DecimalUtil.CutDecimal(ShzNullReplace.NDec(value), maxValue, minValue)
        End If

        Return value
    End Function

    ''' <summary>
    ''' Clamps a percentage to the range 0 to 100 without rounding. For example, -5 becomes 0, 120
    ''' becomes 100 and 42.5 stays 42.5.
    ''' </summary>
    Private Function RoundFrom0To100(ByVal value As Decimal) As Decimal
        Select Case value
            Case Is < Decimal.Zero
                Return Decimal.Zero
            Case Is > 100D
                Return 100D
            Case Else
                Return value
        End Select

    End Function


    '' <summary>
    '' 値の最大値・最小値を制限する（電子申告日付用）
    '' </summary>
    '' <param name="value">処理対象の値</param>
    '' <param name="limitDate">制限日付</param>
    '' <returns>処理後の値</returns>
    '' <remarks></remarks>
    Private Function LimitCheck_FromDate(ByVal value As Object, ByVal limitDate As Date) As Date
        ' A lower bound: a date earlier than limitDate is raised to limitDate.
        Return LimitCheck_Date(value, limitDate, True)
    End Function

    Private Function LimitCheck_ToDate(ByVal value As Object, ByVal limitDate As Date) As Date
        ' An upper bound: a date later than limitDate is lowered to limitDate.
        Return LimitCheck_Date(value, limitDate, False)
    End Function
    Private Function LimitCheck_Date(ByVal value As Object, ByVal limitDate As Date, ByVal fromOrTo As Boolean) As Date

        ' A value that is not a date, including Nothing, is replaced by limitDate in both
        ' directions.
        If IsDate(value) = False Then
            Return limitDate
        End If
        ' fromOrTo True means limitDate is a minimum, and False means it is a maximum. A value
        ' equal to limitDate passes through unchanged in both cases.
        If fromOrTo Then
            If CDate(value) < limitDate Then
                Return limitDate
            End If
        Else
            If CDate(value) > limitDate Then
                Return limitDate
            End If
        End If
        Return CDate(value)
    End Function

#End Region

End Class
