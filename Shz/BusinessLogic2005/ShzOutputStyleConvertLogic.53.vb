' Converts Shinkokusho data and its Fuhyo schedule data from one layout to another when the layout
' codes change. It copies values between per-layout data sets that other members of this partial
' class read and write. One method picks a chain of Set and Convert calls from four inputs: the
' kazeiKbn code, the before and after Shinkokusho layout codes, and the before and after Fuhyo
' layout codes. Many chains pass through one or two intermediate layouts (8Per, V272, 6Shu), so
' each step reads what the step before it wrote, and the order of calls inside a branch cannot be
' changed freely. ConvertKazeiTorihikiKeisanhyo runs last, whichever branch was taken.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzOutputStyleConvertLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' The codes are matched by exact string equality and the pairs are tested in the order
    ''' written, so the first matching ElseIf wins. Every tested code is compared with the instance
    ''' Equals method, so a Nothing value for any code that is actually reached throws
    ''' NullReferenceException. The calls share their data through the class rather than through
    ''' arguments; only usercontext and the two TokuKazeiShiire selection codes are passed along.
    ''' </summary>
    Private Sub ConvertShinkokushoAndFuhyo(ByVal usercontext As UserContextData, ByVal kazeiKbn As String, ByVal beforeShinkokushoYoshikiKbn As String, ByVal afterShinkokushoYoshikiKbn As String, ByVal beforeFuhyoYoshikiKbn As String, ByVal afterFuhyoYoshikiKbn As String, ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String, ByVal afterTokuKazeiShiireYoshikiSelectKbn As String)

        ' Codes "0" and "2" share this branch and "1" takes the second branch. Any other kazeiKbn
        ' skips all form conversion and only reaches the final ConvertKazeiTorihikiKeisanhyo call.
        If kazeiKbn.Equals("0") OrElse kazeiKbn.Equals("2") Then    ' 消費課税期間の課税区分が本則課税、簡易課税と一部課税の場合

            ' Code "0" going to "1" or "2" copies the old layout's data forward into the 8Per
            ' sets. Only the after Fuhyo code decides which schedule set is built; the before
            ' Fuhyo code is not tested here.
            If beforeShinkokushoYoshikiKbn.Equals("0") AndAlso (afterShinkokushoYoshikiKbn.Equals("1") OrElse afterShinkokushoYoshikiKbn.Equals("2")) Then                      ' 一般用申告書（旧様式） 、⇒一般用申告書（8％単一税率用・新様式）(簡易課税用)、一方一般用申告書（経過税率対応・新様式）
                ' With after Fuhyo "0" only the Shinkokusho data moves. An after Fuhyo code other
                ' than "0" or "1" copies nothing at all.
                If afterFuhyoYoshikiKbn.Equals("0") Then                                                                                                                ' 付表１
                    Set8PerShinkokuIppanDataFromShinkokuIppan()                                ' 8%用一般申告書データセット処理
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then                                                                                                            ' 付表２
                    ' The 2-2 set is built from the old schedule 2 before the Shinkokusho copy
                    ' runs. Only the calls that build a 2-2 or 5-2 set from a 2 or 5 set receive
                    ' usercontext.
                    Set8PerFuhyo22DataFromFuhyo2(usercontext)                                  ' 8%用付表2-2データセット処理（「付表２(５～１２種)3-A欄」⇒「付表２－２(地方消費税額の計算)５B欄」)
                    Set8PerShinkokuIppanDataFromShinkokuIppan()                                ' 8%用一般申告書データセット処理
                End If

            ElseIf (beforeShinkokushoYoshikiKbn.Equals("1") OrElse beforeShinkokushoYoshikiKbn.Equals("2")) AndAlso afterShinkokushoYoshikiKbn.Equals("0") Then    ' 一般用申告書（8％単一税率用・新様式）(簡易課税用)or一方一般用申告書（経過税率対応・新様式）
                If beforeFuhyoYoshikiKbn.Equals("0") Then                                                                                                          ' 付表１
                    SetShinkokuIppanDataFrom8PerShinkokuIppan()                                ' 一般申告書データセット処理
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then                                                                                                      ' 付表２
                    ' Schedule 2 is restored from the 8Per 2-2 set first and the Shinkokusho copy
                    ' follows, the same order as the forward direction.
                    SetFuhyo2DataFrom8PerFuhyo22()                                             ' 付表２データセット処理（「付表２－２(地方消費税額の計算)11G欄」⇒「付表２(５～１２種)4-A欄」)
                    SetShinkokuIppanDataFrom8PerShinkokuIppan()                                ' 一般申告書データセット処理
                End If

            ElseIf (beforeShinkokushoYoshikiKbn.Equals("1") OrElse beforeShinkokushoYoshikiKbn.Equals("2")) AndAlso (afterShinkokushoYoshikiKbn.Equals("1") OrElse afterShinkokushoYoshikiKbn.Equals("2")) Then ' 一般用申告書（8％単一税率用・新様式）(簡易課税用)or一方一般用申告書（経過税率対応・新様式）
                If beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then                                                                 '付表２
                    Set8PerFuhyo22DataFrom8PerFuhyo2(usercontext)                             ' 8%用付表2-2データセット処理（8%用付表２の３Ａ欄から８%用付表２－２の５B欄にセット）
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then                                                             '付表２
                    Set8PerFuhyo2DataFrom8PerFuhyo22()                                        ' 8%用付表2データセット処理
                End If

            ElseIf beforeShinkokushoYoshikiKbn.Equals("0") AndAlso afterShinkokushoYoshikiKbn.Equals("3") Then                                        ' 一般用申告書（旧様式） ⇒軽減税率特例用申告書(旧様式)
                If afterFuhyoYoshikiKbn.Equals("0") Then                                                                                              ' 付表１
                    Set8PerShinkokuIppanDataFromShinkokuIppan()                               ' 8%用一般申告書データセット処理
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()                           ' 軽減税率特例対応様式20号データセット処理
                    SetV272Fuhyo2DataFrom8PerFhyo2()                                          ' 軽減税率特例対応様式付表２データセット処理
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then                                                                                          ' 付表２
                    ' Trace for after Fuhyo "1": old schedule 2 is split into 8Per 2-2, and the
                    ' Shinkokusho goes from 0 to 8Per to V272. Then 8Per 2-2 goes to V272 2-2, and
                    ' finally V272 schedule 1 is filled.
                    Set8PerFuhyo22DataFromFuhyo2(usercontext)                                 ' 8%用付表2-2データセット処理（「付表２(５～１２種)3-A欄」⇒「付表２－２(地方消費税額の計算)５B欄」)
                    Set8PerShinkokuIppanDataFromShinkokuIppan()                               ' 8%用一般申告書データセット処理
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()                           ' 軽減税率特例対応様式20号データセット処理
                    SetV272Fuhyo22DataFrom8PerFhyo22()                                        ' 軽減税率特例対応様式付表２-２データセット処理
                    ' Copies into V272 always receive the after TokuKazeiShiire selection code,
                    ' while copies out of V272 receive the before code.
                    SetV272Fuhyo1DataFrom8PerFhyo1(afterTokuKazeiShiireYoshikiSelectKbn)      ' 軽減税率特例対応様式付表１（１種～６種・旧様式）データセット処理
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("3") AndAlso afterShinkokushoYoshikiKbn.Equals("0") Then                                   ' ⇒軽減税率特例用申告書(旧様式) ⇒一般用申告書（旧様式） 
                If beforeFuhyoYoshikiKbn.Equals("0") Then                                                                                          ' 付表１ 
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()                       ' 一般申告書データセット処理
                    Set8PerFuhyo2DataFromV272Fhyo2()                                      ' 付表２データセット処理
                    SetShinkokuIppanDataFrom8PerShinkokuIppan()                           ' 一般申告書データセット処理
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then                                                                                      ' 付表２
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()                       ' 8%用一般申告書データセット処理
                    Set8PerFuhyo22DataFromV272Fhyo22()                                    ' 8%用付表２-２データセット処理
                    Set8PerFhyo1DataFromV272Fuhyo1(beforeTokuKazeiShiireYoshikiSelectKbn) ' 8%用付表１データセット処理
                    SetFuhyo2DataFrom8PerFuhyo22()                                        ' 付表２データセット処理
                    SetShinkokuIppanDataFrom8PerShinkokuIppan()                           ' 一般申告書データセット処理
                End If
            ElseIf (beforeShinkokushoYoshikiKbn.Equals("1") OrElse beforeShinkokushoYoshikiKbn.Equals("2")) AndAlso afterShinkokushoYoshikiKbn.Equals("3") Then                                  ' 一般用申告書（8％単一税率用・新様式）(簡易課税用)or一方一般用申告書（経過税率対応・新様式）
                ' With equal Fuhyo codes, the matching schedule set is copied straight across from
                ' 8Per to V272, with no split or fold.
                If beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then                                                         ' 付表１
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()                                                                                        ' 軽減税率特例対応様式20号データセット処理（一般用申告書と同じため）
                    SetV272Fuhyo2DataFrom8PerFhyo2()                                                                                                       ' 軽減税率特例対応様式付表２データセット処理（付表２の１A欄から2022税率特例用付表２の１A欄へ）
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then                                                     ' 付表２
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()                                                                                        ' 軽減税率特例対応様式20号データセット処理（一般用申告書と同じため）
                    SetV272Fuhyo22DataFrom8PerFhyo22()                                                                                                     ' 軽減税率特例対応様式付表２－２データセット処理（付表２－２の１A欄から2022税率特例用付表２－２の１A欄へ）
                    SetV272Fuhyo1DataFrom8PerFhyo1(afterTokuKazeiShiireYoshikiSelectKbn)                                                                   ' 軽減税率特例対応様式付表１（１種～６種・旧様式）データセット処理（付表１（１～６種）が旧様式の場合）
                ElseIf beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()                                                                                        ' 軽減税率特例対応様式20号データセット処理（一般用申告書と同じため）
                    SetV272Fuhyo2DataFrom8PerFhyo2()                                                                                                       ' 軽減税率特例対応様式付表２データセット処理（付表２の１A欄から2022税率特例用付表２の１A欄へ）
                    SetV272Fuhyo1DataFrom8PerFhyo1(afterTokuKazeiShiireYoshikiSelectKbn)                                                                   ' 軽減税率特例対応様式付表１（１種～６種・旧様式）データセット処理（付表１（１～６種）が旧様式の場合）
                    SetV272Fhyo22DataFromV272Fhyo2(usercontext)
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()
                    SetV272Fuhyo22DataFrom8PerFhyo22()
                    SetV272Fuhyo1DataFrom8PerFhyo1(afterTokuKazeiShiireYoshikiSelectKbn)
                    SetV272Fhyo2DataFromV272Fhyo22()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("3") AndAlso (afterShinkokushoYoshikiKbn.Equals("1") OrElse afterShinkokushoYoshikiKbn.Equals("2")) Then                                                  ' 軽減税率特例用申告書(旧様式) ⇒一般用申告書（8％単一税率用・新様式） 一方一般用申告書（経過税率対応・新様式）
                If beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then                                                     ' 付表１
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()                                                                                    ' 一般申告書データセット処理（2022税率特例用一般申告書と同じため）
                    Set8PerFuhyo2DataFromV272Fhyo2()                                                                                                   ' 付表２データセット処理（付表２の１A欄から2022税率特例用付表２の１A欄へ）
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then                                                 ' 付表２
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()                                                                                    ' 一般申告書データセット処理（2022税率特例用一般申告書と同じため）　
                    Set8PerFuhyo22DataFromV272Fhyo22()                                                                                                 ' 8%用付表２-２データセット処理（付表２－２の１A欄から2022税率特例用付表２の１A欄へ）
                    Set8PerFhyo1DataFromV272Fuhyo1(beforeTokuKazeiShiireYoshikiSelectKbn)                                                              ' 8%用付表１データセット処理
                ElseIf beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
                    Set8PerFuhyo2DataFromV272Fhyo2()
                    Set8PerFhyo1DataFromV272Fuhyo1(beforeTokuKazeiShiireYoshikiSelectKbn)
                    Set8PerFuhyo22DataFrom8PerFuhyo2(usercontext)
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    SetV272Fhyo2DataFromV272Fhyo22()
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
                    Set8PerFuhyo2DataFromV272Fhyo2()
                    Set8PerFhyo1DataFromV272Fuhyo1(beforeTokuKazeiShiireYoshikiSelectKbn)
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("3") AndAlso afterShinkokushoYoshikiKbn.Equals("3") Then                                 ' 軽減税率特例用申告書(旧様式)
                If beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then
                    SetV272Fhyo22DataFromV272Fhyo2(usercontext)                                                                                   ' 軽減税率特例用申告書(新様式)のデータセット処理
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    SetV272Fhyo2DataFromV272Fhyo22()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("3") AndAlso afterShinkokushoYoshikiKbn.Equals("4") Then                                 ' 軽減税率特例用申告書(旧様式) ⇒ 一般用申告書（10％税率用・新様式）
                If beforeFuhyoYoshikiKbn.Equals("0") Then
                    Set10PerFhyo2_2IppanDataFromV272Fhyo2Ippan()
                    Set10PerShinkokuIppanDataFromV272ShinkokuIppan()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then
                    Set10PerFhyo1_2IppanDataFromV272Fhyo1Ippan()
                    Set10PerFhyo2_2IppanDataFromV272Fhyo2_2Ippan()
                    Set10PerShinkokuIppanDataFromV272ShinkokuIppan()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("4") AndAlso afterShinkokushoYoshikiKbn.Equals("3") Then                                 ' 一般用申告書（10％税率用・新様式）⇒ 軽減税率特例用申告書(旧様式)
                If afterFuhyoYoshikiKbn.Equals("0") Then
                    SetV272Fhyo2IppanDataFrom10PerFhyo2_2Ippan()
                    SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then
                    SetV272Fhyo1IppanDataFrom10PerFhyo1_2Ippan()
                    SetV272Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan()
                    SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("2") AndAlso afterShinkokushoYoshikiKbn.Equals("4") Then                                 ' 一方一般用申告書（経過税率対応・新様式）⇒一般用申告書（10％税率用・新様式）
                If beforeFuhyoYoshikiKbn.Equals("0") Then
                    SetV272Fuhyo2DataFrom8PerFhyo2()
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()
                    Set10PerFhyo2_2IppanDataFromV272Fhyo2Ippan()
                    Set10PerShinkokuIppanDataFromV272ShinkokuIppan()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then
                    ' This step receives the after selection code even though V272 is only an
                    ' intermediate layout on this path.
                    SetV272Fuhyo1DataFrom8PerFhyo1(afterTokuKazeiShiireYoshikiSelectKbn)
                    SetV272Fuhyo22DataFrom8PerFhyo22()
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()
                    Set10PerFhyo1_2IppanDataFromV272Fhyo1Ippan()
                    Set10PerFhyo2_2IppanDataFromV272Fhyo2_2Ippan()
                    Set10PerShinkokuIppanDataFromV272ShinkokuIppan()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("4") AndAlso afterShinkokushoYoshikiKbn.Equals("2") Then                                 ' 一般用申告書(10%税率用・新様式) ⇒一方一般用申告書（経過税率対応・新様式）
                If afterFuhyoYoshikiKbn.Equals("0") Then
                    SetV272Fhyo2IppanDataFrom10PerFhyo2_2Ippan()
                    SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()
                    Set8PerFuhyo2DataFromV272Fhyo2()
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then
                    SetV272Fhyo1IppanDataFrom10PerFhyo1_2Ippan()
                    SetV272Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan()
                    SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()
                    ' The schedule 1 data comes back out of V272 with the before selection code,
                    ' like every other copy out of V272.
                    Set8PerFuhyo22DataFromV272Fhyo22()
                    Set8PerFhyo1DataFromV272Fuhyo1(beforeTokuKazeiShiireYoshikiSelectKbn)
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("1") AndAlso afterShinkokushoYoshikiKbn.Equals("4") Then                                 ' 一般用申告書(8%税率用・新様式) ⇒一般用申告書（10％税率用・新様式）
                If beforeFuhyoYoshikiKbn.Equals("0") Then
                    SetV272Fuhyo2DataFrom8PerFhyo2()
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()
                    Set10PerFhyo2_2IppanDataFromV272Fhyo2Ippan()
                    Set10PerShinkokuIppanDataFromV272ShinkokuIppan()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then
                    SetV272Fuhyo1DataFrom8PerFhyo1(afterTokuKazeiShiireYoshikiSelectKbn)
                    SetV272Fuhyo22DataFrom8PerFhyo22()
                    SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()
                    Set10PerFhyo1_2IppanDataFromV272Fhyo1Ippan()
                    Set10PerFhyo2_2IppanDataFromV272Fhyo2_2Ippan()
                    Set10PerShinkokuIppanDataFromV272ShinkokuIppan()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("4") AndAlso afterShinkokushoYoshikiKbn.Equals("1") Then                                 ' 一般用申告書(10%税率用・新様式) ⇒一般用申告書（8%単一税率用・新様式)
                If afterFuhyoYoshikiKbn.Equals("0") Then
                    SetV272Fhyo2IppanDataFrom10PerFhyo2_2Ippan()
                    SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()
                    Set8PerFuhyo2DataFromV272Fhyo2()
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then
                    SetV272Fhyo1IppanDataFrom10PerFhyo1_2Ippan()
                    SetV272Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan()
                    SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()
                    Set8PerFuhyo22DataFromV272Fhyo22()
                    Set8PerFhyo1DataFromV272Fuhyo1(beforeTokuKazeiShiireYoshikiSelectKbn)
                    Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("0") AndAlso afterShinkokushoYoshikiKbn.Equals("4") Then                                 ' 一般用申告書（旧様式）から一般用申告書（10％税率用・新様式）
                Set8PerShinkokuIppanDataFromShinkokuIppan()
                SetV272Fuhyo2DataFrom8PerFhyo2()
                SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()
                Set10PerFhyo2_2IppanDataFromV272Fhyo2Ippan()
                Set10PerShinkokuIppanDataFromV272ShinkokuIppan()
            ElseIf beforeShinkokushoYoshikiKbn.Equals("4") AndAlso afterShinkokushoYoshikiKbn.Equals("0") Then                                 ' 一般用申告書（10％税率用・新様式）から一般用申告書（旧様式）
                SetV272Fhyo2IppanDataFrom10PerFhyo2_2Ippan()
                SetV272ShinkokuIppanDataFrom10PerShinkokuIppan()
                Set8PerFuhyo2DataFromV272Fhyo2()
                Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
                SetShinkokuIppanDataFrom8PerShinkokuIppan()
            ElseIf beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) Then                                                        ' 申告書の様式が変わらない場合   
                ConvertFuhyoKubunOnlyHonsoku(usercontext, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn)
            ElseIf beforeShinkokushoYoshikiKbn < afterShinkokushoYoshikiKbn Then                                                              ' 様式がレベルアップの場合   
                ConvertUpShinkokushoYoshikiHonsoku(usercontext, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, afterTokuKazeiShiireYoshikiSelectKbn)
            ElseIf afterShinkokushoYoshikiKbn < beforeShinkokushoYoshikiKbn Then                                                             ' 様式がレベルダウンの場合
                ConvertDownShinkokushoYoshikiHonsoku(usercontext, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, beforeTokuKazeiShiireYoshikiSelectKbn)
            End If

        ElseIf kazeiKbn.Equals("1") Then ' 消費課税期間の課税区分が簡易課税の場合

            ' For Fuhyo "1" the 8Per 5-2 set is first built from the old schedule 5, using
            ' usercontext, and the Shinkokusho is copied after it.
            If beforeShinkokushoYoshikiKbn.Equals("0") AndAlso afterShinkokushoYoshikiKbn.Equals("1") Then                                   ' ⇒一般用申告書（8％単一税率用・新様式）(簡易課税用)
                If afterFuhyoYoshikiKbn.Equals("0") Then
                    Set8PerShinkokuKaniDataFromShinkokuKani()                                         ' 8%用一般用申告書（5種用）データセット処理（旧様式版一般申告書）
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then
                    Set8PerFuhyo52DataFromFuhyo5(usercontext)                                         ' 8%用付表5-2データセット処理（旧様式版付表5）
                    Set8PerShinkokuKaniDataFromShinkokuKani()                                         ' 8%用一般用申告書（5種用）データセット処理（旧様式版一般申告書）
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("1") AndAlso afterShinkokushoYoshikiKbn.Equals("0") Then                               ' ⇒一般用申告書（旧様式）(簡易課税用)
                If beforeFuhyoYoshikiKbn.Equals("0") Then
                    SetShinkokuKaniDataFrom8PerShinkokuKani()                                         ' 旧様式版一般申告書データセット処理
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then
                    SetFuhyo5DataFrom8PerFuhyo52()                                                    ' 旧様式版付表5データセット処理
                    SetShinkokuKaniDataFrom8PerShinkokuKani()                                         ' 旧様式版一般申告書データセット処理
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("1") AndAlso afterShinkokushoYoshikiKbn.Equals("1") Then                                  ' ⇒一般用申告書（8%単一税率用・新様式）(簡易課税用)
                If beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then
                    Set8PerFuhyo52DataFrom8PerFuhyo5(usercontext)
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    Set8PerFuhyo5DataFrom8PerFuhyo52()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("0") AndAlso (afterShinkokushoYoshikiKbn.Equals("2") OrElse afterShinkokushoYoshikiKbn.Equals("3")) Then
                If afterFuhyoYoshikiKbn.Equals("0") Then                                                                                                ' ⇒一般用申告書（8%単一税率用・新様式）(簡易課税用) or 軽減税率特例対応様式(旧様式)
                    Set8PerShinkokuKaniDataFromShinkokuKani()                                                                                           ' 8%用一般用申告書（5種用）データセット処理（旧様式版一般申告書）
                    ' With after Fuhyo "0", no schedule 5 data is converted; only the Shinkokusho
                    ' moves through 8Per to 6Shu.
                    Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then
                    Set8PerFuhyo52DataFromFuhyo5(usercontext)                                                                                           ' 8%用付表5-2データセット処理（旧様式版付表5）
                    Set8PerShinkokuKaniDataFromShinkokuKani()                                                                                           ' 8%用一般用申告書（5種用）データセット処理（旧様式版一般申告書）
                    Set6ShuFuhyo52DataFrom8PerFuhyo52()
                    Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                End If
            ElseIf (beforeShinkokushoYoshikiKbn.Equals("2") OrElse beforeShinkokushoYoshikiKbn.Equals("3")) AndAlso afterShinkokushoYoshikiKbn.Equals("0") Then
                If beforeFuhyoYoshikiKbn.Equals("0") Then                                                                                              ' ⇒一般用申告書（旧様式）(簡易課税用)
                    Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
                    SetShinkokuKaniDataFrom8PerShinkokuKani()                                                                                          ' 旧様式版一般申告書データセット処理
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then
                    Set8PerFuhyo52DataFrom6ShuFuhyo52()
                    Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
                    SetFuhyo5DataFrom8PerFuhyo52()                                                                                                     '旧様式版付表5データセット処理
                    SetShinkokuKaniDataFrom8PerShinkokuKani()                                                                                          ' 旧様式版一般申告書データセット処理
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("1") AndAlso (afterShinkokushoYoshikiKbn.Equals("2") OrElse afterShinkokushoYoshikiKbn.Equals("3")) Then                      ' ⇒一般用申告書（8%単一税率用・新様式）(簡易課税用)
                If beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    Set6ShuFuhyo5DataFrom8PerFuhyo5()
                    Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then
                    Set6ShuFuhyo5DataFrom8PerFuhyo5()
                    Set6ShuFuhyo52DataFrom6ShuFuhyo5(usercontext)
                    Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    Set6ShuFuhyo52DataFrom8PerFuhyo52()
                    Set6ShuFuhyo5DataFrom6ShuFuhyo52()
                    Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then
                    Set6ShuFuhyo52DataFrom8PerFuhyo52()
                    Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                End If
            ElseIf (beforeShinkokushoYoshikiKbn.Equals("2") OrElse beforeShinkokushoYoshikiKbn.Equals("3")) AndAlso afterShinkokushoYoshikiKbn.Equals("1") Then                      ' ⇒一般用申告書（8%単一税率用・新様式）(簡易課税用)
                If beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    Set8PerFuhyo5DataFrom6ShuFuhyo5()
                    Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    Set6ShuFuhyo5DataFrom6ShuFuhyo52()
                    Set8PerFuhyo5DataFrom6ShuFuhyo5()
                    Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then
                    Set6ShuFuhyo52DataFrom6ShuFuhyo5(usercontext)
                    Set8PerFuhyo52DataFrom6ShuFuhyo52()
                    Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then
                    Set8PerFuhyo52DataFrom6ShuFuhyo52()
                    Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
                End If
            ElseIf (beforeShinkokushoYoshikiKbn.Equals("2") OrElse beforeShinkokushoYoshikiKbn.Equals("3")) AndAlso (afterShinkokushoYoshikiKbn.Equals("2") OrElse afterShinkokushoYoshikiKbn.Equals("3")) Then
                If beforeFuhyoYoshikiKbn.Equals("0") AndAlso afterFuhyoYoshikiKbn.Equals("1") Then                                                      ' 6種旧様式付表「5」を主様式に設定処理
                    Set6ShuFuhyo52DataFrom6ShuFuhyo5(usercontext)                                                                                     ' [軽減税率特例対応様式付表5]の新設項目
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") AndAlso afterFuhyoYoshikiKbn.Equals("0") Then
                    Set6ShuFuhyo5DataFrom6ShuFuhyo52()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("3") AndAlso afterShinkokushoYoshikiKbn.Equals("4") Then                                  '⇒一般用申告書（10%税率用・新様式）(簡易課税用)
                If beforeFuhyoYoshikiKbn.Equals("0") Then
                    Set10PerFhyo5_2KaniDataFrom6ShuFhyo5Kani()
                    Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then
                    Set10PerFhyo4_2KaniDataFrom8perFhyo4Kani()
                    Set10PerFhyo5_2KaniDataFrom6ShuFhyo5_2Kani()
                    Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("4") AndAlso afterShinkokushoYoshikiKbn.Equals("3") Then                                   ' 一般用申告書（10%税率用・新様式）(簡易課税用) ⇒軽減税率特例対応様式(旧様式)
                If  afterFuhyoYoshikiKbn.Equals("0") Then
                    Set6ShuFhyo5KaniDataFrom10PerFhyo5_2Kani()                                                                                   ' 6種用旧様式付表5データセット処理（10%用付表5－2）
                    Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()                                                                        ' 6種用旧様式一般申告書データセット処理
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then
                    Set8perFhyo4KaniDataFrom10PerFhyo4_2Kani()
                    Set6ShuFhyo5_2KaniDataFrom10PerFhyo5_2Kani()
                    Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("2") AndAlso afterShinkokushoYoshikiKbn.Equals("4") Then                                   '⇒一般用申告書（10%税率用・新様式）(簡易課税用)
                If beforeFuhyoYoshikiKbn.Equals("0") Then
                    Set10PerFhyo5_2KaniDataFrom6ShuFhyo5Kani()
                    Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then
                    Set10PerFhyo4_2KaniDataFrom8perFhyo4Kani()
                    Set10PerFhyo5_2KaniDataFrom6ShuFhyo5_2Kani()
                    Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("4") AndAlso afterShinkokushoYoshikiKbn.Equals("2") Then                                   ' 一般用申告書（10%税率用・新様式）(簡易課税用) ⇒一方般用申告書（経過税率対応・新様式）(簡易課税用)
                If  afterFuhyoYoshikiKbn.Equals("0") Then
                    Set6ShuFhyo5KaniDataFrom10PerFhyo5_2Kani()                                                                                   ' 6種用旧様式付表5データセット処理（10%用付表5－2）
                    Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()                                                                         ' 6種用旧様式一般申告書データセット処理
                ElseIf  afterFuhyoYoshikiKbn.Equals("1") Then
                    Set8perFhyo4KaniDataFrom10PerFhyo4_2Kani()
                    Set6ShuFhyo5_2KaniDataFrom10PerFhyo5_2Kani()
                    Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("1") AndAlso afterShinkokushoYoshikiKbn.Equals("4") Then
                If beforeFuhyoYoshikiKbn.Equals("0") Then
                    Set6ShuFuhyo5DataFrom8PerFuhyo5()
                    Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                    '10%付表5-2
                    Set10PerFhyo5_2KaniDataFrom6ShuFhyo5Kani()
                    Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()
                ElseIf beforeFuhyoYoshikiKbn.Equals("1") Then
                    Set6ShuFuhyo52DataFrom8PerFuhyo52()
                    Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                    Set10PerFhyo4_2KaniDataFrom8perFhyo4Kani()
                    Set10PerFhyo5_2KaniDataFrom6ShuFhyo5_2Kani()
                    Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("4") AndAlso afterShinkokushoYoshikiKbn.Equals("1") Then
                If  afterFuhyoYoshikiKbn.Equals("0") Then
                    Set6ShuFhyo5KaniDataFrom10PerFhyo5_2Kani()
                    Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()
                    Set8PerFuhyo5DataFrom6ShuFuhyo5()
                    Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
                ElseIf afterFuhyoYoshikiKbn.Equals("1") Then
                    Set8perFhyo4KaniDataFrom10PerFhyo4_2Kani()
                    Set6ShuFhyo5_2KaniDataFrom10PerFhyo5_2Kani()
                    Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()
                    Set8PerFuhyo52DataFrom6ShuFuhyo52()
                    Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()
                End If
            ElseIf beforeShinkokushoYoshikiKbn.Equals("0") AndAlso afterShinkokushoYoshikiKbn.Equals("4") Then                                ' 一般用申告書（旧様式）から一般用申告書（10%用付表）
                Set8PerShinkokuKaniDataFromShinkokuKani()                                                                                           ' 一般申告書データセット処理
                Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
                Set10PerFhyo5_2KaniDataFrom6ShuFhyo5Kani()
                Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()
            ElseIf beforeShinkokushoYoshikiKbn.Equals("4") AndAlso afterShinkokushoYoshikiKbn.Equals("0") Then                                ' 一般用申告書（10%用付表）から一般用申告書（旧様式）
                Set6ShuFhyo5KaniDataFrom10PerFhyo5_2Kani()                                                                                   ' 6種版旧様式付表5データセット処理（10%用付表5-2）
                Set6ShuShinkokushoKaniDataFrom10PerShinkokushoKani()                                                                         ' 6種版旧様式一般申告書データセット処理
                Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()                                                                                ' 8%用一般申告書データセット処理
                SetShinkokuKaniDataFrom8PerShinkokuKani()                                                                                    ' 旧様式版一般申告書データセット処理
            ElseIf beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) Then                                                              ' 申告書の様式が変わらない場合   
                ConvertFuhyoKubunOnlyKani(usercontext, beforeShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn)
            ElseIf beforeShinkokushoYoshikiKbn < afterShinkokushoYoshikiKbn Then                                                             ' 様式がレベルアップの場合
                ConvertUpShinkokushoYoshikiKani(usercontext, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn)
            ElseIf afterShinkokushoYoshikiKbn < beforeShinkokushoYoshikiKbn Then                                                             ' 様式がレベルダウンの場合
                ConvertDownShinkokushoYoshikiKani(usercontext, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn)
            End If

        End If

        ' This runs after whichever form conversion was chosen, including when kazeiKbn matched
        ' neither branch. It receives both pairs of layout codes but not kazeiKbn.
        ConvertKazeiTorihikiKeisanhyo(usercontext, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn)

    End Sub


End Class
