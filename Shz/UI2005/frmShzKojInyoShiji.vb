' Keeps an exclusion lock on the context Komonsaki while the form is open, and lets the user fill
' three slots, IPPAN, FUDOSAN and NOUGYOU, with one Komonsaki row each before passing them to
' ShzZaiInyo. Load registers the lock, then fills empty slots from the context Komonsaki and then
' from its parents; Closing releases the lock with the same exParam. Typed IDs, the reference
' dialog and prefill all go through ShowKomonsaki, which shows a row, stores it in that slot's m_
' field and runs CheckKomonsaki, which clears the slot on any failed rule.
' KomonsakiDSFromUserContext must be loaded before any slot is shown.
Option Strict Off
Option Explicit On

Imports System.Collections
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzCommon
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

Public Class frmShzKojInyoShiji
	Inherits Framework.UI.FormBase

    ''' <summary>
    ''' Context Komonsaki data filled once in Load; CheckKomonsaki reads its first row as the
    ''' reference for the AoiroShinkokuKbn match, so Load must fill it before any ShowKomonsaki call
    ''' and a set with no rows makes every check throw.
    ''' </summary>
    Dim KomonsakiDSFromUserContext As ShzKomonsakiInfoData
    ''' <summary>
    ''' Row chosen for the IPPAN slot, set by ShowKomonsaki and reset to Nothing by ClearKomonsaki;
    ''' it stays Nothing while the slot is empty and is sent as it is, as the first entry of the
    ''' ShzZaiInyo parameter list.
    ''' </summary>
    Dim m_KomonsakiInfoIppan As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = Nothing
    ''' <summary>
    ''' Same life cycle as m_KomonsakiInfoIppan, for the FUDOSAN slot, the second text box and the
    ''' second list entry.
    ''' </summary>
    Dim m_KomonsakiInfoFudosan As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = Nothing
    ''' <summary>
    ''' Same life cycle as m_KomonsakiInfoIppan, for the NOUGYOU slot, the third text box and the
    ''' third list entry.
    ''' </summary>
    Dim m_KomonsakiInfoNogyo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = Nothing
    ''' <summary>
    ''' Lock parameters filled by ExclusionRegist, including a fresh GUID, and reused unchanged by
    ''' ExclusionRelease so that the check and the release address the same registration.
    ''' </summary>
    Dim exParam As Framework.Data.ExclusionResultData.ExclusionParameters

    Private Sub frmShzKojInyoShiji_Load(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) _
    Handles MyBase.Load
        Try
            ' 排他制御
            If ExclusionRegist() = False Then
                CloseMe()
                Return
            End If

            Dim ds As DataSet = New DataSet

            Dim kojInyoShijiGW As ShzKojInyoShijiBusinessLogicGW = New ShzKojInyoShijiBusinessLogicGW()
            ' Context Komonsaki data, fetched by the context JimushoID and NaibuID; merging into
            ' the typed set gives access to the M_CmmKomonsakiInfo rows used by the checks.
            ds = kojInyoShijiGW.GetKomonsakiInfo(UserContext, UserContext.JimushoID, UserContext.Komonsaki.NaibuID).ShzKojInyoShijiData

            '顧問先情報取得 
            KomonsakiDSFromUserContext = New ShzKomonsakiInfoData()
            KomonsakiDSFromUserContext.Merge(ds)
            Dim dsNaibu As DataSet = New DataSet
            dsNaibu = kojInyoShijiGW.GetKomonsakiInfo(UserContext, UserContext.JimushoID, UserContext.Komonsaki.NaibuID).ShzKojInyoShijiData
            Dim Komonsakidsnaibu As ShzKomonsakiInfoData = New ShzKomonsakiInfoData()
            ' The copy used for prefill and for the parent AoiroShinkokuKbn comparison below is
            ' built from ds as well.
            Komonsakidsnaibu.Merge(ds)

            ' The context Komonsaki fills empty slots first, but only when IsUseKojSystem finds a
            ' Koj ShoriKbn row whose start year equals the context fiscal year.
            If (IsUseKojSystem(UserContext.JimushoID, UserContext.Komonsaki.NaibuID) = True) Then
                ShowShuriData(Komonsakidsnaibu)
            End If
            Dim parentDs As DataSet = New DataSet

            ' Parents are tried next, in the order they are returned; ShowShuriData fills only
            ' slots whose text box is still empty, so the first source that fits a slot wins and
            ' later ones are skipped for that slot.
            parentDs = kojInyoShijiGW.SelectInfoParentNaibuId(UserContext, UserContext.JimushoID, UserContext.Komonsaki.NaibuID).ShzKojInyoShijiData
            Dim parentKomonsakiDS As ShzKomonsakiInfoData = New ShzKomonsakiInfoData()
            parentKomonsakiDS.Merge(parentDs)
            For Each parentKomonsakiRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow In parentKomonsakiDS.M_CmmKomonsakiInfo.Rows
                ' A parent is used only when it passes IsUseKojSystem and its AoiroShinkokuKbn
                ' equals the context Komonsaki's; indexing row 0 means a context Komonsaki with no
                ' row raises an error that the Catch below reports.
                If (IsUseKojSystem(parentKomonsakiRow.JimushoID, parentKomonsakiRow.NaibuID) = True AndAlso Komonsakidsnaibu.M_CmmKomonsakiInfo(0).AoiroShinkokuKbn = parentKomonsakiRow.AoiroShinkokuKbn) Then

                    Dim Komonsaki As ShzKomonsakiInfoData = New ShzKomonsakiInfoData()
                    ' The parent row is not shown directly; its full info is fetched again by its
                    ' own JimushoID and NaibuID, so its slot is chosen from that fresh row.
                    Komonsaki.Merge(kojInyoShijiGW.GetKomonsakiInfo(UserContext, parentKomonsakiRow.JimushoID, parentKomonsakiRow.NaibuID).ShzKojInyoShijiData)
                    ShowShuriData(Komonsaki)
                End If

            Next

            Me.lblKoteiGuide.Text = New FwkFixGuideLogicGW().GetGuideData(UserContext, FormID).GetGuideinfo(FormID)

        Catch ex As Exception
            ' Any failure during load, including an exception passed on from ExclusionRegist, is
            ' reported here, and the form stays open.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", _
                                    ex, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close of this form, including F12 and the close after confirmation, so the
    ''' lock registered in Load is checked and released each time.
    ''' </summary>
    Private Sub frmShzKojInyoShiji_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        '　排他制御を解除する
        ExclusionRelease()
    End Sub

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        'すべてのテキストボックスが未入力の場合、エラーメッセージを表示する
        Try
            ' Confirmation needs at least one filled box; the empty slots are sent as Nothing
            ' below.
            If txtKomonsakiID1.Text = String.Empty AndAlso txtKomonsakiID2.Text = String.Empty AndAlso txtKomonsakiID3.Text = String.Empty Then
                UIUtil.ShowErrorMessage("顧問先No.を入力してください。",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
                Exit Sub

            End If
            ' Each slot is rechecked from its text box in the order IPPAN, FUDOSAN, NOUGYOU; a
            ' blank box gives Nothing, which passes, and the first failure shows its message,
            ' clears that slot and stops before ShzZaiInyo is called.
            If CheckKomonsaki(GetKomonsakiInfoDS(txtKomonsakiID1.Text), DataShurui.IPPAN) = False Then
                Exit Sub
            End If
            If CheckKomonsaki(GetKomonsakiInfoDS(txtKomonsakiID2.Text), DataShurui.FUDOSAN) = False Then
                Exit Sub
            End If
            If CheckKomonsaki(GetKomonsakiInfoDS(txtKomonsakiID3.Text), DataShurui.NOUGYOU) = False Then
                Exit Sub
            End If

            'データ引用ロジックの呼び出し
            Dim zaiInyoLogicGW As ShzZaiInyoLogicGW = New ShzZaiInyoLogicGW
            ' The list order is fixed at IPPAN, FUDOSAN, then NOUGYOU, and an entry is Nothing
            ' when its slot was never filled or was cleared by a failed check.
            Dim param As ArrayList = New ArrayList()

            param.Add(m_KomonsakiInfoIppan)
            param.Add(m_KomonsakiInfoFudosan)
            param.Add(m_KomonsakiInfoNogyo)

            ' The form closes only when ShzZaiInyo returns without throwing; an exception keeps
            ' the form open and is reported in the Catch.
            Dim zaiInyoLogicResult As Shz.Data2005.ShzZaiInyoLogicResultData = zaiInyoLogicGW.ShzZaiInyo(UserContext, param)

            ' 画面を閉じる
            Me.Close()

        Catch ex As Exception 'データ引用処理エラー
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

    Private Sub btnAffirmation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAffirmation.KeyDown
        Try
            ' Enterキー押下時
            If e.KeyCode = Keys.Enter Then
                ' Enter on the confirm button runs the same Click path; Handled stops the key from
                ' being processed further.
                btnAffirmation.PerformClick()
                e.Handled = True
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", _
                                    ex, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ' ファンクションキー　F10確認へ時
    Private Sub JalnorexFunctionControl1_F10KeyDown() Handles JalnorexFunctionControl1.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; when focus leaves an ID box this way,
            ' that box's Leave handler looks up the typed ID first, and confirming still takes
            ' Enter or a click.
            btnAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub
    ' ファンクションキー F12終了時
    Private Sub JalnorexFunctionControl1_F12KeyDown() Handles JalnorexFunctionControl1.F12KeyDown
        Try
            ' Closing this way raises Closing, which releases the lock.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub
    ' ファンクションキー　SF12全終了時
    Private Sub JalnorexFunctionControl1_SF12KeyDown() Handles JalnorexFunctionControl1.SF12KeyDown
        Try
            ' FormController closes all of its forms, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

    Private Sub txtKomonsakiID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKomonsakiID1.Leave, txtKomonsakiID2.Leave, txtKomonsakiID3.Leave
        ' 顧問先IDを取得し、顧問先情報を出力する
        Try
            Dim editor As JalnorexTextEditor = CType(sender, JalnorexTextEditor)
            Dim komonsakiID As String = editor.Text
            ' One handler serves all three ID boxes, and the box name picks the slot through
            ' GetDataShurui. A non-blank entry is left-padded with zeros to the box's MaxLength
            ' and written back before the lookup; for example, 123 in a box with MaxLength 5
            ' becomes 00123, and an entry already at MaxLength is left as it is.
            Dim shurui As Shz.Data2005.ShzCommon.DataShurui = GetDataShurui(editor.Name)

            ' 顧問先IDがテキストボックスにない場合
            If komonsakiID.Length = 0 Then
                ' A blank box clears the slot, including its stored row, so confirmation sends
                ' Nothing for it.
                ClearKomonsaki(shurui)
            Else
                'テキストボックスの桁数まで０を補う
                komonsakiID = komonsakiID.PadLeft(editor.MaxLength, CChar("0"))
                'テキストボックスにセット
                editor.Text = komonsakiID
                'データ取得処理
                ShowKomonsaki(GetKomonsakiInfoDS(komonsakiID), shurui)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

    ' 参考ボタン処理
    Private Sub btnSanko_Click(ByVal sender As Object, _
                               ByVal e As System.EventArgs) _
                                Handles btnSanko1.Click, btnSanko2.Click, btnSanko3.Click

        Try
            '　顧問先選択画面呼び出し処理
            Dim selectedKomonsaki As KomonsakiSelectData = GetKomonsakiFromKomonsakiSelect()
            ' The dialog gives Nothing on Cancel, and the slot is left as it was.
            If selectedKomonsaki Is Nothing Then
                '　キャンセルボタン押下
                Exit Sub
            End If
            'テキストボックスにセット
            Dim ds As DataSet = New DataSet

            Dim kojInyoShijiGW As ShzKojInyoShijiBusinessLogicGW = New ShzKojInyoShijiBusinessLogicGW()
            ' The dialog supplies a NaibuID, so the info is fetched with the context JimushoID and
            ' that NaibuID before being shown in the slot matching the clicked button.
            ds = kojInyoShijiGW.GetKomonsakiInfo(UserContext, UserContext.JimushoID, selectedKomonsaki.NaibuID).ShzKojInyoShijiData
            Dim komonsakiDS As ShzKomonsakiInfoData = New ShzKomonsakiInfoData()
            Dim btnSanko As JalnorexButton
            komonsakiDS.Merge(ds)
            ' The sender must be one of the three JalnorexButton controls.
            btnSanko = sender
            '　顧問先情報

            ShowKomonsaki(komonsakiDS, GetDataShurui(btnSanko.Name))
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try

    End Sub

    ''' <summary>
    ''' Checks one slot's candidate against the context and returns False after showing a message
    ''' and clearing the slot. The rules run in order: a row exists, the Koj start year matches the
    ''' context fiscal year, AoiroShinkokuKbn matches the context Komonsaki, the Koj use flag is
    ''' set, and ShinkokushoShuruiKbn suits the slot. Nothing means an empty slot and passes.
    ''' </summary>
    Private Function CheckKomonsaki(ByVal komonsakiDS As ShzKomonsakiInfoData, ByVal shurui As Shz.Data2005.ShzCommon.DataShurui) As Boolean
        Try
            '　顧問先が未選択の場合
            If komonsakiDS Is Nothing Then
                Return True
            End If

            '顧問先が存在しない場合
            Dim komonsakiInfoDatarows As ShzKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = komonsakiDS.M_CmmKomonsakiInfo
            ' A lookup with no rows, such as an unknown typed ID, fails here before any ShoriKbn
            ' call.
            If komonsakiInfoDatarows.Rows.Count = 0 Then
                ShzUICommon.ShowErrorMessage(Me, "Shz_Err_NotFoundClient")
                ClearKomonsaki(shurui)
                Return False
            End If

            '事業年度の年が一致していません
            Dim kojInyoShijiGW As ShzKojInyoShijiBusinessLogicGW = New ShzKojInyoShijiBusinessLogicGW()
            ' Only the candidate's first row is checked; its ShoriKbn rows are fetched by its own
            ' JimushoID and NaibuID.
            Dim komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoDatarows(0)
            Dim ds As DataSet = kojInyoShijiGW.GetKomonsakiShoriKbn(UserContext, komonsakiInfoRow.JimushoID, komonsakiInfoRow.NaibuID).ShzKojInyoShijiData
            Dim shoriKbnDS As ShzKomonsakiShoriKbnData
            shoriKbnDS = New ShzKomonsakiShoriKbnData()
            shoriKbnDS.Merge(ds)
            ' Reference row for the AoiroShinkokuKbn match, always the first row of the context
            ' Komonsaki data, whichever slot is being checked.
            Dim kouSystemKomonsakiRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = KomonsakiDSFromUserContext.M_CmmKomonsakiInfo(0)
            Dim wkBunriYm As DateTime
            Dim KakuteishinkokuDt As DateTime
            Dim dt As DataTable = shoriKbnDS.M_CmmKomonsakiShoriKbn
            Dim kojUseFlg As Boolean = False
            ' Only the first Koj row is read. If there is none, wkBunriYm keeps the DateTime
            ' default, whose year is 1, and kojUseFlg stays False, so the year comparison below
            ' runs against year 1 before the Koj-use check is reached.
            For Each dr As DataRow In dt.Rows
                If CStr(dr("SubSystemID")) = "Koj" Then
                    wkBunriYm = CDate(dr("FromJigyoNendo"))
                    kojUseFlg = NBool(dr("SubSystemUseFlg"))
                    Exit For
                End If
            Next
            '事業年度
            KakuteishinkokuDt = UserContext.Komonsaki.FromJigyoNendo

            'データチェック
            If Not IsDBNull(KakuteishinkokuDt) Then
                If Not IsDBNull(wkBunriYm) Then
                    ' Only the years are compared, for example a context fiscal year and a Koj
                    ' start in the same calendar year pass even when their months differ.
                    If DateTime.Parse(KakuteishinkokuDt.ToString()).Year <> DateTime.Parse(wkBunriYm.ToString()).Year Then
                        'エラー処理
                        ShzUICommon.ShowErrorMessage(Me, "Shz_Err_JigyoNendoFuicchi")
                        ClearKomonsaki(shurui)
                        Return False
                    End If
                End If
            End If
            ' 青色申告区分不一致エラー
            If NBool(kouSystemKomonsakiRow("AoiroShinkokuKbn")) <> NBool(komonsakiInfoRow("AoiroShinkokuKbn")) Then
                ' Both AoiroShinkokuKbn values are read through NBool before comparing, so the
                ' candidate must match the context Komonsaki on this flag.
                ShzUICommon.ShowErrorMessage(Me, "Kkt_Err_AoiroFuicchi")
                ClearKomonsaki(shurui)
                Return False
            End If

            '個人システムを使用しない場合
            If kojUseFlg = False Then
                ' Rejects a candidate whose Koj ShoriKbn row marks the subsystem as unused, or
                ' that has no Koj row.
                ShzUICommon.ShowErrorMessage(Me, "Shz_Err_NotUseKoj")
                ClearKomonsaki(shurui)
                Return False
            End If

            '指定した確定申告書の種類の顧問先情報が存在しません
            Select Case shurui
                ' IPPAN rejects codes 1, 3, 5 and 7; FUDOSAN accepts only 1 and 5 of codes 0 to 7,
                ' and NOUGYOU only 3 and 7. Codes outside these lists pass. For codes 0 to 7 this
                ' matches the lists GetShinkokuShuruibetsuData uses for prefill.
                Case DataShurui.IPPAN
                    If komonsakiInfoRow.ShinkokushoShuruiKbn = "1" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "5" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "3" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "7" Then
                        ShzUICommon.ShowErrorMessage(Me, "Shz_Err_NotUseIppan")
                        ClearKomonsaki(shurui)
                        Return False
                    End If
                Case DataShurui.FUDOSAN
                    If komonsakiInfoRow.ShinkokushoShuruiKbn = "0" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "2" _
                        OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "4" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "6" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "3" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "7" Then
                        ShzUICommon.ShowErrorMessage(Me, "Shz_Err_NotUseFudosan")
                        ClearKomonsaki(shurui)
                        Return False
                    End If
                Case DataShurui.NOUGYOU
                    If komonsakiInfoRow.ShinkokushoShuruiKbn = "0" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "2" _
                        OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "4" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "6" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "1" OrElse komonsakiInfoRow.ShinkokushoShuruiKbn = "5" Then
                        ShzUICommon.ShowErrorMessage(Me, "Shz_Err_NotUseNougyo")
                        ClearKomonsaki(shurui)
                        Return False
                    End If
            End Select


            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns Nothing for a blank ID, which CheckKomonsaki treats as an empty slot. Otherwise it
    ''' fetches with the context JimushoID and the given text as the third argument, and the result
    ''' may hold zero rows.
    ''' </summary>
    Private Function GetKomonsakiInfoDS(ByVal komonsakiID As String) As ShzKomonsakiInfoData
        '顧問先IDから、顧問先情報を取得する
        Try
            If komonsakiID = String.Empty Then
                Return Nothing
            End If 
            Dim ds As DataSet = New DataSet
            Dim kojInyoShijiGW As ShzKojInyoShijiBusinessLogicGW = New ShzKojInyoShijiBusinessLogicGW()
            '　顧問先情報を全て取得するロジックを呼び出す
            ds = kojInyoShijiGW.GetKomonsakiInfo(UserContext, UserContext.JimushoID, komonsakiID).ShzKojInyoShijiData
            Dim komonsakiDS As ShzKomonsakiInfoData = New ShzKomonsakiInfoData()
            komonsakiDS.Merge(ds)
            Return komonsakiDS
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Maps the ID boxes and reference buttons to slots by control name; any other name reaches End
    ''' Function and returns the enum's default value.
    ''' </summary>
    Private Function GetDataShurui(ByVal str As String) As Shz.Data2005.ShzCommon.DataShurui

        Try
            Select Case str
                Case "txtKomonsakiID1", "btnSanko1"
                    Return DataShurui.IPPAN


                Case "txtKomonsakiID2", "btnSanko2"
                    Return DataShurui.FUDOSAN


                Case "txtKomonsakiID3", "btnSanko3"
                    Return DataShurui.NOUGYOU

            End Select
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Clears one slot's box, labels and stored row, so confirmation sends Nothing for it; called
    ''' after every failed check and for a blank entry.
    ''' </summary>
    Private Sub ClearKomonsaki(ByVal shurui As Shz.Data2005.ShzCommon.DataShurui)
        ' 画面に顧問先情報をクリアする
        Try
            Select Case shurui

                ' 一般用
                Case DataShurui.IPPAN
                    txtKomonsakiID1.Clear()                              ' 顧問先ＩＤ
                    lblHyojiKomonsakiName1.Text = String.Empty           ' 顧問先名
                    lblFromJigyoNendo1.Text = String.Empty               ' 事業年度
                    lblToJigyoNendo1.Text = String.Empty
                    m_KomonsakiInfoIppan = Nothing

                    ' 不動産用
                Case DataShurui.FUDOSAN
                    txtKomonsakiID2.Clear()                              ' 顧問先ＩＤ
                    lblHyojiKomonsakiName2.Text = String.Empty           ' 顧問先名
                    lblFromJigyoNendo2.Text = String.Empty               ' 事業年度
                    lblToJigyoNendo2.Text = String.Empty
                    m_KomonsakiInfoFudosan = Nothing

                    ' 農業用
                Case DataShurui.NOUGYOU
                    txtKomonsakiID3.Clear()                              ' 顧問先ＩＤ
                    lblHyojiKomonsakiName3.Text = String.Empty           ' 顧問先名
                    lblFromJigyoNendo3.Text = String.Empty               ' 事業年度
                    lblToJigyoNendo3.Text = String.Empty
                    m_KomonsakiInfoNogyo = Nothing
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Function GetKomonsakiFromKomonsakiSelect() As KomonsakiSelectData
        '顧問先選択ダイアログを表示する
        Try

            Dim frm As frmShzKomonsakiSelectKoj = New frmShzKomonsakiSelectKoj
            ' Sets SubSystemID to Shz and single selection on the shared UserContext before
            ' showing the dialog; these values are not restored afterwards.
            UserContext.SubSystemID = "Shz"
            UserContext.Komonsaki.MultiSelect = False
            Dim dr As System.Windows.Forms.DialogResult = FormController.Instance.ShowDialog(frm)

            If dr = Windows.Forms.DialogResult.Cancel Then
                Return Nothing 'キャンセルボタンが押された
            Else

                ' Any result other than Cancel reads the first selected entry, which with single
                ' selection is the only one.
                Return frm.KomonsakiSelectCollection.GetKomonsakiSelectData(CInt(0)).Komonsaki
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Shows the first row of the given data in one slot, then validates it; every way of filling a
    ''' slot ends up here.
    ''' </summary>
    Private Sub ShowKomonsaki(ByVal komonsakiDS As ShzKomonsakiInfoData, ByVal shurui As Shz.Data2005.ShzCommon.DataShurui)
        ' テキストボックスに顧問先情報を出力する
        Try
            ' No row shows the not-found message and clears the slot, including its stored row.
            If 0 = komonsakiDS.M_CmmKomonsakiInfo.Count Then
                '該当する顧問先が存在しません
                ShzUICommon.ShowErrorMessage(Me, "Shz_Err_NotFoundClient")
                ClearKomonsaki(shurui)
                Exit Sub
            End If

            Dim komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiDS.M_CmmKomonsakiInfo(0)

            Dim dataHandler As Framework.Library.DateUtil = New Framework.Library.DateUtil()

            Dim kojInyoShijiGW As ShzKojInyoShijiBusinessLogicGW = New ShzKojInyoShijiBusinessLogicGW()
            Dim ds As DataSet = kojInyoShijiGW.GetKomonsakiShoriKbn(UserContext, komonsakiInfoRow.JimushoID, komonsakiInfoRow.NaibuID).ShzKojInyoShijiData

            Dim shoriKbnDS As ShzKomonsakiShoriKbnData
            shoriKbnDS = New ShzKomonsakiShoriKbnData()
            shoriKbnDS.Merge(ds)
            Dim bunriYmFrom As DateTime
            Dim bunriYmTo As DateTime
            Dim table As DataTable = shoriKbnDS.M_CmmKomonsakiShoriKbn

            ' The From and To years for display come from the first Koj ShoriKbn row; without one,
            ' both keep the DateTime default and are still converted with ToJapaneseEra.
            For Each dr As DataRow In table.Rows
                If CStr(dr("SubSystemID")) = "Koj" Then
                    bunriYmFrom = CDate(dr("FromJigyoNendo"))
                    bunriYmTo = CDate(dr("ToJigyoNendo"))
                    Exit For
                End If
            Next

            ' Fills the chosen slot's box and labels and stores the row in that slot's m_ field,
            ' which is the value confirmation will send.
            Select Case shurui

                Case DataShurui.IPPAN
                    txtKomonsakiID1.Text = NStr(komonsakiInfoRow.KomonsakiID, False)                                        ' 顧問先ＩＤ
                    lblHyojiKomonsakiName1.Text = NStr(komonsakiInfoRow.KomonsakiName, False)                      ' 顧問先名
                    lblFromJigyoNendo1.Text = dataHandler.ToJapaneseEra(bunriYmFrom).Text                                   ' 事業年度
                    lblToJigyoNendo1.Text = dataHandler.ToJapaneseEra(bunriYmTo).Text                                      ' 事業年度
                    m_KomonsakiInfoIppan = komonsakiInfoRow
                Case DataShurui.FUDOSAN
                    txtKomonsakiID2.Text = NStr(komonsakiInfoRow.KomonsakiID, False)                                        ' 顧問先ＩＤ
                    lblHyojiKomonsakiName2.Text = NStr(komonsakiInfoRow.KomonsakiName, False)                      ' 顧問先名
                    lblFromJigyoNendo2.Text = dataHandler.ToJapaneseEra(bunriYmFrom).Text                                   ' 事業年度
                    lblToJigyoNendo2.Text = dataHandler.ToJapaneseEra(bunriYmTo).Text
                    m_KomonsakiInfoFudosan = komonsakiInfoRow
                Case DataShurui.NOUGYOU
                    txtKomonsakiID3.Text = NStr(komonsakiInfoRow.KomonsakiID, False)                                        ' 顧問先ＩＤ
                    lblHyojiKomonsakiName3.Text = NStr(komonsakiInfoRow.KomonsakiName, False)                      ' 顧問先名
                    lblFromJigyoNendo3.Text = dataHandler.ToJapaneseEra(bunriYmFrom).Text                                   ' 事業年度
                    lblToJigyoNendo3.Text = dataHandler.ToJapaneseEra(bunriYmTo).Text
                    m_KomonsakiInfoNogyo = komonsakiInfoRow
            End Select

            'データの妥当性チェック
            If komonsakiDS Is Nothing Then
                Exit Sub
            End If

            'データ引用チェック処理
            If CheckKomonsaki(komonsakiDS, shurui) = False Then
                Exit Sub
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    '----------------------------------------------------------------------------------------------
    '   機能      :排他制御を登録する
    '   返り値    :True/False,・・成功の場合、True
    '                           ・失敗の場合、False
    '   機能説明  :排他制御を登録する
    ' --------------------------------------------------------------------------------------------
    Private Function ExclusionRegist() As Boolean

        Try
            '　排他制御条件取得
            Dim exController As ExclusionController = New ExclusionController()
            Dim msgData As MessageInfoData = New Framework.Data.MessageInfoData()
            'サービスゲートウェイ
            Dim messageInfoGW As FwkMessageInfoLogicGW = New FwkMessageInfoLogicGW()
            ' A new GUID identifies this registration; the other fields carry the context office,
            ' user, Komonsaki, basic and system fiscal ranges, and subsystem, and DetailesFuncID
            ' is fixed to ShzF.
            exParam.ExclusionGuid = System.Guid.NewGuid.ToString
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = "ShzF"
            Dim exResult As ExclusionResultData
            Try
                exResult = exController.ExclusionRegister(UserContext,
                                                              exParam,
                                                              45,
                                                              False)
            Catch ex As Exception
                Throw ex
            End Try

            ' CheckResult False means the registration was refused; the message is shown here, and
            ' Load closes the form on the False result.
            If (exResult.CheckResult = False) Then
                'エラーページを出力する
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try


    End Function
    '----------------------------------------------------------------------------------------------
    '   機能      :排他制御を削除する
    '   返り値    : なし
    '   機能説明  :排他制御を削除する
    ' --------------------------------------------------------------------------------------------
    Private Sub ExclusionRelease()
        '　排他制御を削除する　再チェック
        Dim exController As ExclusionController = New ExclusionController
        ' Rechecks the lock with the exParam filled in by ExclusionRegist, so ExclusionRegist must
        ' have run first; the release call is made only when the check reports CheckResult False.
        Dim exResult As Framework.Data.ExclusionResultData = _
            exController.ExclusionCheck(UserContext, _
                            exParam, _
                            0, _
                            False)
        Dim reslease As Boolean
        If exResult.CheckResult = False Then
            reslease = exController.ExclusionRelease(UserContext, _
                            exParam, _
                            True)
        End If
    End Sub

    '----------------------------------------------------------------------------------------------
    ' 機能      :個人決算システムを使用している年度かのチェック
    ' 返り値    :True:個人決算システムを使用している　False:個人決算システムを使用していない
    ' 機能説明  :顧問先処理区分にKojが含まれ、その開始事業年度の年が
    '            ユーザーコンテキストの事業年度の年と一致するかをチェックする
    ' ----------------------------------------------------------------------------------------------

    Private Function IsUseKojSystem(ByVal jimushoID As String, ByVal naibuID As Integer) As Boolean

        ' Reads the untyped first table directly. Every Koj row is tried, not only the first, and
        ' the year compared is always the context FromJigyoNendo even when called for a parent, so
        ' a parent passes when any of its Koj rows starts in the context year.
        Dim kojInyoShijiGW As ShzKojInyoShijiBusinessLogicGW = New ShzKojInyoShijiBusinessLogicGW()
        Dim kojInyoShijiResult As ShzKojInyoShijiResultData = kojInyoShijiGW.GetKomonsakiShoriKbn(UserContext, jimushoID, naibuID)
        ' Requires at least one ShoriKbn row; a client with no rows returns False.
        If kojInyoShijiResult.ShzKojInyoShijiData.Tables(0).Rows.Count > 0 Then
            For Each row As System.Data.DataRow In kojInyoShijiResult.ShzKojInyoShijiData.Tables(0).Rows
                If NStr(row("SubSystemID"), False) = "Koj" Then
                    Dim jigyoNendo As DateTime = UserContext.Komonsaki.FromJigyoNendo
                    If jigyoNendo.Year = DateTime.Parse(row("FromJigyoNendo").ToString()).Year Then
                        Return True
                    End If
                End If

            Next
        End If
       
        Return False
    End Function

 
    ''' <summary>
    ''' Returns the given set when its first row's ShinkokushoShuruiKbn belongs to the slot: 0, 2, 4
    ''' or 6 for IPPAN, 1 or 5 for FUDOSAN, 3 or 7 for NOUGYOU. Otherwise it returns a new empty
    ''' set, and with no rows it reaches End Function and returns Nothing.
    ''' </summary>
    Private Function GetShinkokuShuruibetsuData(ByVal komonsakiDS As ShzKomonsakiInfoData, ByVal shurui As DataShurui) As ShzKomonsakiInfoData
        If komonsakiDS.M_CmmKomonsakiInfo.Rows.Count > 0 Then
            Dim row As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiDS.M_CmmKomonsakiInfo(0)
            Select Case shurui
                Case DataShurui.IPPAN
                    If row.ShinkokushoShuruiKbn = "0" OrElse row.ShinkokushoShuruiKbn = "2" OrElse row.ShinkokushoShuruiKbn = "4" OrElse row.ShinkokushoShuruiKbn = "6" Then
                        '一般用
                        Return komonsakiDS
                    End If
                Case DataShurui.FUDOSAN
                    If row.ShinkokushoShuruiKbn = "1" OrElse row.ShinkokushoShuruiKbn = "5" Then
                        ' 不動産用
                        Return komonsakiDS
                    End If
                Case DataShurui.NOUGYOU
                    If row.ShinkokushoShuruiKbn = "3" OrElse row.ShinkokushoShuruiKbn = "7" Then
                        '農業用 
                        Return komonsakiDS
                    End If

            End Select
            Return New ShzKomonsakiInfoData()
        End If
    End Function

    ''' <summary>
    ''' 申告書の種類別に顧問先情報を表示する
    ''' </summary>
    ''' <param name="shzKomonsakiDs">顧問先情報</param>
    Private Sub ShowShuriData(ByVal shzKomonsakiDs As ShzKomonsakiInfoData)
        ' Because the three code lists are disjoint, one Komonsaki fills at most one slot; the
        ' other two calls get empty sets and are skipped by the Count checks. A slot whose box
        ' already has text is left untouched, which keeps the context Komonsaki ahead of later
        ' parents.
        Dim shinkokuShuruibetsuData As New ShzKomonsakiInfoData
        shinkokuShuruibetsuData.Merge(GetShinkokuShuruibetsuData(shzKomonsakiDs, DataShurui.IPPAN))
        If shinkokuShuruibetsuData.M_CmmKomonsakiInfo.Count > 0 Then
            If txtKomonsakiID1.Text = String.Empty Then
                ShowKomonsaki(shinkokuShuruibetsuData, DataShurui.IPPAN)
            End If

        End If


        Dim shinkokuFudoSan As New ShzKomonsakiInfoData
        shinkokuFudoSan.Merge(GetShinkokuShuruibetsuData(shzKomonsakiDs, DataShurui.FUDOSAN))
        If shinkokuFudoSan.M_CmmKomonsakiInfo.Count > 0 Then
            If txtKomonsakiID2.Text = String.Empty Then
                ShowKomonsaki(shinkokuFudoSan, DataShurui.FUDOSAN)
            End If

        End If

        Dim shinkokuNoguo As New ShzKomonsakiInfoData
        shinkokuNoguo.Merge(GetShinkokuShuruibetsuData(shzKomonsakiDs, DataShurui.NOUGYOU))
        If shinkokuNoguo.M_CmmKomonsakiInfo.Count > 0 Then
            If txtKomonsakiID3.Text = String.Empty Then
                ShowKomonsaki(shinkokuNoguo, DataShurui.NOUGYOU)
            End If
        End If

    End Sub

End Class
