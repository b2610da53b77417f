' Fills the tax payment slip input form with initial values when it is shown. ShowData takes the
' first row of each data table in m_ResultDS, or a new detached row when a table is empty. It
' copies the slip's own saved fields straight into the text boxes and option buttons. For the era,
' year, tax office, reference number, phone, address, name, furigana and main tax amount, it
' registers the control with m_ShzOverWriteControler. It passes the saved slip value, a value
' derived from client or return data, and the slip's matching Kbn flag. ShinkokushoYoshikiKbn and
' KazeiKbn choose which return table supplies the derived values.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Shz.Data2005
Partial Public Class frmShzNofushoInput
    Inherits frmShzFormBase

#Region "初期表示"
    ''' <summary>
    ''' 画面に初期データを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()

        ' Every step runs in one Try block, so any failure leaves the controls set before it
        ' unchanged and passes the exception to the caller.
        Try
            ' データテーブルインスタンス生成
            Dim ND As New ShzNofushoData
            Dim SID As New ShzShinkokushoIppanData
            Dim SKD As New ShzShinkokushoKaniData
            Dim KSD As New ShzKomonsakiInfoData
            Dim SBD As New ShzBaseData
            Dim SID8 As New Shz8perShinkokushoIppanData
            Dim SKD8 As New Shz8perShinkokushoKaniData
            ' データテーブル取得
            ND = Me.m_ResultDS.ShzNofushoData
            Dim NR As Data2005.ShzNofushoData.T_ShzNofushoRow

            ' The first slip row is the one edited. When there is none, a detached row from
            ' NewT_ShzNofushoRow stands in. It is not added to the table here, so later reads of
            ' NR always have a row.
            If ND.T_ShzNofusho.Count > 0 Then
                NR = ND.T_ShzNofusho(0)
            Else
                ' Only the tax item number and slip number get defaults. All other columns of the
                ' new row stay null, so the Is…Null branches below clear those controls.
                NR = ND.T_ShzNofusho.NewT_ShzNofushoRow
                ' NOTE:イレギュラーな設定（納付書レポートですら設定していない）
                NR.NofushoZeimokuNumber = ZeimokuNumberDefault
                NR.NofushoNumber = NofushoNumberDefault
            End If

            ' Each table below follows the same rule as the slip: take row 0, or a new detached
            ' row when the table is empty. Later field reads then always have a row, which holds
            ' nulls and column defaults in the empty case.
            SID = Me.m_ResultDS.ShzShinkokushoIppanData
            Dim SIR As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow
            If SID.T_ShzShinkokushoIppan.Count > 0 Then
                SIR = SID.T_ShzShinkokushoIppan(0)
            Else
                SIR = SID.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
            End If

            SKD = Me.m_ResultDS.ShzShinkokushoKaniData
            Dim SKR As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow
            If SKD.T_ShzShinkokushoKani.Count > 0 Then
                SKR = SKD.T_ShzShinkokushoKani(0)
            Else
                SKR = SKD.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
            End If

            ' KSR is the client master row. It supplies the tax office name, reference code,
            ' addresses, phones, names, HojinKojinKbn and KazeiKbn used below.
            KSD = Me.m_ResultDS.ShzKomonsakiInfoData
            Dim KSR As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
            If KSD.M_CmmKomonsakiInfo.Count > 0 Then
                KSR = KSD.M_CmmKomonsakiInfo(0)
            Else
                KSR = KSD.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            End If

            SBD = Me.m_ResultDS.ShzBaseData
            Dim SBR As ShzBaseData.T_ShzBaseRow
            If SBD.T_ShzBase.Count > 0 Then
                SBR = SBD.T_ShzBase(0)
            Else
                SBR = SBD.T_ShzBase.NewT_ShzBaseRow
            End If

            SID8 = Me.m_ResultDS.Shz8perShinkokushoIppanData
            Dim SID8R As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow
            If SID8.T_Shz8perShinkokushoIppan.Count > 0 Then
                SID8R = SID8.T_Shz8perShinkokushoIppan(0)
            Else
                SID8R = SID8.T_Shz8perShinkokushoIppan.NewT_Shz8perShinkokushoIppanRow
            End If

            SKD8 = Me.m_ResultDS.Shz8perShinkokushoKaniData
            Dim SKD8R As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow
            If SKD8.T_Shz8perShinkokushoKani.Count > 0 Then
                SKD8R = SKD8.T_Shz8perShinkokushoKani(0)
            Else
                SKD8R = SKD8.T_Shz8perShinkokushoKani.NewT_Shz8perShinkokushoKaniRow
            End If

            ' The 6Shu simplified return is read for ShinkokushoYoshikiKbn "2" and "3".
            Dim S6KD As Shz6ShuShinkokushoKaniData

            S6KD = Me.m_ResultDS.Shz6ShuShinkokushoKaniData
            Dim S6KR As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow
            If S6KD.T_Shz6ShuShinkokushoKani.Count > 0 Then
                S6KR = S6KD.T_Shz6ShuShinkokushoKani(0)
            Else
                S6KR = S6KD.T_Shz6ShuShinkokushoKani.NewT_Shz6ShuShinkokushoKaniRow
            End If

            ' The V272 general return is read only for ShinkokushoYoshikiKbn "3".
            Dim SKD26 As ShzV272ShinkokushoIppanData
            SKD26 = Me.m_ResultDS.ShzV272ShinkokushoIppanData
            Dim SKR26 As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
            If SKD26.T_ShzV272ShinkokushoIppan.Count > 0 Then
                SKR26 = SKD26.T_ShzV272ShinkokushoIppan(0)
            Else
                SKR26 = SKD26.T_ShzV272ShinkokushoIppan.NewT_ShzV272ShinkokushoIppanRow
            End If

            ' The 10Per general and simplified returns are used for ShinkokushoYoshikiKbn "4" and
            ' "5".
            Dim SKD26_10 As Shz10PerShinkokushoIppanData
            Dim SKD26_10SM As Shz10PerShinkokushoKaniData

            SKD26_10 = Me.m_ResultDS.Shz10PerShinkokushoIppanData
            Dim SKR26_10 As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
            If SKD26_10.T_Shz10PerShinkokushoIppan.Count > 0 Then
                SKR26_10 = SKD26_10.T_Shz10PerShinkokushoIppan(0)
            Else
                SKR26_10 = SKD26_10.T_Shz10PerShinkokushoIppan.NewT_Shz10PerShinkokushoIppanRow
            End If

            SKD26_10SM = Me.m_ResultDS.Shz10PerShinkokushoKaniData
            Dim SKR26_10SM As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
            If SKD26_10SM.T_Shz10PerShinkokushoKani.Count > 0 Then
                SKR26_10SM = SKD26_10SM.T_Shz10PerShinkokushoKani(0)
            Else
                SKR26_10SM = SKD26_10SM.T_Shz10PerShinkokushoKani.NewT_Shz10PerShinkokushoKaniRow
            End If

            ' The VR051 general and simplified returns are used for ShinkokushoYoshikiKbn "6".
            Dim SIR26_VR051A As ShzVR051ShinkokushoIppanData
            SIR26_VR051A = Me.m_ResultDS.ShzVR051ShinkokushoIppanData
            Dim SIR26R_VR051A As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow
            If SIR26_VR051A.T_ShzVR051ShinkokushoIppan.Count > 0 Then
                SIR26R_VR051A = SIR26_VR051A.T_ShzVR051ShinkokushoIppan(0)
            Else
                SIR26R_VR051A = SIR26_VR051A.T_ShzVR051ShinkokushoIppan.NewT_ShzVR051ShinkokushoIppanRow
            End If

            Dim SKD26_VR051SM As ShzVR051ShinkokushoKaniData
            SKD26_VR051SM = Me.m_ResultDS.ShzVR051ShinkokushoKaniData
            Dim SKR26_VR051SM As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow
            If SKD26_VR051SM.T_ShzVR051ShinkokushoKani.Count > 0 Then
                SKR26_VR051SM = SKD26_VR051SM.T_ShzVR051ShinkokushoKani(0)
            Else
                SKR26_VR051SM = SKD26_VR051SM.T_ShzVR051ShinkokushoKani.NewT_ShzVR051ShinkokushoKaniRow
            End If

            With NR

                ' These fields are loaded straight from the slip row, with no override flag. A
                ' null column clears the control, and a non-null column is written to DBValue.
                If (.IsNofushoNumberNull) Then
                    Me.txtNofushoNo.Clear()
                Else
                    Me.txtNofushoNo.DBValue = ShzNullReplace.NStr(.NofushoNumber, False)
                End If
                If (.IsNofushoZeimokuNumberNull) Then
                    Me.txtZeimokuNo.Clear()
                Else
                    Me.txtZeimokuNo.DBValue = .NofushoZeimokuNumber
                End If
                If (.IsNofushoZeimokuNameNull) Then
                    Me.txtZeimoku.Clear()
                Else
                    Me.txtZeimoku.DBValue = ShzNullReplace.NStr(.NofushoZeimokuName, False)
                End If
                If (.IsNofushoJukazeiKingakuNull) Then
                    Me.txtJukasanzei.Clear()
                Else
                    ' Amounts go through ShzUICommon.SetValue rather than DBValue.
                    ShzUICommon.SetValue(Me.txtJukasanzei, .NofushoJukazeiKingaku)
                End If
                ' Codes "0" to "3" each select one surcharge option button. A null or unknown code
                ' selects none and leaves the buttons as they were. This code is not trimmed, so "
                ' 1" matches nothing.
                If (Not .IsNofushoKasanzeiGaitoKbnNull) Then
                    Select Case ShzNullReplace.NStr(.NofushoKasanzeiGaitoKbn, False)
                        Case "2"
                            Me.optMusinkoku.Checked = True
                        Case "3"
                            Me.optKasyosinkoku.Checked = True
                        Case "1"
                            Me.optFunofu.Checked = True
                        Case "0"
                            Me.optGaitoNashi.Checked = True
                    End Select
                End If
                If (.IsNofushoKasanzeiZeigakuNull) Then
                    Me.txtKasanzei.Clear()
                Else
                    ShzUICommon.SetValue(Me.txtKasanzei, .NofushoKasanzeiZeigaku)

                End If
                If (.IsNofushoRishigakuNull) Then
                    Me.txtRisiZei.Clear()
                Else
                    ShzUICommon.SetValue(Me.txtRisiZei, .NofushoRishigaku)
                End If
                If (.IsNofushoEntaigakuNull) Then
                    Me.txtEntaizei.Clear()
                Else
                    ShzUICommon.SetValue(Me.txtEntaizei, .NofushoEntaigaku)
                End If
                If (.IsNofushoGokeigakuNull) Then
                    Me.txtGokeigaku.Clear()
                Else
                    ShzUICommon.SetValue(Me.txtGokeigaku, .NofushoGokeigaku)
                End If
                If (.IsNofushoFromNokiNull) Then
                    ' A null due date is shown as DateTime.MinValue. The check below may then
                    ' replace it.
                    Me.txtJiNengappi.Value = DateTime.MinValue
                Else
                    Me.txtJiNengappi.DBValue = .NofushoFromNoki
                End If
                If (.IsNofushoToNokiNull) Then
                    Me.txtItaruNengappi.Value = DateTime.MinValue
                Else
                    Me.txtItaruNengappi.DBValue = .NofushoToNoki
                End If
                ' This check must come after the two date assignments above. When both due dates
                ' are null, the fields take the client's fiscal year start and end from
                ' UserContext instead of MinValue. When only one is null, that field keeps
                ' MinValue.
                If .IsNofushoFromNokiNull And .IsNofushoToNokiNull() Then
                    Me.txtJiNengappi.DBValue = Me.UserContext.Komonsaki.FromJigyoNendo
                    Me.txtItaruNengappi.DBValue = Me.UserContext.Komonsaki.ToJigyoNendo
                End If
                '申告区分
                If (Not .IsNofushoShinkokuKbnNull) Then
                    ' The return type code is trimmed before matching. Codes "1" to "7" map to
                    ' their option buttons. Any other value, and a null column (see the Else
                    ' below), selects optYotei1, so one return type button is always set.
                    Select Case ShzNullReplace.NStr(.NofushoShinkokuKbn, False).Trim
                        Case "1"
                            Me.optYotei2.Checked = True
                        Case "2"
                            Me.optTyukan.Checked = True
                        Case "3"
                            Me.optKakutei.Checked = True
                        Case "4"
                            Me.optSyusei.Checked = True
                        Case "5"
                            Me.optKosei.Checked = True
                        Case "6"
                            Me.optKettei.Checked = True
                        Case "7"
                            Me.optSonota.Checked = True
                        Case Else
                            Me.optYotei1.Checked = True

                    End Select

                Else
                    Me.optYotei1.Checked = True

                End If

            End With

            ' The era and year defaults come from the client's fiscal year end date, ToJigyoNendo,
            ' converted to a Japanese era.
            Dim DT As New DateUtil
            Dim Jigyo_Era As JapaneseEra = DT.ToJapaneseEra(Me.UserContext.Komonsaki.ToJigyoNendo)
            '年度の年
            Me.m_ShzOverWriteControler.Add(Me.txtNendoEra, _
                                           DirectCast(New JapaneseEra() With {.EraNumber = NullReplace.NInt(NR("NofushoNendoEra"))}, Object), _
                                           DirectCast(New JapaneseEra() With {.EraNumber = Jigyo_Era.EraNumber}, Object), _
                                           NR("NofushoNendoEraKbn"))
            ' Each Add call below passes the control, the value saved on the slip, a derived
            ' default, and the slip's Kbn column for that field. The saved era number is read with
            ' NInt and wrapped in a JapaneseEra, so it compares in the same form as the derived
            ' era.
            Me.m_ShzOverWriteControler.Add(Me.txtNendo, NR("NofushoNendo"), _
                                           Jigyo_Era.Year.ToString, NR("NofushoNendoKbn"))
            '税務署名
            Me.m_ShzOverWriteControler.Add(Me.txtZeimusyoName, NR("NofushoZeimushoName"), _
                                           KSR("TeishutsusakiZeimushoName"), _
                                               NR("NofushoZeimushoNameKbn"))
            '税務署番号

            Me.m_ShzOverWriteControler.Add(Me.txtZeimusyoNo, NR("NofushoZeimushoNumber"), _
                                              Me.GetZeimushoNumber(), NR("NofushoZeimushoNumberKbn"))
            '整理番号
            Me.m_ShzOverWriteControler.Add(Me.txtSeiriNo, NR("NofushoSeiriNumber"), _
                                          KSR("SeiriCode"), NR("NofushoSeiriNumberKbn"))
            Dim daiAdds_vr05 As String = ShzNullReplace.NStr(KSR("DaihyoshaAddress1"), False) & _
                                         ShzNullReplace.NStr(KSR("DaihyoshaAddress2"), False)
            Dim Adds_vr05 As String = ShzNullReplace.NStr(KSR("Address1"), False) & _
                                      ShzNullReplace.NStr(KSR("Address2"), False)

            ' The phones are kept as Object, so a DBNull from the row can reach UIUtil.SetTelText
            ' unchanged.
            Dim Dai_Tel As Object = KSR("DaihyoshaTel")
            Dim Tel1 As Object = KSR("Tel1")

            '申告書の種類
            Dim NoziAddress_InyoMotoKbn As String = Nothing
            ' This chain picks which return supplies NozeichiAddressInyoMotoKbn, and for newer
            ' forms the tax address and phone. KazeiKbn "1" picks the simplified return and any
            ' other value the general one. Styles "0" to "2" read row 0 of the table directly
            ' rather than the fallback rows above, so they expect that table to hold a row. Style
            ' "2" general reuses the 8per general table. A code outside "0" to "6" leaves
            ' NoziAddress_InyoMotoKbn as Nothing.
            If SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("0") Then
                If ShzNullReplace.NStr(KSR("KazeiKbn"), False).Equals("1") Then
                    '簡易
                    NoziAddress_InyoMotoKbn = SKD.T_ShzShinkokushoKani(0).NozeichiAddressInyoMotoKbn
                Else
                    '一般
                    NoziAddress_InyoMotoKbn = SID.T_ShzShinkokushoIppan(0).NozeichiAddressInyoMotoKbn
                End If
            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("1") Then
                If ShzNullReplace.NStr(KSR("KazeiKbn"), False).Equals("1") Then
                    '簡易
                    NoziAddress_InyoMotoKbn = SKD8.T_Shz8perShinkokushoKani(0).NozeichiAddressInyoMotoKbn
                Else
                    '一般
                    NoziAddress_InyoMotoKbn = SID8.T_Shz8perShinkokushoIppan(0).NozeichiAddressInyoMotoKbn
                End If
            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("2") Then
                If ShzNullReplace.NStr(KSR("KazeiKbn"), False).Equals("1") Then
                    '簡易
                    NoziAddress_InyoMotoKbn = S6KD.T_Shz6ShuShinkokushoKani(0).NozeichiAddressInyoMotoKbn
                Else
                    '一般
                    NoziAddress_InyoMotoKbn = SID8.T_Shz8perShinkokushoIppan(0).NozeichiAddressInyoMotoKbn
                End If
            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("3") Then
                If ShzNullReplace.NStr(KSR("KazeiKbn"), False).Equals("1") Then
                    '簡易
                    NoziAddress_InyoMotoKbn = S6KR.NozeichiAddressInyoMotoKbn
                Else
                    '一般
                    NoziAddress_InyoMotoKbn = SKR26.NozeichiAddressInyoMotoKbn
                End If
            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") _
            OrElse SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then

                '納税地連動
                Dim doujiFlg As Boolean = False '住所真
                ' The two flags come from the return's NozeichiAddressKbn and NozeichiTelKbn. Each
                ' one decides separately whether the return's tax address or phone replaces the
                ' client master defaults.
                Dim nouzeiTelFlg As Boolean = False '電話真
                Dim nouzeiAdds As String
                Dim nouzeiTel As Object
                If ShzNullReplace.NStr(KSR("KazeiKbn"), False).Equals("1") Then
                    '簡易
                    NoziAddress_InyoMotoKbn = SKR26_10SM.NozeichiAddressInyoMotoKbn
                    doujiFlg = SKR26_10SM.NozeichiAddressKbn
                    nouzeiAdds = ShzNullReplace.NStr(SKR26_10SM("NozeichiAddress1"), False) & _
                                 ShzNullReplace.NStr(SKR26_10SM("NozeichiAddress2"), False)
                    nouzeiTelFlg = SKR26_10SM.NozeichiTelKbn
                    nouzeiTel = SKR26_10SM("NozeichiTel")
                Else
                    '一般
                    NoziAddress_InyoMotoKbn = SKR26_10.NozeichiAddressInyoMotoKbn
                    doujiFlg = SKR26_10.NozeichiAddressKbn
                    nouzeiAdds = ShzNullReplace.NStr(SKR26_10("NozeichiAddress1"), False) & _
                                 ShzNullReplace.NStr(SKR26_10("NozeichiAddress2"), False)
                    nouzeiTelFlg = SKR26_10.NozeichiTelKbn
                    nouzeiTel = SKR26_10("NozeichiTel")
                End If

                '電話連動する場合
                If nouzeiTelFlg Then
                    ' Both phone sources take the return's phone, so the later choice between
                    ' representative phone and Tel1 gives the same value either way.
                    Dai_Tel = nouzeiTel
                    Tel1 = nouzeiTel
                End If

                '住所連動する場合
                If doujiFlg Then
                    ' Address works the same way. For example, with NozeichiAddressKbn true and
                    ' return address lines "A" and "B", both daiAdds_vr05 and Adds_vr05 become
                    ' "AB", whatever the client master holds.
                    daiAdds_vr05 = nouzeiAdds
                    Adds_vr05 = nouzeiAdds

                End If

            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6") Then
                '納税地連動
                Dim doujiFlg As Boolean = False
                ' Style "6" repeats the style "4"/"5" logic, using the VR051 simplified and
                ' general returns instead of the 10Per ones.
                Dim nouzeiTelFlg As Boolean = False
                Dim nouzeiAdds As String
                Dim nouzeiTel As Object
                If ShzNullReplace.NStr(KSR("KazeiKbn"), False).Equals("1") Then
                    '簡易
                    NoziAddress_InyoMotoKbn = SKR26_VR051SM.NozeichiAddressInyoMotoKbn
                    doujiFlg = SKR26_VR051SM.NozeichiAddressKbn
                    nouzeiAdds = ShzNullReplace.NStr(SKR26_VR051SM("NozeichiAddress1"), False) & _
                                 ShzNullReplace.NStr(SKR26_VR051SM("NozeichiAddress2"), False)
                    nouzeiTelFlg = SKR26_VR051SM.NozeichiTelKbn
                    nouzeiTel = SKR26_VR051SM("NozeichiTel")
                Else
                    '一般
                    NoziAddress_InyoMotoKbn = SIR26R_VR051A.NozeichiAddressInyoMotoKbn
                    doujiFlg = SIR26R_VR051A.NozeichiAddressKbn
                    nouzeiAdds = ShzNullReplace.NStr(SIR26R_VR051A("NozeichiAddress1"), False) & _
                                 ShzNullReplace.NStr(SIR26R_VR051A("NozeichiAddress2"), False)
                    nouzeiTelFlg = SIR26R_VR051A.NozeichiTelKbn
                    nouzeiTel = SIR26R_VR051A("NozeichiTel")
                End If

                '電話連動する場合
                If nouzeiTelFlg Then
                    Dai_Tel = nouzeiTel
                    Tel1 = nouzeiTel
                End If

                '住所連動する場合
                If doujiFlg Then
                    daiAdds_vr05 = nouzeiAdds
                    Adds_vr05 = nouzeiAdds
                End If

            End If
            ' When HojinKojinKbn is true, NoziAddress_InyoMotoKbn "0" uses the representative
            ' phone and address, and "1" uses Tel1 and the client address. Any other value
            ' registers no phone or address entry at all. When HojinKojinKbn is false, Tel1 and
            ' the client address are always used.
            If KSR.HojinKojinKbn Then
                If NoziAddress_InyoMotoKbn.Equals("0") Then
                    '電話
                    Me.m_ShzOverWriteControler.Add(Me.txtTelNo, NR.NofushoTel, UIUtil.SetTelText(Dai_Tel), NR.NofushoTelKbn)
                    '住所
                    Me.m_ShzOverWriteControler.Add(Me.txtAddress, NR.NofushoAddress, daiAdds_vr05, NR.NofushoAddressKbn)

                ElseIf NoziAddress_InyoMotoKbn.Equals("1") Then
                    '電話
                    Me.m_ShzOverWriteControler.Add(Me.txtTelNo, NR.NofushoTel, UIUtil.SetTelText(Tel1), NR.NofushoTelKbn)
                    '住所
                    Me.m_ShzOverWriteControler.Add(Me.txtAddress, NR.NofushoAddress, Adds_vr05, NR.NofushoAddressKbn)
                End If
            Else
                '電話
                Me.m_ShzOverWriteControler.Add(Me.txtTelNo, NR.NofushoTel, UIUtil.SetTelText(Tel1), NR.NofushoTelKbn)
                '住所
                Me.m_ShzOverWriteControler.Add(Me.txtAddress, NR.NofushoAddress, Adds_vr05, NR.NofushoAddressKbn)
            End If

            ' The default name and furigana are the representative's when HojinKojinKbn is true,
            ' and the client's own name otherwise. The style blocks below may override them.
            Dim DaiName As String
            Dim DaiFuri As String
            If KSR.HojinKojinKbn Then
                DaiName = ShzNullReplace.NStr(KSR("DaihyoshaName"), False)
                DaiFuri = ShzNullReplace.NStr(KSR("DaihyoshaNameFurigana"), False)
            Else
                DaiName = ShzNullReplace.NStr(KSR("KomonsakiName"), False)
                DaiFuri = ShzNullReplace.NStr(KSR("KomonsakiNameFurigana"), False)
            End If

            '個人・法人矛盾対応
            If SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") _
            OrElse SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                If KSR.HojinKojinKbn = True Then
                    If ShzNullReplace.NStr(KSR.KazeiKbn, False).Equals("1") Then
                        If SKR26_10SM.DaihyoshaFuriganaKbn = True Then
                            DaiFuri = SKR26_10SM.DaihyoshaFurigana
                        End If
                        If SKR26_10SM.DaihyoshaNameKbn = True Then
                            DaiName = SKR26_10SM.DaihyoshaName
                        End If
                    Else
                        If SKR26_10.DaihyoshaFuriganaKbn = True Then
                            DaiFuri = SKR26_10.DaihyoshaFurigana
                        End If
                        If SKR26_10.DaihyoshaNameKbn = True Then
                            DaiName = SKR26_10.DaihyoshaName
                        End If
                    End If
                Else
                    If ShzNullReplace.NStr(KSR.KazeiKbn, False).Equals("1") Then
                        If SKR26_10SM.YagoFuriganaKbn = True Then
                            DaiFuri = SKR26_10SM.YagoFurigana
                        End If
                        If SKR26_10SM.YagoKbn = True Then
                            DaiName = SKR26_10SM.Yago
                        End If
                    Else
                        If SKR26_10.YagoFuriganaKbn = True Then
                            DaiFuri = SKR26_10.YagoFurigana
                        End If
                        If SKR26_10.YagoKbn = True Then
                            DaiName = SKR26_10.Yago
                        End If
                    End If
                End If
            End If
            ' Style "6" applies the same per-field overrides from the VR051 returns. The style
            ' codes are separate, so at most one of these two blocks runs.
            If SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6") Then
                If KSR.HojinKojinKbn = True Then
                    If ShzNullReplace.NStr(KSR.KazeiKbn, False).Equals("1") Then
                        If SKR26_VR051SM.DaihyoshaFuriganaKbn = True Then
                            DaiFuri = SKR26_VR051SM.DaihyoshaFurigana
                        End If
                        If SKR26_VR051SM.DaihyoshaNameKbn = True Then
                            DaiName = SKR26_VR051SM.DaihyoshaName
                        End If
                    Else
                        If SIR26R_VR051A.DaihyoshaFuriganaKbn = True Then
                            DaiFuri = SIR26R_VR051A.DaihyoshaFurigana
                        End If
                        If SIR26R_VR051A.DaihyoshaNameKbn = True Then
                            DaiName = SIR26R_VR051A.DaihyoshaName
                        End If
                    End If
                Else
                    If ShzNullReplace.NStr(KSR.KazeiKbn, False).Equals("1") Then
                        If SKR26_VR051SM.YagoFuriganaKbn = True Then
                            DaiFuri = SKR26_VR051SM.YagoFurigana
                        End If
                        If SKR26_VR051SM.YagoKbn = True Then
                            DaiName = SKR26_VR051SM.Yago
                        End If
                    Else
                        If SIR26R_VR051A.YagoFuriganaKbn = True Then
                            DaiFuri = SIR26R_VR051A.YagoFurigana
                        End If
                        If SIR26R_VR051A.YagoKbn = True Then
                            DaiName = SIR26R_VR051A.Yago
                        End If
                    End If
                End If
            End If

            '氏名
            Me.m_ShzOverWriteControler.Add(Me.txtSimei, NR.NofushoName, DaiName, NR.NofushoNameKbn)
            '振り仮名
            Me.m_ShzOverWriteControler.Add(Me.txtFurigana, NR.NofushoFurigana, DaiFuri, NR.NofushoFuriganaKbn)

            Dim Gaku26 As Decimal

            If SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("0") Then

                ' Unlike the earlier checks, these compare KSR.KazeiKbn directly with "1", without
                ' NStr.
                If KSR.KazeiKbn = "1" Then
                    Gaku26 = SKR.KaniKingaku26
                Else
                    Gaku26 = SIR.IppanKingaku26
                End If

            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("1") Then
                If KSR.KazeiKbn = "1" Then
                    Gaku26 = SKD8R.KaniKingaku26
                Else
                    Gaku26 = SID8R.IppanKingaku26
                End If

            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("2") Then

                If KSR.KazeiKbn = "1" Then
                    ' Style "2" simplified reads the 6Shu return, but style "2" general reads the
                    ' 8per general return, as in the address chain.
                    Gaku26 = S6KR.KaniKingaku26
                Else
                    Gaku26 = SID8R.IppanKingaku26
                End If

            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("3") Then
                If KSR.KazeiKbn = "1" Then
                    Gaku26 = S6KR.KaniKingaku26
                Else
                    Gaku26 = SKR26.IppanKingaku26
                End If

            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") _
            OrElse SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                If KSR.KazeiKbn = "1" Then
                    Gaku26 = SKR26_10SM.KaniKingaku26
                Else
                    Gaku26 = SKR26_10.IppanKingaku26
                End If

            ElseIf SBD.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6") Then
                If KSR.KazeiKbn = "1" Then
                    Gaku26 = SKR26_VR051SM.KaniKingaku26
                Else
                    Gaku26 = SIR26R_VR051A.IppanKingaku26
                End If

            End If

            '本税
            Dim Ippan_Honzei As Decimal = 0
            If 0 < Gaku26 Then
                Ippan_Honzei = Gaku26
            End If
            ' The amount goes through DecimalUtil.CutDecimal with bounds of 999,999,999,999 and
            ' -99,999,999,999 before it is registered as the default.
            Ippan_Honzei = DecimalUtil.CutDecimal(Ippan_Honzei, 999999999999D, -99999999999D)
            ' The main tax amount uses the same saved value, derived default and Kbn pattern as
            ' the other override fields, with NofushoHonzeiKingaku and its flag read by column
            ' name.
            Me.m_ShzOverWriteControler.Add(Me.txtHonzei, NR("NofushoHonzeiKingaku"), Ippan_Honzei, NR("NofushoHonzeiKingakuKbn"))

        Catch ex As Exception
            ' Errors are passed on to the caller after any controls were already set. Nothing is
            ' rolled back.
            Throw ex
        End Try

    End Sub
#End Region

End Class
