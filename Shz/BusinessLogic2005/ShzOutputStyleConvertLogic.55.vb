' Converts consumption-tax return data down from a newer form layout (申告書様式区分 "5" or later) to an
' older layout chosen on screen, with one variant for general taxation (本則) and one for simplified
' taxation (簡易). Each variant first calls a 付表-only converter, which moves 付表 data when the 付表様式区分
' changed. It then walks a cascade of steps from the newest layout to the oldest. Every step whose
' threshold is above the target kubun runs, so a lower target passes through more steps, in order.
' The first row of dataResultDs client info decides whether account-summary tables are moved too.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "メンバ変数"

#End Region

#Region "様式下位互換ロジック処理"

    ''' <summary>
    ''' [様式下位互換ロジック]を実行します.（本則版）
    ''' </summary>
    ''' <param name="userContext">ログインユーザコンテキスト. </param>
    ''' <param name="beforeShinkokushoYoshikiKubun">画面上で選択されていた申告書様式区分</param>
    ''' <param name="afterShinkokushoYoshikiKubun">画面で選択された申告書様式区分</param>
    ''' <param name="beforeFuhyoYoshikiKubun">画面上で選択されていた付表様式区分</param>
    ''' <param name="afterFuhyoYoshikiKubun">画面で選択された付表様式区分</param>
    ''' <param name="beforeTokuKazeiShiireYoshikiSelectKbuun">画面で選択された特定課税仕入用様式選択区分</param>
    ''' <remarks>[様式下位互換ロジック]</remarks>
    Private Sub ConvertDownShinkokushoYoshikiHonsoku(
                                ByVal userContext As UserContextData _
                                , ByVal beforeShinkokushoYoshikiKubun As String _
                                , ByVal afterShinkokushoYoshikiKubun As String _
                                , ByVal beforeFuhyoYoshikiKubun As String _
                                , ByVal afterFuhyoYoshikiKubun As String _
                                , ByVal beforeTokuKazeiShiireYoshikiSelectKbuun As String _
                              )
        ' Codes are compared as strings, which orders these single-digit codes like digits. A
        ' source layout of "0" to "4" is rejected before any data is touched.
        If (beforeShinkokushoYoshikiKubun < "5") Then
            Throw New ArgumentException("本メソッドは「令和2年4月改正様式」以降の申告書様式区分からの変換を想定しています。")
        End If

        '--VR030 → VR051 付表様式区分のみ変更
        ConvertFuhyoKubunOnlyHonsoku(userContext, beforeShinkokushoYoshikiKubun, beforeFuhyoYoshikiKubun, afterFuhyoYoshikiKubun)
        '--VR051 → 10%様式 ---------------------------------------------------------------------
        If ("6" <= beforeShinkokushoYoshikiKubun) Then
            ' Only a source of "6" or above has its VR051 申告書 data moved into the 10% layout; a
            ' "5" source skips this step.
            Set10PerShinkokushoIppanDataFromVR051ShinkokushoIppan(userContext)

            '個人事業者の場合、科目集計用の表のデータも移す
            If (dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True) Then
                ' Only the first row of M_CmmKomonsakiInfo is read. When HojinKojinKbn is True (an
                ' individual business, per the comment above), the five account-summary tables are
                ' moved; otherwise they are skipped.
                Set10PerKazeiJigyoDataFromVR060KazeiJigyo(userContext)
                Set10PerKazeiNogyoDataFromVR060KazeiNogyo(userContext)
                Set10PerKazeiFudosanDataFromVR060KazeiFudosan(userContext)
                Set10PerKazeiUriageDataFromVR060KazeiUriage(userContext)
                Set10PerKazeiShiireDataFromVR060KazeiShiire(userContext)
            End If
        End If
        '付表１－１
        '付表２－１
        '付表２－２
        '--10%様式 → V272様式----------------------------------------------------------------------
        If (afterShinkokushoYoshikiKubun < "5") Then
            '付表１－１
            '付表２－１
            '付表２－２
            If ("0".Equals(afterFuhyoYoshikiKubun)) Then
                ' For a target below "5" with 付表 kubun "0", 付表1-1 is rebuilt from 1-3. The VR030
                ' 付表2-1 is then refreshed from 2-3 before the call after it copies VR030 2-1 into
                ' the 10% 付表2-1, so these calls must keep this order.
                Set10PerFhyo1_1IppanDataFromVR030Fhyo1_3Ippan(userContext)
                SetVR030Fhyo2_1IppanDataFromVR030Fhyo2_3Ippan(userContext)

                Set10PerFhyo2_1IppanDataFromVR030Fhyo2_1Ippan(userContext)
            ElseIf ("1".Equals(afterFuhyoYoshikiKubun)) Then
                ' With 付表 kubun "1", nothing is rebuilt from 1-3 or 2-3; 付表2-1 and 2-2 are copied
                ' straight across. Any other 付表 kubun skips this step.
                Set10PerFhyo2_1IppanDataFromVR030Fhyo2_1Ippan(userContext)
                Set10PerFhyo2_2IppanDataFromVR030Fhyo2_2Ippan(userContext)
            End If
        End If

        '--10%様式 → V272様式----------------------------------------------------------------------
        If (afterShinkokushoYoshikiKubun < "4") Then
            '付表２（一般用）
            If ("0".Equals(afterFuhyoYoshikiKubun)) Then
                ' Targets below "4" pass here after the step above. For example, target "1" with
                ' 付表 "1" runs the <5, <4 and <3 steps in that order. The V272 申告書 conversion below
                ' runs whatever the 付表 kubun is.
                SetV272Fhyo2IppanDataFrom10PerFhyo2_2Ippan()
            ElseIf ("1".Equals(afterFuhyoYoshikiKubun)) Then
                '付表１（一般用）
                SetV272Fhyo1IppanDataFrom10PerFhyo1_2Ippan()
                '付表２－２（一般用）
                SetV272Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan()
            End If
            '申告書（一般用）
            SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()
        End If

        '--V272様式 → 8%様式----------------------------------------------------------------------
        If (afterShinkokushoYoshikiKubun < "3") Then
            '表8% - 7.8%
            Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
            '付表２（一般用）
            If ("0".Equals(afterFuhyoYoshikiKubun)) Then
                ' For target "2" or below, the 申告書 is converted to 8% first and then the 付表 chosen
                ' by kubun. The 付表1 conversion also receives this method's 特定課税仕入 selection
                ' argument.
                Set8PerFuhyo2DataFromV272Fhyo2()
            ElseIf ("1".Equals(afterFuhyoYoshikiKubun)) Then
                '付表２－２（一般用）
                Set8PerFuhyo22DataFromV272Fhyo22()
                '付表１（一般用）
                Set8PerFhyo1DataFromV272Fuhyo1(beforeTokuKazeiShiireYoshikiSelectKbuun)
            End If
        End If

        '--8%様式 → 8PerV20160401------------------------------------------------------------------
        If (afterShinkokushoYoshikiKubun < "2") Then
            'V20160401ロジック呼び出し時に処理
        End If

        '---------------------------------------------------------------------------
        '--以降は処理不要のはずだが念のため残し--
        '---------------------------------------------------------------------------
        If ("0".Equals(afterShinkokushoYoshikiKubun)) Then
            '付表２（一般用）
            If ("0".Equals(afterFuhyoYoshikiKubun)) Then
            ElseIf ("1".Equals(afterFuhyoYoshikiKubun)) Then
                ' Reached only for target "0", after every earlier step has run. 付表 kubun "0"
                ' converts no 付表 here, "1" converts 付表2-2, and the 申告書 is converted in either
                ' case.
                SetFuhyo2DataFrom8PerFuhyo22()
            End If
            '申告書（一般用）
            SetShinkokuIppanDataFrom8PerShinkokuIppan()
        End If
    End Sub

    ''' <summary>
    ''' [様式下位互換ロジック]を実行します.（簡易版）
    ''' </summary>
    ''' <param name="userContext">ログインユーザコンテキスト. </param>
    ''' <param name="beforeShinkokushoYoshikiKubun">画面上で選択されていた申告書様式区分</param>
    ''' <param name="afterShinkokushoYoshikiKubun">画面で選択された申告書様式区分</param>
    ''' <param name="beforeFuhyoYoshikiKubun">画面上で選択されていた付表様式区分</param>
    ''' <param name="afterFuhyoYoshikiKubun">画面で選択された付表様式区分</param>
    ''' <remarks>[様式下位互換ロジック]</remarks>
    Private Sub ConvertDownShinkokushoYoshikiKani(
                                ByVal userContext As UserContextData _
                                , ByVal beforeShinkokushoYoshikiKubun As String _
                                , ByVal afterShinkokushoYoshikiKubun As String _
                                , ByVal beforeFuhyoYoshikiKubun As String _
                                , ByVal afterFuhyoYoshikiKubun As String _
                              )

        ' Uses the same string-ordered guard as the 本則 variant: source codes below "5" are
        ' rejected.
        If (beforeShinkokushoYoshikiKubun < "5") Then
            Throw New ArgumentException("本メソッドは「令和2年4月改正様式」以降の申告書様式区分からの変換を想定しています。")
        End If

        '--VR030 → VR051 付表様式区分のみ変更
        ConvertFuhyoKubunOnlyKani(userContext, beforeShinkokushoYoshikiKubun, beforeFuhyoYoshikiKubun, afterFuhyoYoshikiKubun)
        '--VR051 → 10%様式----------------------------------------------------------------------
        If ("6" <= beforeShinkokushoYoshikiKubun) Then
            ' A source of "6" or above moves the VR051 簡易 申告書 into the 10% layout. For an
            ' individual business the five account-summary tables follow, exactly as in the 本則
            ' variant.
            Set10PerShinkokushoKaniDataFromVR051ShinkokushoKani(userContext)

            '個人事業者の場合、科目集計用の表のデータも移す
            If (dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True) Then
                Set10PerKazeiJigyoDataFromVR060KazeiJigyo(userContext)
                Set10PerKazeiNogyoDataFromVR060KazeiNogyo(userContext)
                Set10PerKazeiFudosanDataFromVR060KazeiFudosan(userContext)
                Set10PerKazeiUriageDataFromVR060KazeiUriage(userContext)
                Set10PerKazeiShiireDataFromVR060KazeiShiire(userContext)
            End If
        End If
        '付表４－１（簡易課税用）　
        '付表５－１（簡易課税用）　
        '--10%様式 → V272----------------------------------------------------------------------
        If (afterShinkokushoYoshikiKubun < "5") Then
            ' For a target below "5", only 付表 kubun "0" rebuilds 付表4-1 and 5-1 from 4-3 and 5-3.
            ' The branch for kubun "1" is empty, so nothing moves at this step.
            If ("0".Equals(afterFuhyoYoshikiKubun)) Then
                Set10PerFhyo4_1KaniDataFromVR030Fhyo4_3Kani(userContext)
                Set10PerFhyo5_1KaniDataFromVR030Fhyo5_3Kani(userContext)
            ElseIf ("1".Equals(afterFuhyoYoshikiKubun)) Then
            End If
        End If

        '--10%様式 → V272----------------------------------------------------------------------
        If (afterShinkokushoYoshikiKubun < "4") Then
            ' Below "4", kubun "0" converts 付表5 to the 6種 layout and kubun "1" converts 付表4-2 and
            ' 5-2; other values convert no 付表. The 6種 申告書 conversion runs in every case.
            If ("0".Equals(afterFuhyoYoshikiKubun)) Then
                '付表５（簡易課税用）　
                Set6ShuFhyo5KaniDataFrom10PerFhyo5_2Kani()
            ElseIf ("1".Equals(afterFuhyoYoshikiKubun)) Then
                '付表４－２（簡易課税用）
                Set8perFhyo4KaniDataFrom10PerFhyo4_2Kani()

                '付表5-2(簡易課税用)入力ﾃﾞｰﾀの退避
                Set6ShuFhyo5_2KaniDataFrom10PerFhyo5_2Kani()
            Else
                '処理なし
            End If
            '申告書（簡易課税用）　
            Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()
        End If

        ' ---8%様式 → 簡易課税用6種様式------------------------------------------------------------------
        If (afterShinkokushoYoshikiKubun < "3") Then
        End If

        '--簡易課税用6種様式 → 8%様式----------------------------------------------------------------------
        If (afterShinkokushoYoshikiKubun < "2") Then
            ' The <3 step above is empty. Target "2" therefore ends after the 6種 conversion, and
            ' only "1" or "0" reach the 8% conversion here.
            If ("0".Equals(afterFuhyoYoshikiKubun)) Then
                '付表５（簡易課税用）
                Set8PerFuhyo5DataFrom6ShuFuhyo5()
            ElseIf ("1".Equals(afterFuhyoYoshikiKubun)) Then
                '付表５－２（簡易課税用）
                Set8PerFuhyo52DataFrom6ShuFuhyo52()
            End If
            '　申告書（簡易課税用）　
            Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
        End If

        '--以降は不要なはず--
        If ("0".Equals(afterShinkokushoYoshikiKubun)) Then
            ' Target "0" only. 付表5-2 is converted when the 付表 kubun is "1", and the 申告書 is
            ' converted either way.
            If ("1".Equals(afterFuhyoYoshikiKubun)) Then
                '付表５－２（簡易課税用）
                SetFuhyo5DataFrom8PerFuhyo52()
            End If
            '申告書（簡易課税用）　
            SetShinkokuKaniDataFrom8PerShinkokuKani()
        End If

    End Sub

    ''' <summary>
    ''' 付表様式区分以外の変更が無い場合のみ、付表様式区分変更明細のみ処理を行う。（本則課税用全て）
    ''' </summary>
    ''' <param name="userContext">ログインユーザコンテキスト. </param>
    ''' <param name="shinkokushoKubun">変換前申告書様式区分</param>
    ''' <param name="beforeFuhyoYoshikiKubun">変換前付表様式区分</param>
    ''' <param name="afterFuhyoYoshikiKubun">変換後付表様式区分</param>
    ''' <remarks></remarks>
    Private Sub ConvertFuhyoKubunOnlyHonsoku(ByVal userContext As UserContextData, ByVal shinkokushoKubun As String, ByVal beforeFuhyoYoshikiKubun As String, ByVal afterFuhyoYoshikiKubun As String)
        ' An unchanged 付表 kubun means nothing to move, so this returns before the Select. This is
        ' why a source code other than "5" or "6" (for instance "7") goes through without reaching
        ' the exception below, as long as the 付表 kubun is unchanged. Equals is called on
        ' beforeFuhyoYoshikiKubun, so it must not be Nothing.
        If beforeFuhyoYoshikiKubun.Equals(afterFuhyoYoshikiKubun) = True Then
            Return
        End If

        '申告書様式によって移行処理が適用される変換に差異が有るため、様式ごとに変換先が異なる
        Select Case shinkokushoKubun
            Case "5" '5：令和2年4月改正様式
                ' The string comparison of the two 付表 codes picks the direction. For example,
                ' before "1" and after "0" is a downward move into the 1-3/2-3 tables, while
                ' before "0" and after "1" moves back into 1-1/2-1.
                If afterFuhyoYoshikiKubun < beforeFuhyoYoshikiKubun Then
                    '付表様式区分を一つ以上下位へ変換
                    SetVR030Fhyo1_3IppanDataFrom10PerFhyo1_1Ippan(userContext)
                    SetVR030Fhyo2_3IppanDataFromVR030Fhyo2_1Ippan(userContext)
                ElseIf beforeFuhyoYoshikiKubun < afterFuhyoYoshikiKubun Then
                    '付表様式区分を一つ以上上位へ変換
                    Set10PerFhyo1_1IppanDataFromVR030Fhyo1_3Ippan(userContext)
                    SetVR030Fhyo2_1IppanDataFromVR030Fhyo2_3Ippan(userContext)
                End If

            ' Layout "6" uses the same 付表1 routines as "5", but the VR051 付表2 routines instead of
            ' the VR030 ones.
            Case "6" '6：フォーマット統一対応様式（令和2年5月）
                If afterFuhyoYoshikiKubun < beforeFuhyoYoshikiKubun Then
                    '付表様式区分を一つ以上下位へ変換
                    SetVR030Fhyo1_3IppanDataFrom10PerFhyo1_1Ippan(userContext)
                    SetVR051Fhyo2_3IppanDataFromVR051Fhyo2_1Ippan(userContext)
                ElseIf beforeFuhyoYoshikiKubun < afterFuhyoYoshikiKubun Then
                    '付表様式区分を一つ以上上位へ変換
                    Set10PerFhyo1_1IppanDataFromVR030Fhyo1_3Ippan(userContext)
                    SetVR051Fhyo2_1IppanDataFromVR051Fhyo2_3Ippan(userContext)
                End If
            ' Reached only when the 付表 kubun changed, because the early return skips the Select
            ' otherwise.
            Case Else
                '上記以外の場合、例外を発生させる
                Throw New NotImplementedException(String.Format("想定外の申告書様式区分：'{0}' が指定されています。", shinkokushoKubun))
        End Select

    End Sub

    ''' <summary>
    ''' 付表様式区分以外の変更が無い場合のみ、付表様式区分変更明細のみ処理を行う。（簡易課税用全て）
    ''' </summary>
    ''' <param name="userContext">ログインユーザコンテキスト. </param>
    ''' <param name="shinkokushoKubun">変換前申告書様式区分</param>
    ''' <param name="beforeFuhyoYoshikiKubun">変換前付表様式区分</param>
    ''' <param name="afterFuhyoYoshikiKubun">変換後付表様式区分</param>
    ''' <remarks></remarks>
    Private Sub ConvertFuhyoKubunOnlyKani(ByVal userContext As UserContextData, ByVal shinkokushoKubun As String, ByVal beforeFuhyoYoshikiKubun As String, ByVal afterFuhyoYoshikiKubun As String)
        ' Uses the same early return as the 本則 variant: an unchanged 付表 kubun moves nothing and
        ' never reaches the Case Else exception.
        If beforeFuhyoYoshikiKubun.Equals(afterFuhyoYoshikiKubun) = True Then
            Return
        End If
        Select Case shinkokushoKubun

            ' Layouts "5" and "6" run the same 付表4 and 付表5 routines. The Returns only end the Sub
            ' early, since nothing follows the Select.
            Case "5" '5：令和2年4月改正様式
                If afterFuhyoYoshikiKubun < beforeFuhyoYoshikiKubun Then
                    '付表様式区分を一つ以上下位へ変換
                    SetVR030Fhyo4_3KaniDataFrom10PerFhyo4_1Kani(userContext)
                    SetVR030Fhyo5_3KaniDataFrom10PerFhyo5_1Kani(userContext)
                    Return
                ElseIf beforeFuhyoYoshikiKubun < afterFuhyoYoshikiKubun Then
                    '付表様式区分を一つ以上上位へ変換
                    Set10PerFhyo4_1KaniDataFromVR030Fhyo4_3Kani(userContext)
                    Set10PerFhyo5_1KaniDataFromVR030Fhyo5_3Kani(userContext)
                    Return
                End If
            Case "6" '6：フォーマット統一対応様式（令和2年5月）
                If afterFuhyoYoshikiKubun < beforeFuhyoYoshikiKubun Then
                    '付表様式区分を一つ以上下位へ変換
                    SetVR030Fhyo4_3KaniDataFrom10PerFhyo4_1Kani(userContext)
                    SetVR030Fhyo5_3KaniDataFrom10PerFhyo5_1Kani(userContext)
                    Return
                ElseIf beforeFuhyoYoshikiKubun < afterFuhyoYoshikiKubun Then
                    '付表様式区分を一つ以上上位へ変換
                    Set10PerFhyo4_1KaniDataFromVR030Fhyo4_3Kani(userContext)
                    Set10PerFhyo5_1KaniDataFromVR030Fhyo5_3Kani(userContext)
                    Return
                End If
            ' Any other source code with a changed 付表 kubun ends here with
            ' NotImplementedException. Codes below "5" were already rejected by the calling
            ' conversion.
            Case Else
                '上記以外の場合、例外を発生させる
                Throw New NotImplementedException(String.Format("想定外の申告書様式区分：'{0}' が指定されています。", shinkokushoKubun))
        End Select

    End Sub

#End Region


End Class
