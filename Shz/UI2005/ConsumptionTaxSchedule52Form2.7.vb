Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway
Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Groups this page's controls into the arrays used by loading, disabling and the empty-column
    ''' check. Every array holds field references, so renaming or dropping a control from the
    ''' designer must be matched here.
    ''' </summary>
    Private Sub DefineForm()

        ' Result editors for schedule 5-2. ShowData loads each one from the T_Shz8perFhyo5_2Kani
        ' column named after the control without "txt", plus the column with a "Kbn" suffix. For
        ' example, txtFhyo5_2Kingaku1A reads Fhyo5_2Kingaku1A and Fhyo5_2Kingaku1AKbn, so both
        ' columns must exist.
        Me.m_resultNumericEditors = New JalnorexResultNumericEditor() {txtFhyo5_2Kingaku1A, txtFhyo5_2Kingaku1B, _
                                                                    txtFhyo5_2Kingaku1C, txtFhyo5_2Kingaku6A, _
                                                                    txtFhyo5_2Kingaku6B, txtFhyo5_2Kingaku6C, _
                                                                    txtFhyo5_2Kingaku7DWariai, _
                                                                    txtFhyo5_2Kingaku8DWariai, _
                                                                    txtFhyo5_2Kingaku9DWariai, _
                                                                    txtFhyo5_2Kingaku10DWariai, _
                                                                    txtFhyo5_2Kingaku11DWariai, _
                                                                    txtFhyo5_2Kingaku13A, _
                                                                    txtFhyo5_2Kingaku13B, _
                                                                    txtFhyo5_2Kingaku13C, _
                                                                    txtFhyo5_2Kingaku14A, _
                                                                    txtFhyo5_2Kingaku14B, _
                                                                    txtFhyo5_2Kingaku14C, _
                                                                    txtFhyo5_2Kingaku15A, _
                                                                    txtFhyo5_2Kingaku15B, _
                                                                    txtFhyo5_2Kingaku15C, _
                                                                    txtFhyo5_2Kingaku16A, _
                                                                    txtFhyo5_2Kingaku16B, _
                                                                    txtFhyo5_2Kingaku16C, _
                                                                    txtFhyo5_2Kingaku17A, _
                                                                    txtFhyo5_2Kingaku17B, _
                                                                    txtFhyo5_2Kingaku17C, _
                                                                    txtFhyo5_2Kingaku18A, _
                                                                    txtFhyo5_2Kingaku18B, _
                                                                    txtFhyo5_2Kingaku18C, _
                                                                    txtFhyo5_2Kingaku19A, _
                                                                    txtFhyo5_2Kingaku19B, _
                                                                    txtFhyo5_2Kingaku19C, _
                                                                    txtFhyo5_2Kingaku20A, _
                                                                    txtFhyo5_2Kingaku20B, _
                                                                    txtFhyo5_2Kingaku20C, _
                                                                    txtFhyo5_2Kingaku21A, _
                                                                    txtFhyo5_2Kingaku21B, _
                                                                    txtFhyo5_2Kingaku21C, _
                                                                    txtFhyo5_2Kingaku22A, _
                                                                    txtFhyo5_2Kingaku22B, _
                                                                    txtFhyo5_2Kingaku22C, _
                                                                    txtFhyo5_2Kingaku23A, _
                                                                    txtFhyo5_2Kingaku23B, _
                                                                    txtFhyo5_2Kingaku23C, _
                                                                    txtFhyo5_2Kingaku24A, _
                                                                    txtFhyo5_2Kingaku24B, _
                                                                    txtFhyo5_2Kingaku24C, _
                                                                    txtFhyo5_2Kingaku25A, _
                                                                    txtFhyo5_2Kingaku25B, _
                                                                    txtFhyo5_2Kingaku25C, _
                                                                    txtFhyo5_2Kingaku26A, _
                                                                    txtFhyo5_2Kingaku26B, _
                                                                    txtFhyo5_2Kingaku26C, _
                                                                    txtFhyo5_2Kingaku27A, _
                                                                    txtFhyo5_2Kingaku27B, _
                                                                    txtFhyo5_2Kingaku27C, _
                                                                    txtFhyo5_2Kingaku28A, _
                                                                    txtFhyo5_2Kingaku28B, _
                                                                    txtFhyo5_2Kingaku28C, _
                                                                    txtFhyo5_2Kingaku29A, _
                                                                    txtFhyo5_2Kingaku29B, _
                                                                    txtFhyo5_2Kingaku29C, _
                                                                    txtFhyo5_2Keisanshiki30D, _
                                                                    txtFhyo5_2Kingaku30A, _
                                                                    txtFhyo5_2Kingaku30B, _
                                                                    txtFhyo5_2Kingaku30C}

        ' Plain numeric editors for schedule 5-2. Each needs a column named after the control
        ' without "txt", but no "Kbn" column is read for these.
        Me.m_numericEditors = New JalnorexNumericEditor() {txtFhyo5_2Kingaku1D, _
                                                        txtFhyo5_2Kingaku2A, _
                                                        txtFhyo5_2Kingaku2B, _
                                                        txtFhyo5_2Kingaku2C, _
                                                        txtFhyo5_2Kingaku2D, _
                                                        txtFhyo5_2Kingaku3A, _
                                                        txtFhyo5_2Kingaku3B, _
                                                        txtFhyo5_2Kingaku3C, _
                                                        txtFhyo5_2Kingaku3D, _
                                                        txtFhyo5_2Kingaku4A, _
                                                        txtFhyo5_2Kingaku4B, _
                                                        txtFhyo5_2Kingaku4C, _
                                                        txtFhyo5_2Kingaku4D, _
                                                        txtFhyo5_2Kingaku5A, _
                                                        txtFhyo5_2Kingaku5B, _
                                                        txtFhyo5_2Kingaku5C, _
                                                        txtFhyo5_2Kingaku5D, _
                                                        txtFhyo5_2Kingaku6D, _
                                                        txtFhyo5_2Kingaku7A, _
                                                        txtFhyo5_2Kingaku7B, _
                                                        txtFhyo5_2Kingaku7C, _
                                                        txtFhyo5_2Kingaku7D, _
                                                        txtFhyo5_2Kingaku8A, _
                                                        txtFhyo5_2Kingaku8B, _
                                                        txtFhyo5_2Kingaku8C, _
                                                        txtFhyo5_2Kingaku8D, _
                                                        txtFhyo5_2Kingaku9A, _
                                                        txtFhyo5_2Kingaku9B, _
                                                        txtFhyo5_2Kingaku9C, _
                                                        txtFhyo5_2Kingaku9D, _
                                                        txtFhyo5_2Kingaku10A, _
                                                        txtFhyo5_2Kingaku10B, _
                                                        txtFhyo5_2Kingaku10C, _
                                                        txtFhyo5_2Kingaku10D, _
                                                        txtFhyo5_2Kingaku11A, _
                                                        txtFhyo5_2Kingaku11B, _
                                                        txtFhyo5_2Kingaku11C, _
                                                        txtFhyo5_2Kingaku11D, _
                                                        txtFhyo5_2Kingaku12A, _
                                                        txtFhyo5_2Kingaku12B, _
                                                        txtFhyo5_2Kingaku12C, _
                                                        txtFhyo5_2Kingaku12D, _
                                                        txtFhyo5_2Kingaku13D, _
                                                        txtFhyo5_2Kingaku14D, _
                                                        txtFhyo5_2Kingaku15D, _
                                                        txtFhyo5_2Kingaku16D, _
                                                        txtFhyo5_2Kingaku17D, _
                                                        txtFhyo5_2Kingaku18D, _
                                                        txtFhyo5_2Kingaku19D, _
                                                        txtFhyo5_2Kingaku20D, _
                                                        txtFhyo5_2Kingaku21D, _
                                                        txtFhyo5_2Kingaku22D, _
                                                        txtFhyo5_2Kingaku23D, _
                                                        txtFhyo5_2Kingaku24D, _
                                                        txtFhyo5_2Kingaku25D, _
                                                        txtFhyo5_2Kingaku26D, _
                                                        txtFhyo5_2Kingaku27D, _
                                                        txtFhyo5_2Kingaku28D, _
                                                        txtFhyo5_2Kingaku29D, _
                                                        txtFhyo5_2Kingaku30D}


        ' Schedule 4 plain editors, loaded in ShowData from row 0 of T_Shz8perFhyo4Kani by the
        ' column named after the control without "txt". For example, txtFhyo4Kingaku1A reads
        ' Fhyo4Kingaku1A. Unlike the schedule 5-2 arrays, these two are loaded even when they
        ' appear in the current disabled set, and no "Kbn" column is ever read for them.
        Me.m_numericEditorsFuhyo4 = New JalnorexNumericEditor() {txtFhyo4Kingaku1A, txtFhyo4Kingaku1D}

        ' Schedule 4 result editors. Their "Kbn" columns are read only when overWriteKbn is set.
        Me.m_resultNumericEditorsFuhyo4 = New JalnorexResultNumericEditor() {txtFhyo4Kingaku1B, txtFhyo4Kingaku1C}

        ' Only the schedule 4 result editors get the NotSet state and format here. The schedule
        ' 5-2 result editors are not touched in this method.
        For Each cmp As JalnorexResultNumericEditor In m_resultNumericEditorsFuhyo4
            ' Both calls act only on the editor passed in. The schedule 4 plain editors
            ' txtFhyo4Kingaku1A and txtFhyo4Kingaku1D get neither the NotSet state nor this format
            ' call. Adding a control to m_resultNumericEditorsFuhyo4 brings it into this loop as
            ' well.
            UIUtil.SetResultTextState(cmp, UIUtil.TextState.NotSet)
            SetFormat(cmp, True)
        Next

        ' By its name, this set belongs to the True value of the business category flag. ShowData
        ' likewise leaves the purchase rate empty in that case.
        Me.m_disabledControlsByJigyoBunruiKubunTrue = New Control() {txtFhyo5_2Shiireritsu, txtFhyo5_2Kingaku5A, txtFhyo5_2Kingaku5B, _
                                                                     txtFhyo5_2Kingaku5C, txtFhyo5_2Kingaku5D}

        Me.m_disabledControlsByJigyoBunruiKubunFalse = New Control() {txtFhyo5_2Kingaku6A, _
                                                                    txtFhyo5_2Kingaku6B, _
                                                                    txtFhyo5_2Kingaku6C, _
                                                                    txtFhyo5_2Kingaku6D, _
                                                                    txtFhyo5_2Kingaku7A, _
                                                                    txtFhyo5_2Kingaku7B, _
                                                                    txtFhyo5_2Kingaku7C, _
                                                                    txtFhyo5_2Kingaku7D, _
                                                                    txtFhyo5_2Kingaku7DWariai, _
                                                                    txtFhyo5_2Kingaku8A, _
                                                                    txtFhyo5_2Kingaku8B, _
                                                                    txtFhyo5_2Kingaku8C, _
                                                                    txtFhyo5_2Kingaku8D, _
                                                                    txtFhyo5_2Kingaku8DWariai, _
                                                                    txtFhyo5_2Kingaku9A, _
                                                                    txtFhyo5_2Kingaku9B, _
                                                                    txtFhyo5_2Kingaku9C, _
                                                                    txtFhyo5_2Kingaku9D, _
                                                                    txtFhyo5_2Kingaku9DWariai, _
                                                                    txtFhyo5_2Kingaku10A, _
                                                                    txtFhyo5_2Kingaku10B, _
                                                                    txtFhyo5_2Kingaku10C, _
                                                                    txtFhyo5_2Kingaku10D, _
                                                                    txtFhyo5_2Kingaku10DWariai, _
                                                                    txtFhyo5_2Kingaku11A, _
                                                                    txtFhyo5_2Kingaku11B, _
                                                                    txtFhyo5_2Kingaku11C, _
                                                                    txtFhyo5_2Kingaku11D, _
                                                                    txtFhyo5_2Kingaku11DWariai, _
                                                                    txtFhyo5_2Kingaku12A, _
                                                                    txtFhyo5_2Kingaku12B, _
                                                                    txtFhyo5_2Kingaku12C, _
                                                                    txtFhyo5_2Kingaku12D, _
                                                                    txtFhyo5_2Kingaku13A, _
                                                                    txtFhyo5_2Kingaku13B, _
                                                                    txtFhyo5_2Kingaku13C, _
                                                                    txtFhyo5_2Kingaku13D, _
                                                                    txtFhyo5_2Kingaku14A, _
                                                                    txtFhyo5_2Kingaku14B, _
                                                                    txtFhyo5_2Kingaku14C, _
                                                                    txtFhyo5_2Kingaku14D, _
                                                                    txtFhyo5_2Kingaku15A, _
                                                                    txtFhyo5_2Kingaku15B, _
                                                                    txtFhyo5_2Kingaku15C, _
                                                                    txtFhyo5_2Kingaku15D, _
                                                                    txtFhyo5_2Kingaku16A, _
                                                                    txtFhyo5_2Kingaku16B, _
                                                                    txtFhyo5_2Kingaku16C, _
                                                                    txtFhyo5_2Kingaku16D, _
                                                                    txtFhyo5_2Kingaku17A, _
                                                                    txtFhyo5_2Kingaku17B, _
                                                                    txtFhyo5_2Kingaku17C, _
                                                                    txtFhyo5_2Kingaku17D, _
                                                                    txtFhyo5_2Kingaku18A, _
                                                                    txtFhyo5_2Kingaku18B, _
                                                                    txtFhyo5_2Kingaku18C, _
                                                                    txtFhyo5_2Kingaku18D, _
                                                                    txtFhyo5_2Kingaku19A, _
                                                                    txtFhyo5_2Kingaku19B, _
                                                                    txtFhyo5_2Kingaku19C, _
                                                                    txtFhyo5_2Kingaku19D, _
                                                                    txtFhyo5_2Kingaku20A, _
                                                                    txtFhyo5_2Kingaku20B, _
                                                                    txtFhyo5_2Kingaku20C, _
                                                                    txtFhyo5_2Kingaku20D, _
                                                                    txtFhyo5_2Kingaku21A, _
                                                                    txtFhyo5_2Kingaku21B, _
                                                                    txtFhyo5_2Kingaku21C, _
                                                                    txtFhyo5_2Kingaku21D, _
                                                                    txtFhyo5_2Kingaku22A, _
                                                                    txtFhyo5_2Kingaku22B, _
                                                                    txtFhyo5_2Kingaku22C, _
                                                                    txtFhyo5_2Kingaku22D, _
                                                                    txtFhyo5_2Kingaku23A, _
                                                                    txtFhyo5_2Kingaku23B, _
                                                                    txtFhyo5_2Kingaku23C, _
                                                                    txtFhyo5_2Kingaku23D, _
                                                                    txtFhyo5_2Kingaku24A, _
                                                                    txtFhyo5_2Kingaku24B, _
                                                                    txtFhyo5_2Kingaku24C, _
                                                                    txtFhyo5_2Kingaku24D, _
                                                                    txtFhyo5_2Kingaku25A, _
                                                                    txtFhyo5_2Kingaku25B, _
                                                                    txtFhyo5_2Kingaku25C, _
                                                                    txtFhyo5_2Kingaku25D, _
                                                                    txtFhyo5_2Kingaku26A, _
                                                                    txtFhyo5_2Kingaku26B, _
                                                                    txtFhyo5_2Kingaku26C, _
                                                                    txtFhyo5_2Kingaku26D, _
                                                                    txtFhyo5_2Kingaku27A, _
                                                                    txtFhyo5_2Kingaku27B, _
                                                                    txtFhyo5_2Kingaku27C, _
                                                                    txtFhyo5_2Kingaku27D, _
                                                                    txtFhyo5_2Kingaku28A, _
                                                                    txtFhyo5_2Kingaku28B, _
                                                                    txtFhyo5_2Kingaku28C, _
                                                                    txtFhyo5_2Kingaku28D, _
                                                                    txtFhyo5_2Kingaku29A, _
                                                                    txtFhyo5_2Kingaku29B, _
                                                                    txtFhyo5_2Kingaku29C, _
                                                                    txtFhyo5_2Kingaku29D, _
                                                                    txtFhyo5_2Keisanshiki30D, _
                                                                    txtFhyo5_2Kingaku30A, _
                                                                    txtFhyo5_2Kingaku30B, _
                                                                    txtFhyo5_2Kingaku30C, _
                                                                    txtFhyo5_2Kingaku30D}

        Me.m_checkTarget3PerControls = New Control() {txtFhyo5_2Kingaku6A, txtFhyo5_2Kingaku7A, txtFhyo5_2Kingaku8A, txtFhyo5_2Kingaku9A, txtFhyo5_2Kingaku10A, txtFhyo5_2Kingaku11A, txtFhyo5_2Kingaku12A, txtFhyo5_2Kingaku13A, txtFhyo5_2Kingaku14A, _
                                                      txtFhyo5_2Kingaku15A, txtFhyo5_2Kingaku16A, txtFhyo5_2Kingaku17A}

        ' Same lines for column B, with the same type rule.
        Me.m_checkTarget5PerControls = New Control() {txtFhyo5_2Kingaku6B, txtFhyo5_2Kingaku7B, txtFhyo5_2Kingaku8B, txtFhyo5_2Kingaku9B, txtFhyo5_2Kingaku10B, txtFhyo5_2Kingaku11B, txtFhyo5_2Kingaku12B, txtFhyo5_2Kingaku13B, txtFhyo5_2Kingaku14B, _
                                                      txtFhyo5_2Kingaku15B, txtFhyo5_2Kingaku16B, txtFhyo5_2Kingaku17B}

        ' Same lines for column C, with the same type rule.
        Me.m_checkTarget8PerControls = New Control() {txtFhyo5_2Kingaku6C, txtFhyo5_2Kingaku7C, txtFhyo5_2Kingaku8C, txtFhyo5_2Kingaku9C, txtFhyo5_2Kingaku10C, txtFhyo5_2Kingaku11C, txtFhyo5_2Kingaku12C, txtFhyo5_2Kingaku13C, txtFhyo5_2Kingaku14C, _
                                                  txtFhyo5_2Kingaku15C, txtFhyo5_2Kingaku16C, txtFhyo5_2Kingaku17C}

    End Sub


    Private Function ValidateShohizeiInput() As String

        Dim ret As Boolean = True

        ' Reads row 0 of M_CmmKomonsakiInfo, so that table must hold at least one row. When this
        ' flag is False, nothing is checked and the page always passes.
        If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn Then

            ' AndAlso short-circuits. A nonzero 1A means 2A and 3A are never read, and column A is
            ' skipped entirely. The scan below runs only when all three top lines of the column
            ' are zero. Only txtFhyo5_2Kingaku1A needs the cast, because 2A and 3A are already
            ' declared as plain numeric editors.
            If DirectCast(txtFhyo5_2Kingaku1A, JalnorexNumericEditor).CalculateValue = 0 _
                AndAlso txtFhyo5_2Kingaku2A.CalculateValue = 0 _
                AndAlso txtFhyo5_2Kingaku3A.CalculateValue = 0 Then

                ' CalculateValue is the value compared, for the top lines above as well as for the
                ' scanned ones. Whatever an editor reports there decides the result, not its
                ' stored DBValue.
                For Each c As JalnorexNumericEditor In Me.m_checkTarget3PerControls

                    ' The first nonzero entry ends the scan. Later lines and columns are not
                    ' examined.
                    If c.CalculateValue <> 0 Then
                        ' These full-width letters must match the Select Case labels in PageCheck
                        ' exactly. They are also passed into the message text.
                        Return "Ａ"
                    End If
                Next

            End If


            ' Column B is reached only when column A returned nothing. That happens either because
            ' one of 1A to 3A was nonzero or because all of 6A to 17A were zero. A column with
            ' nonzero top lines is never reported, whatever its lower lines hold.
            If DirectCast(txtFhyo5_2Kingaku1B, JalnorexNumericEditor).CalculateValue = 0 _
                AndAlso txtFhyo5_2Kingaku2B.CalculateValue = 0 _
                AndAlso txtFhyo5_2Kingaku3B.CalculateValue = 0 Then

                ' The same per-element cast as the column A loop applies, so each control in
                ' m_checkTarget5PerControls must be a JalnorexNumericEditor.
                For Each c As JalnorexNumericEditor In Me.m_checkTarget5PerControls
                    If c.CalculateValue <> 0 Then
                        ' This letter must equal the Case "Ｂ" label in PageCheck. Otherwise the
                        ' message is still shown, but no control receives focus.
                        Return "Ｂ"
                    End If

                Next
            End If

            ' Column C is checked last, and only when neither A nor B produced a letter. If it
            ' also passes, control falls through to the String.Empty return.
            If DirectCast(txtFhyo5_2Kingaku1C, JalnorexNumericEditor).CalculateValue = 0 _
              AndAlso txtFhyo5_2Kingaku2C.CalculateValue = 0 _
              AndAlso txtFhyo5_2Kingaku3C.CalculateValue = 0 Then

                ' Each element of m_checkTarget8PerControls is cast to JalnorexNumericEditor as it
                ' is reached, under the same type rule as columns A and B.
                For Each c As JalnorexNumericEditor In Me.m_checkTarget8PerControls
                    ' Zero counts as empty here. Whether a blank editor reports zero is up to
                    ' CalculateValue, which this scan relies on.
                    If c.CalculateValue <> 0 Then
                        ' This letter must equal the Case "Ｃ" label in PageCheck, where it moves
                        ' focus to txtFhyo5_2Kingaku1C.
                        Return "Ｃ"
                    End If
                Next
            End If

        End If

        ' Reached when the business category flag is False, or when no column has zero top lines
        ' together with a nonzero entry below. PageCheck treats String.Empty as "nothing to
        ' report" and shows no message.
        Return String.Empty

    End Function

    ''' <summary>
    ''' Returns True to cancel leaving the page.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean


        ' Validate returns False when a control's validation fails. In that case the empty-column
        ' check is skipped and the page is simply held.
        Dim isCancel As Boolean = Not Me.Validate()

        ' The empty-column check runs only after Validate has succeeded. A failed control
        ' validation therefore never leads to the confirmation message as well.
        If isCancel = False Then
            ' Holds either String.Empty or one of the full-width letters "Ａ", "Ｂ", "Ｃ".
            Dim retKbn As String

            ' This reads row 0 of M_CmmKomonsakiInfo, so an empty table makes PageCheck throw
            ' rather than return.
            retKbn = ValidateShohizeiInput()

            ' ValidateShohizeiInput returns String.Empty or a literal letter and never Nothing, so
            ' calling Equals on the result cannot raise a null reference.
            If retKbn.Equals(String.Empty) = False Then
                ' Only a Yes answer holds the page. Any other answer lets the page go on with the
                ' entries left as they are.
                If UIUtil.ShowMessage(UserContext, "Shz_Con_Fuhyo5_4RanZeroErr", "Fuhyo", "付表5-(2)", "Kbn", retKbn, "", "") = System.Windows.Forms.DialogResult.Yes Then
                    ' PageCheck returns this flag, so setting it to True is what keeps the user on
                    ' the page. A No or other answer leaves it False, and the page is left.
                    isCancel = True

                    '本体　移動
                    pnlBase.AutoScrollPosition = New Point(0, 0)

                    '対象コントロールへフォーカス
                    Select Case retKbn
                        ' The labels are full-width characters that match the returns of
                        ' ValidateShohizeiInput. A half-width "A" would match no Case, and focus
                        ' would not move, though the page would still be held.
                        Case "Ａ"
                            txtFhyo5_2Kingaku1A.Focus()
                        Case "Ｂ"
                            txtFhyo5_2Kingaku1B.Focus()
                        Case "Ｃ"
                            txtFhyo5_2Kingaku1C.Focus()
                    End Select
                End If
            End If
        End If

        ' True when Validate failed or when the user answered Yes to the empty-column message.
        ' False in every other case.
        Return isCancel

    End Function

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' Chooses the disabled set from the business category flag in row 0 of M_CmmKomonsakiInfo,
        ' so that row must exist. Both candidate arrays are built in DefineForm. If DefineForm has
        ' not run, this stores Nothing, and the Array.IndexOf calls in ShowData then throw.
        m_currentDisabledControls = If(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn, m_disabledControlsByJigyoBunruiKubunTrue, m_disabledControlsByJigyoBunruiKubunFalse)
    End Sub

    ''' <summary>
    ''' Loads saved figures into the editors, then sets the deemed purchase rate from the business
    ''' category.
    ''' </summary>
    Friend Overrides Sub ShowData()

        ' Reused as the column-name base in the result-editor loops, so that the value column and
        ' its "Kbn" column come from the same stripped name.
        Dim s As String

        ' Both tables are read at row 0, so each must hold at least one row or the indexer throws.
        Dim frow As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow = CommonDS.Shz8perFhyo52Kani.T_Shz8perFhyo5_2Kani(0)
        ' Schedule 4 figures come from their own table, row 0. They feed only the two Fuhyo4
        ' arrays and never the schedule 5-2 editors.
        Dim frowFuhyo4 As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow = CommonDS.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0)


        'ディスパッチ
        For Each c As JalnorexResultNumericEditor In Me.m_resultNumericEditors

            ' Replace removes every occurrence of "txt", not only the prefix. The column name is
            ' whatever remains.
            s = c.Name.Replace("txt", String.Empty)

            ' Array.IndexOf throws on a null array, so m_currentDisabledControls must be assigned
            ' before this runs. Disabled controls are skipped and receive no saved value.
            If Array.IndexOf(Me.m_currentDisabledControls, c) = -1 Then
                ' The saved value is passed for both value arguments, together with the flag from
                ' the matching "Kbn" column.
                m_overWriteControler.Add(c, frow.Item(s), frow.Item(s), frow.Item(String.Format("{0}Kbn", s)))
            End If
        Next

        ' Plain editors have no "Kbn" flag and do not go through m_overWriteControler. Their saved
        ' value is assigned directly to DBValue.
        For Each c As JalnorexNumericEditor In Me.m_numericEditors
            ' The same rule applies here: disabled plain editors are not loaded.
            If Array.IndexOf(Me.m_currentDisabledControls, c) = -1 Then
                ' The column name is built inline with the same Replace rule as above. For
                ' example, txtFhyo5_2Kingaku3B reads Fhyo5_2Kingaku3B.
                c.DBValue = frow.Item(c.Name.Replace("txt", String.Empty))
            End If
        Next

        ' There is no Array.IndexOf check in this loop. That is why schedule 4 plain editors load
        ' regardless of the business category flag.
        For Each c As JalnorexNumericEditor In Me.m_numericEditorsFuhyo4
            ' Schedule 4 fields are loaded whether or not they appear in the disabled set.
            c.DBValue = frowFuhyo4.Item(c.Name.Replace("txt", String.Empty))
        Next

        ' overWriteKbn decides how the two schedule 4 result editors are filled. When set, they go
        ' through m_overWriteControler together with their "Kbn" columns. When not set, they
        ' receive a plain DBValue assignment.
        If Me.overWriteKbn Then
            '計算結果入力を行わず、且つ判定区分が設定されている場合、上書きする。
            For Each c As JalnorexResultNumericEditor In Me.m_resultNumericEditorsFuhyo4
                ' For example, txtFhyo4Kingaku1B gives Fhyo4Kingaku1B here, so both Fhyo4Kingaku1B
                ' and Fhyo4Kingaku1BKbn must exist in T_Shz8perFhyo4Kani.
                s = c.Name.Replace("txt", String.Empty)
                ' This mirrors the schedule 5-2 result-editor call: the saved value is passed
                ' twice, followed by the matching "Kbn" column value.
                m_overWriteControler.Add(c, frowFuhyo4.Item(s), frowFuhyo4.Item(s), frowFuhyo4.Item(String.Format("{0}Kbn", s)))
            Next
        Else
            ' Without overwriteKbn, the saved schedule 4 values are written straight in, and no
            ' "Kbn" column is read.
            For Each c As JalnorexResultNumericEditor In Me.m_resultNumericEditorsFuhyo4
                ' The cast reaches DBValue through the numeric editor type.
                DirectCast(c, JalnorexNumericEditor).DBValue = frowFuhyo4.Item(c.Name.Replace("txt", String.Empty))
            Next
        End If


        ' The rate is cleared first, so that both empty branches below leave it blank. Only the
        ' final Else branch writes a value. This also removes any rate left from an earlier
        ' ShowData call.
        Me.txtFhyo5_2Shiireritsu.Clear()
        'ディスパッチ
        If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn Then


        ElseIf txtFhyo5_2Kingaku5A.CalculateValue = 0 AndAlso _
            txtFhyo5_2Kingaku5B.CalculateValue = 0 AndAlso _
            txtFhyo5_2Kingaku5C.CalculateValue = 0 AndAlso _
            txtFhyo5_2Kingaku5D.CalculateValue = 0 Then


        Else
            '事業区分によって決めるんだ
            Dim i As Integer
            ' JigyoKbn1 to JigyoKbn5 are tested in order, and the lowest-numbered flag that is set
            ' wins. For example, with flags 2 and 4 both set, the rate is GetName(2).
            For i = 1 To 5
                ' A flag that is read as False moves the loop on to the next number.
                If NullReplace.NBool(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)(String.Format("JigyoKbn{0}", i))) Then
                    ' GetName receives the loop counter as an Integer here. For example, with only
                    ' JigyoKbn3 set, the rate is GetName(3).
                    txtFhyo5_2Shiireritsu.DBValue = ShzCommon.MinashiKbn.GetName(i)
                    ' Leaving here keeps i at the matching number, which the check below depends
                    ' on.
                    Exit For
                End If
            Next

            ' When the loop runs to the end without Exit For, i is 6. That means none of the five
            ' flags was set.
            If i > 5 Then
                ' Falls back to category 2 when no flag is set. Unlike the loop, the key here is
                ' passed as the string "2".
                txtFhyo5_2Shiireritsu.DBValue = ShzCommon.MinashiKbn.GetName("2")
            End If
        End If

    End Sub

End Class
