' Converts the saved consumption-tax return data when the user switches the selected form kinds,
' and copies general-return fields onto the 8% general form row. Each public ConvertStyle variant
' first compares the before and after selections and returns early when nothing relevant changed.
' Otherwise it calls GetDBConvertSourceData, then ConvertShinkokushoAndFuhyo, then
' ConvertTokuKazeiShiire (every variant except ConvertStyle), and finally SaveDBConvertedData,
' always in that order. The variants differ mainly in which selections take part in the no-change
' test, and ConvertStyleVR051 also adjusts the 2割特例 flags between loading and converting. State
' passes between these steps through the dataResultDs field rather than through return values.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzOutputStyleConvertLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' Holds the form data shared by the conversion steps. It starts as Nothing, and
    ''' ConvertStyleVR051 dereferences it only after GetDBConvertSourceData has run, so that call
    ''' must stay ahead of any code that touches this field. Row 0 of each table read here is
    ''' treated as the single record for the return being edited.
    ''' </summary>
    Private dataResultDs As ShzVR051YoshikiSelectResultData = Nothing

    ''' <summary>
    ''' DB情報から選択中の用紙に変換する
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <param name="beforeShinkokushoYoshikiKbn"></param>
    ''' <param name="afterShinkokushoYoshikiKbn"></param>
    ''' <param name="beforeFuhyoYoshikiKbn"></param>
    ''' <param name="afterFuhyoYoshikiKbn"></param>
    ''' <remarks></remarks>
    Public Sub ConvertStyle(ByVal usercontext As UserContextData,
                            ByVal kazeiKbn As String, ByVal beforeShinkokushoYoshikiKbn As String, ByVal afterShinkokushoYoshikiKbn As String,
                            ByVal beforeFuhyoYoshikiKbn As String, ByVal afterFuhyoYoshikiKbn As String)


        'V25情報のみの場合はデータを基に帳票を載せるのみ
        If beforeShinkokushoYoshikiKbn.Equals("0") _
            AndAlso beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) Then

            ' This returns only when both the before and after kinds are "0". A before kind of "0"
            ' with an after kind of "1" fails this test and also skips the ElseIf, which tests
            ' only the before value, so it falls through to the full conversion. A before value
            ' outside "0" to "3" is likewise converted even when unchanged. The before arguments
            ' are called with .Equals, so they must not be Nothing or a NullReferenceException is
            ' raised.
            Return

            '通常用紙表示時で切替前後で異なる設定がある場合、DBから情報変換する元となる情報を取得
        ElseIf beforeShinkokushoYoshikiKbn.Equals("1") OrElse _
            beforeShinkokushoYoshikiKbn.Equals("2") OrElse _
            (beforeShinkokushoYoshikiKbn.Equals("3")) Then

            ' Kinds "1", "2" and "3" skip the database work only if both the return kind and the
            ' 附表 kind are unchanged. Example: before "2"/"1" and after "2"/"2" differ in the 附表
            ' kind, so the load, convert and save steps run. This variant has no 特例仕入 selection,
            ' so it later passes "0" as both the before and after 特例仕入 kinds, making them equal,
            ' and it never calls ConvertTokuKazeiShiire.
            If beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) _
                AndAlso beforeFuhyoYoshikiKbn.Equals(afterFuhyoYoshikiKbn) Then
                '切替前後のデータが同じであればDB処理は行わない
                Return
            End If
        End If

        ' DB情報から選択中の用紙に変換する元となる情報を取得
        GetDBConvertSourceData(usercontext)

        'Ver21以降のデータ処理
        ConvertShinkokushoAndFuhyo(usercontext, kazeiKbn, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, "0", "0")

        '情報保存
        SaveDBConvertedData(usercontext, kazeiKbn)

    End Sub

    ''' <summary>
    ''' DB情報から選択中の用紙に変換する
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <param name="beforeShinkokushoYoshikiKbn"></param>
    ''' <param name="afterShinkokushoYoshikiKbn"></param>
    ''' <param name="beforeFuhyoYoshikiKbn"></param>
    ''' <param name="afterFuhyoYoshikiKbn"></param>
    ''' <remarks></remarks>
    Public Sub ConvertStyleV272(
    ByVal usercontext As UserContextData,
    ByVal kazeiKbn As String,
    ByVal beforeShinkokushoYoshikiKbn As String,
    ByVal afterShinkokushoYoshikiKbn As String,
    ByVal beforeFuhyoYoshikiKbn As String,
    ByVal afterFuhyoYoshikiKbn As String,
    ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String,
    ByVal afterTokuKazeiShiireYoshikiSelectKbn As String
        )

        'V25情報のみの場合はデータを基に帳票を載せるのみ
        If beforeShinkokushoYoshikiKbn.Equals("0") _
            AndAlso beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) Then
            ' This is the same "0" to "0" early exit as ConvertStyle. A before kind of "0" with a
            ' different after kind, or a before kind outside "0" to "3", reaches the conversion.
            Return

            '通常用紙表示時 か 特例用紙表示時 で切替前後で異なる設定がある場合、DBから情報変換する元となる情報を取得
        ElseIf beforeShinkokushoYoshikiKbn.Equals("1") OrElse
               beforeShinkokushoYoshikiKbn.Equals("2") Then

            ' Unlike ConvertStyle, kind "3" is left out here because its no-change test must also
            ' compare the 特例仕入 kind, which the next block does.
            If beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) _
                AndAlso beforeFuhyoYoshikiKbn.Equals(afterFuhyoYoshikiKbn) Then
                '切替前後のデータが同じであればDB処理は行わない
                Return
            End If
        End If

        '切替：特例用紙表示時でかつ切替前後で異なる設定がある場合、DBから情報変換する元となる情報を取得
        If beforeShinkokushoYoshikiKbn.Equals("3") Then
            '切替前後のデータが同じであればDB処理は行わない
            If beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) _
                AndAlso beforeFuhyoYoshikiKbn.Equals(afterFuhyoYoshikiKbn) _
                AndAlso beforeTokuKazeiShiireYoshikiSelectKbn.Equals(afterTokuKazeiShiireYoshikiSelectKbn) Then
                ' For kind "3", all three selections must match to skip. Example: "3" to "3" with
                ' the 附表 kind unchanged but the 特例仕入 kind going from "1" to "2" fails the test, so
                ' the data is loaded, converted (including ConvertTokuKazeiShiire) and saved.
                Return
            End If
        End If

        ' DB情報から選択中の用紙に変換する元となる情報を取得
        GetDBConvertSourceData(usercontext)

        'Ver21以降のデータ処理
        ConvertShinkokushoAndFuhyo(usercontext, kazeiKbn, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn,
                                   beforeTokuKazeiShiireYoshikiSelectKbn, afterTokuKazeiShiireYoshikiSelectKbn)

        '特例適用のデータも反映する
        ConvertTokuKazeiShiire(beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeTokuKazeiShiireYoshikiSelectKbn, afterTokuKazeiShiireYoshikiSelectKbn)

        '情報保存
        SaveDBConvertedData(usercontext, kazeiKbn)

    End Sub

    ''' <summary>
    '''  DB情報から選択中の用紙に変換する
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <param name="beforeShinkokushoYoshikiKbn"></param>
    ''' <param name="afterShinkokushoYoshikiKbn"></param>
    ''' <param name="beforeFuhyoYoshikiKbn"></param>
    ''' <param name="afterFuhyoYoshikiKbn"></param>
    ''' <param name="beforeTokuKazeiShiireYoshikiSelectKbn"></param>
    ''' <param name="afterTokuKazeiShiireYoshikiSelectKbn"></param>
    ''' <param name="beforeKeigenTokurei5_1Kbn"></param>
    ''' <param name="afterKeigenTokurei5_1Kbn"></param>
    ''' <param name="beforeKeigenTokurei5_2Kbn"></param>
    ''' <param name="afterKeigenTokurei5_2Kbn"></param>
    ''' <param name="beforeKeigenTokurei5_3Kbn"></param>
    ''' <param name="afterKeigenTokurei5_3Kbn"></param>
    ''' <remarks></remarks>
    Public Sub ConvertStyle10Per(
    ByVal usercontext As UserContextData,
    ByVal kazeiKbn As String,
    ByVal beforeShinkokushoYoshikiKbn As String,
    ByVal afterShinkokushoYoshikiKbn As String,
    ByVal beforeFuhyoYoshikiKbn As String,
    ByVal afterFuhyoYoshikiKbn As String,
    ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String,
    ByVal afterTokuKazeiShiireYoshikiSelectKbn As String,
    ByVal beforeKeigenTokurei5_1Kbn As Boolean, ByVal afterKeigenTokurei5_1Kbn As Boolean,
    ByVal beforeKeigenTokurei5_2Kbn As Boolean, ByVal afterKeigenTokurei5_2Kbn As Boolean,
    ByVal beforeKeigenTokurei5_3Kbn As Boolean, ByVal afterKeigenTokurei5_3Kbn As Boolean
                            )

        'V25情報のみの場合はデータを基に帳票を載せるのみ
        If beforeShinkokushoYoshikiKbn.Equals("0") _
            AndAlso beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) Then
            ' The tests for "0" to "3" are the same as in ConvertStyleV272; the ElseIf further
            ' down adds a test for kind "4" that uses the three 軽減特例 flags.
            Return

            '通常用紙表示時 か 特例用紙表示時 で切替前後で異なる設定がある場合、DBから情報変換する元となる情報を取得
        ElseIf beforeShinkokushoYoshikiKbn.Equals("1") OrElse
               beforeShinkokushoYoshikiKbn.Equals("2") Then

            ' As in ConvertStyleV272, kinds "1" and "2" compare only the return and 附表 kinds.
            If beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) _
                AndAlso beforeFuhyoYoshikiKbn.Equals(afterFuhyoYoshikiKbn) Then
                '切替前後のデータが同じであればDB処理は行わない
                Return
            End If
        End If

        '切替：特例適用
        If beforeShinkokushoYoshikiKbn.Equals("3") Then
            ' Kind "3" is compared on the return, 附表 and 特例仕入 kinds. The 軽減特例 flags play no part
            ' here, so a change to a flag alone while staying on "3" returns without converting.
            If beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) _
                AndAlso beforeFuhyoYoshikiKbn.Equals(afterFuhyoYoshikiKbn) _
                AndAlso beforeTokuKazeiShiireYoshikiSelectKbn.Equals(afterTokuKazeiShiireYoshikiSelectKbn) Then
                'データに変化が無い場合
                Return
            End If
            '10% : 軽減特例適用時で切替前後に異なる設定がある場合、DBから情報変換する元となる情報を取得
        ElseIf beforeShinkokushoYoshikiKbn.Equals("4") Then
            ' Kind "4" is compared on the return kind and the three Boolean flags only; the 附表 and
            ' 特例仕入 kinds are not looked at in this branch. Example: "4" to "4" with 5_2 going from
            ' False to True fails the test, so conversion runs. The flags are used only for this
            ' test and are not passed to the conversion steps below.
            If beforeShinkokushoYoshikiKbn.Equals(afterShinkokushoYoshikiKbn) _
                AndAlso beforeKeigenTokurei5_1Kbn = afterKeigenTokurei5_1Kbn _
                AndAlso beforeKeigenTokurei5_2Kbn = afterKeigenTokurei5_2Kbn _
                AndAlso beforeKeigenTokurei5_3Kbn = afterKeigenTokurei5_3Kbn Then
                'データに変化が無い場合
                Return
            End If
        End If

        ' DB情報から選択中の用紙に変換する元となる情報を取得
        GetDBConvertSourceData(usercontext)

        'Ver21以降のデータ処理
        ConvertShinkokushoAndFuhyo(usercontext, kazeiKbn, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, beforeTokuKazeiShiireYoshikiSelectKbn, afterTokuKazeiShiireYoshikiSelectKbn)

        'Ver27以降のデータ処理
        '特例適用
        ConvertTokuKazeiShiire(beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeTokuKazeiShiireYoshikiSelectKbn, afterTokuKazeiShiireYoshikiSelectKbn)

        '情報保存
        SaveDBConvertedData(usercontext, kazeiKbn)

    End Sub

    ''' <summary>
    ''' VR030 : 変換するときの一般同士、特例同士、間の差異があるかを見る
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kazeiKubun"></param>
    ''' <param name="beforeShinkokushoYoshikiKbn"></param>
    ''' <param name="afterShinkokushoYoshikiKbn"></param>
    ''' <param name="beforeFuhyoYoshikiKbn"></param>
    ''' <param name="afterFuhyoYoshikiKbn"></param>
    ''' <param name="beforeTokuKazeiShiireYoshikiSelectKbn"></param>
    ''' <param name="afterTokuKazeiShiireYoshikiSelectKbn"></param>
    ''' <param name="beforeKeigenTokurei5_1Kbn"></param>
    ''' <param name="afterKeigenTokurei5_1Kbn"></param>
    ''' <param name="beforeKeigenTokurei5_2Kbn"></param>
    ''' <param name="afterKeigenTokurei5_2Kbn"></param>
    ''' <param name="beforeKeigenTokurei5_3Kbn"></param>
    ''' <param name="afterKeigenTokurei5_3Kbn"></param>
    ''' <remarks></remarks>
    Public Sub ConvertStyleVR030(ByVal userContext As UserContextData,
                                 ByVal kazeiKubun As String,
                                 ByVal beforeShinkokushoYoshikiKbn As String,
                                 ByVal afterShinkokushoYoshikiKbn As String,
                                 ByVal beforeFuhyoYoshikiKbn As String,
                                 ByVal afterFuhyoYoshikiKbn As String,
                                 ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String,
                                 ByVal afterTokuKazeiShiireYoshikiSelectKbn As String,
                                 ByVal beforeKeigenTokurei5_1Kbn As Boolean,
                                 ByVal afterKeigenTokurei5_1Kbn As Boolean,
                                 ByVal beforeKeigenTokurei5_2Kbn As Boolean,
                                 ByVal afterKeigenTokurei5_2Kbn As Boolean,
                                 ByVal beforeKeigenTokurei5_3Kbn As Boolean,
                                 ByVal afterKeigenTokurei5_3Kbn As Boolean)

        '変換する前後の指定される用紙が同じの場合、変換せずに速やかに処理を終り
        If Me.IsSameShikokushoYoshikiVR030(beforeShinkokushoYoshikiKbn,
                                                         afterShinkokushoYoshikiKbn,
                                                         beforeFuhyoYoshikiKbn,
                                                         afterFuhyoYoshikiKbn,
                                                         beforeTokuKazeiShiireYoshikiSelectKbn,
                                                         afterTokuKazeiShiireYoshikiSelectKbn,
                                                         beforeKeigenTokurei5_1Kbn,
                                                         afterKeigenTokurei5_1Kbn,
                                                         beforeKeigenTokurei5_2Kbn,
                                                         afterKeigenTokurei5_2Kbn,
                                                         beforeKeigenTokurei5_3Kbn,
                                                         afterKeigenTokurei5_3Kbn) = True Then
            ' IsSameShikokushoYoshikiVR030 receives every before/after pair. True means no
            ' conversion is needed, and nothing is loaded or saved. The 軽減特例 flags take part only
            ' in this test and are not forwarded to the conversion calls.
            Exit Sub
        End If

        ' DB情報から選択中の用紙に変換する元となる情報を取得
        GetDBConvertSourceData(userContext)

        'Ver21以降のデータ処理
        ConvertShinkokushoAndFuhyo(userContext,
                                    kazeiKubun,
                                    beforeShinkokushoYoshikiKbn,
                                    afterShinkokushoYoshikiKbn,
                                    beforeFuhyoYoshikiKbn,
                                    afterFuhyoYoshikiKbn,
                                    beforeTokuKazeiShiireYoshikiSelectKbn,
                                    afterTokuKazeiShiireYoshikiSelectKbn)


        'Ver27以降のデータ処理
        '特例適用
        ConvertTokuKazeiShiire(beforeShinkokushoYoshikiKbn,
                                afterShinkokushoYoshikiKbn,
                                beforeTokuKazeiShiireYoshikiSelectKbn,
                                afterTokuKazeiShiireYoshikiSelectKbn)

        '情報保存
        SaveDBConvertedData(userContext, kazeiKubun)

    End Sub

    ''' <summary>
    ''' VR051 : 変換するときの一般同士、特例同士、間の差異があるかを見る
    ''' </summary>
    ''' <param name="userContext">表示中のユーザー情報</param>
    ''' <param name="kazeiKubun">課税区分</param>
    ''' <param name="beforeShinkokushoYoshikiKbn">遷移元の申告書用紙区分</param>
    ''' <param name="afterShinkokushoYoshikiKbn">遷移先の申告書用紙区分</param>
    ''' <param name="beforeFuhyoYoshikiKbn">遷移元の附表用紙区分</param>
    ''' <param name="afterFuhyoYoshikiKbn">遷移先の附表用紙区分</param>
    ''' <param name="beforeTokuKazeiShiireYoshikiSelectKbn">遷移元の特例仕入用紙区分</param>
    ''' <param name="afterTokuKazeiShiireYoshikiSelectKbn">遷移先の特例仕入用紙区分</param>
    ''' <param name="beforeKeigenTokurei5_1Kbn">遷移元の軽減特例_5.1項</param>
    ''' <param name="afterKeigenTokurei5_1Kbn">遷移先の軽減特例_5.1項</param>
    ''' <param name="beforeKeigenTokurei5_2Kbn">遷移元の軽減特例_5.2項</param>
    ''' <param name="afterKeigenTokurei5_2Kbn">遷移先の軽減特例_5.2項</param>
    ''' <param name="beforeKeigenTokurei5_3Kbn">遷移元の軽減特例_5.3項</param>
    ''' <param name="afterKeigenTokurei5_3Kbn">遷移先の軽減特例_5.3項</param>
    ''' <param name="beforeNiwaritokureiKbn">遷移元の2割特例</param>
    ''' <param name="afterNiwaritokureiKbn">遷移先の2割特例</param>
    ''' <remarks></remarks>
    Public Sub ConvertStyleVR051(ByVal userContext As UserContextData,
                                 ByVal kazeiKubun As String,
                                 ByVal beforeShinkokushoYoshikiKbn As String,
                                 ByVal afterShinkokushoYoshikiKbn As String,
                                 ByVal beforeFuhyoYoshikiKbn As String,
                                 ByVal afterFuhyoYoshikiKbn As String,
                                 ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String,
                                 ByVal afterTokuKazeiShiireYoshikiSelectKbn As String,
                                 ByVal beforeKeigenTokurei5_1Kbn As Boolean,
                                 ByVal afterKeigenTokurei5_1Kbn As Boolean,
                                 ByVal beforeKeigenTokurei5_2Kbn As Boolean,
                                 ByVal afterKeigenTokurei5_2Kbn As Boolean,
                                 ByVal beforeKeigenTokurei5_3Kbn As Boolean,
                                 ByVal afterKeigenTokurei5_3Kbn As Boolean,
                                 ByVal beforeNiwaritokureiKbn As Boolean,
                                 ByVal afterNiwaritokureiKbn As Boolean)

        '比較する前後の指定される用紙が同じの場合、変換せずに速やかに処理を終了
        If Me.IsSameShikokushoYoshikiVR051(beforeShinkokushoYoshikiKbn,
                                           afterShinkokushoYoshikiKbn,
                                           beforeFuhyoYoshikiKbn,
                                           afterFuhyoYoshikiKbn,
                                           beforeTokuKazeiShiireYoshikiSelectKbn,
                                           afterTokuKazeiShiireYoshikiSelectKbn,
                                           beforeKeigenTokurei5_1Kbn,
                                           afterKeigenTokurei5_1Kbn,
                                           beforeKeigenTokurei5_2Kbn,
                                           afterKeigenTokurei5_2Kbn,
                                           beforeKeigenTokurei5_3Kbn,
                                           afterKeigenTokurei5_3Kbn,
                                           beforeNiwaritokureiKbn,
                                           afterNiwaritokureiKbn) = True Then
            '差異がない場合に終了する
            Exit Sub
        End If

        'DB情報から選択中の用紙に変換する元となる情報を取得
        GetDBConvertSourceData(userContext)

        ' 2割特例(チェックON/OFF)の変換処理(現行踏襲)
        ' 課税方式(本則課税・簡易課税)は、2割特例のチェックON/OFFで選択出来る(2割特例起動時は本則課税が選択される)
        ' (チェックON→OFFの場合、変換前の課税方式に関わらず、変換後は簡易課税が選択されている)
        If beforeNiwaritokureiKbn.Equals(afterNiwaritokureiKbn) Then
            '変換前と後の2割特例チェックOFF状態が同じ(差異が無い場合)、
            '2割特例区分、2割特例経過措置の特定期間選択の処理は行わない
            '何もしない
        Else
            '2割特例区分(簡易計算書)及び(一般申告書)にBase情報の2割特例区分を設定
            dataResultDs.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0).NiwaritokureiKbn =
                            dataResultDs.ShzBase.T_ShzBase(0).NiwaritokureiKbn
            ' Both rows get the stored value from ShzBase row 0, not the afterNiwaritokureiKbn
            ' argument; the before/after arguments only decide whether this copy happens. Each of
            ' the three tables must hold at least one row, or the (0) index throws.
            dataResultDs.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NiwaritokureiKbn =
                            dataResultDs.ShzBase.T_ShzBase(0).NiwaritokureiKbn
            ' Only the ON case changes the deduction setting; when going from ON to OFF,
            ' KoujoZeigakuCalc is left as loaded. Example: before False and after True, with
            ' ShzBase holding True, writes True to both rows and "8" to KoujoZeigakuCalc.
            If dataResultDs.ShzBase.T_ShzBase(0).NiwaritokureiKbn = True Then
                'チェックON
                '2割特例経過措置(2割特例算定時)(一般)に8(すべての課税期間に対する特例計算なし)を設定
                dataResultDs.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).KoujoZeigakuCalc = "8"
            Else
                'チェックOFF
            End If

        End If

        ' This is called after the 2割特例 adjustment, so any later step reading the 簡易 and 一般 rows
        ' from dataResultDs sees the copied flag and KoujoZeigakuCalc. The order of this call,
        ' ConvertTokuKazeiShiire and SaveDBConvertedData matches the other variants.
        ConvertShinkokushoAndFuhyo(userContext,
                        kazeiKubun,
                        beforeShinkokushoYoshikiKbn,
                        afterShinkokushoYoshikiKbn,
                        beforeFuhyoYoshikiKbn,
                        afterFuhyoYoshikiKbn,
                        beforeTokuKazeiShiireYoshikiSelectKbn,
                        afterTokuKazeiShiireYoshikiSelectKbn)

        'Ver27以降のデータ処理
        '特例適用
        ConvertTokuKazeiShiire(beforeShinkokushoYoshikiKbn,
                                afterShinkokushoYoshikiKbn,
                                beforeTokuKazeiShiireYoshikiSelectKbn,
                                afterTokuKazeiShiireYoshikiSelectKbn)

        '情報保存
        SaveDBConvertedData(userContext, kazeiKubun)

    End Sub

#Region "内部動作 - データコンバート"
#Region "1004_Shz8perShinkokushoIppanLogic"
    ''' <summary>
    ''' 8%消費税及び地方消費税申告書（一般用）の画面情報を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set8PerShinkokuIppanDataFromShinkokuIppan()


        ' Row 0 of the general-return table is the source for every value below, so that table
        ' must hold at least one row.
        Dim data As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow = dataResultDs.ShzShinkokushoIppan.T_ShzShinkokushoIppan(0)
        ' Row 0 of the 8% table is the target. Typed rows are references, so assigning through
        ' this object changes the row held in dataResultDs itself, and no separate write-back is
        ' needed.
        Dim data8 As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow = dataResultDs.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)

        '納税地の所轄税務署情報
        data8.NJimushoID = data.NJimushoID
        ' From here down to NRangaiLower2, the office, address, taxpayer, period, return-type and
        ' bank columns are copied one to one by matching name, each value together with its Kbn
        ' flag where the source has one.
        data8.NNaibuID = data.NNaibuID
        data8.NShinkokushoSofuKbn = data.NShinkokushoSofuKbn
        data8.NShokan = data.NShokan
        data8.NYohi = data.NYohi
        '納税地情報
        data8.NZeimuShochoName = data.NZeimuShochoName
        data8.NZeimuShochoNameKbn = data.NZeimuShochoNameKbn
        data8.NNozeichiAddressInyoMotoKbn = data.NNozeichiAddressInyoMotoKbn
        data8.NNozeichiAddress1 = data.NNozeichiAddress1
        data8.NNozeichiAddress2 = data.NNozeichiAddress2
        data8.NNozeichiAddressKbn = data.NNozeichiAddressKbn
        data8.NNozeichiTel = data.NNozeichiTel
        data8.NNozeichiTelKbn = data.NNozeichiTelKbn
        '課税事業者情報
        data8.NYagoFurigana = data.NYagoFurigana
        data8.NYagoFuriganaKbn = data.NYagoFuriganaKbn
        data8.NYago = data.NYago
        data8.NYagoKbn = data.NYagoKbn
        data8.NDaihyoshaFurigana = data.NDaihyoshaFurigana
        data8.NDaihyoshaFuriganaKbn = data.NDaihyoshaFuriganaKbn
        data8.NDaihyoshaName = data.NDaihyoshaName
        data8.NDaihyoshaNameKbn = data.NDaihyoshaNameKbn
        data8.NKeiriTantoshaName = data.NKeiriTantoshaName
        data8.NKeiriTantoshaNameKbn = data.NKeiriTantoshaNameKbn
        '課税期間
        data8.NFromKazeiKikan = data.NFromKazeiKikan
        data8.NToKazeiKikan = data.NToKazeiKikan
        '申告書の種類
        data8.NShinkokushoKbn = data.NShinkokushoKbn
        data8.NFromChukanShinkokuKikan = data.NFromChukanShinkokuKikan
        data8.NToChukanShinkokuKikan = data.NToChukanShinkokuKikan
        '金融機関
        data8.NBankName = data.NBankName
        data8.NBankKbn = data.NBankKbn
        data8.NShitenName = data.NShitenName
        data8.NShitenNameKbn = data.NShitenNameKbn
        data8.NShitenKbn = data.NShitenKbn
        data8.NYokinName = data.NYokinName
        data8.NKozaBango = data.NKozaBango
        data8.NKozaBangoKbn = data.NKozaBangoKbn
        data8.NYubinkyokuName = data.NYubinkyokuName
        data8.NYokinNo1 = data.NYokinNo1
        data8.NYokinNo2 = data.NYokinNo2
        data8.NRangaiUpper1 = data.NRangaiUpper1
        data8.NRangaiUpper2 = data.NRangaiUpper2
        data8.NRangaiLower1 = data.NRangaiLower1
        data8.NRangaiLower2 = data.NRangaiLower2
        '課税標準額及び消費税額
        data8.NIppanKingaku1 = data.NIppanKingaku1
        data8.NIppanKingaku1Kbn = data.NIppanKingaku1Kbn
        data8.NIppanKingaku2 = data.NIppanKingaku2
        data8.NIppanKingaku2Kbn = data.NIppanKingaku2Kbn
        data8.NIppanKingaku3 = data.NIppanKingaku3
        data8.NIppanKingaku3Kbn = data.NIppanKingaku3Kbn
        data8.NIppanKingaku4 = data.NIppanKingaku4
        data8.NIppanKingaku4Kbn = data.NIppanKingaku4Kbn
        data8.NIppanKingaku5 = data.NIppanKingaku5
        data8.IppanKingaku5Kbn = False
        data8.NIppanKingaku6 = data.NIppanKingaku6
        data8.IppanKingaku6Kbn = False
        data8.NIppanKingaku7 = data.NIppanKingaku7
        data8.NIppanKingaku8 = data.NIppanKingaku8
        data8.NIppanKingaku9 = data.NIppanKingaku9
        data8.NIppanKingaku10 = data.NIppanKingaku10
        data8.NIppanKingaku11 = data.NIppanKingaku11
        data8.NIppanKingaku12 = data.NIppanKingaku12
        data8.NIppanKingaku13 = data.NIppanKingaku13
        data8.NIppanKingaku14 = data.NIppanKingaku14
        data8.NIppanKingaku15 = data.NIppanKingaku15
        data8.NIppanKingaku15Kbn = data.NIppanKingaku15Kbn
        data8.NIppanKingaku16 = data.NIppanKingaku16
        data8.NIppanKingaku16Kbn = data.NIppanKingaku16Kbn
        data8.NIppanKingaku17 = data.NIppanKingaku17
        data8.IppanKingaku17Kbn = False
        data8.NIppanKingaku18 = data.NIppanKingaku18
        data8.IppanKingaku18Kbn = False
        data8.NIppanKingaku19 = data.NIppanKingaku19
        data8.NIppanKingaku20 = data.NIppanKingaku20
        data8.NIppanKingaku21 = data.NIppanKingaku21
        data8.NIppanKingaku22 = data.NIppanKingaku22
        data8.NIppanKingaku23 = data.NIppanKingaku23
        data8.NIppanKingaku24 = data.NIppanKingaku24
        data8.NIppanKingaku25 = data.NIppanKingaku25
        data8.NIppanKingaku26 = data.NIppanKingaku26
        '旧税率分の合計額に係る、課税標準額及び消費税額等の計算
        data8.NKappuKijunYuko = data.NKappuKijunYuko
        ' The five Yuko/Muko pairs are copied unchanged.
        data8.NKappuKijunMuko = data.NKappuKijunMuko
        data8.NNobebaraiKijunYuko = data.NNobebaraiKijunYuko
        data8.NNobebaraiKijunMuko = data.NNobebaraiKijunMuko
        data8.NKojiShinkoKijunYuko = data.NKojiShinkoKijunYuko
        data8.NKojiShinkoKijunMuko = data.NKojiShinkoKijunMuko
        data8.NGenkinShugiYuko = data.NGenkinShugiYuko
        data8.NGenkinShugiMuko = data.NGenkinShugiMuko
        data8.NTokureiYuko = data.NTokureiYuko
        data8.NTokureiMuko = data.NTokureiMuko
        '控除額に関する経過措置の適用に関する事項
        data8.NKoujoZeigakuCalc = data.NKoujoZeigakuCalc
        ' The deduction-transition setting and its base-period sales value are carried over as
        ' they are.
        data8.NKijunkikanKazeiuriage = data.NKijunkikanKazeiuriage
        '選択用紙(一般)(軽減)の差異
        data8.NKazeiHyojun3PKingaku = data.NKazeiHyojun3PKingaku
        ' The 3% and 4% base amounts are carried over, but their flags are cleared to False rather
        ' than copied.
        data8.KazeiHyojun3PKingakuKbn = False
        data8.NKazeiHyojun4PKingaku = data.NKazeiHyojun4PKingaku
        data8.KazeiHyojun4PKingakuKbn = False
        ' The general row supplies no 6.3% column, so the 8% row's 6.3% base amount is set to
        ' DBNull through the typed setter and its flag to False. Code reading it later should
        ' check IsKazeiHyojun6_3PKingakuNull first, since the typed property throws on DBNull by
        ' default.
        data8.SetKazeiHyojun6_3PKingakuNull()
        data8.KazeiHyojun6_3PKingakuKbn = False
        data8.NKazeiHyojunBlankKbn = data.NKazeiHyojunBlankName
        data8.NKazeiHyojunBlankKingaku = data.NKazeiHyojunBlankKingaku
        data8.NShohizei3PKingaku = data.NShohizei3PKingaku
        data8.Shohizei3PKingakuKbn = False
        data8.NShohizei4PKingaku = data.NShohizei4PKingaku
        data8.Shohizei4PKingakuKbn = False
        ' The consumption-tax columns follow the same pattern: the 3% and 4% amounts are copied
        ' with their flags cleared, the 6.3% amount is set to DBNull, and the blank-row amount is
        ' copied.
        data8.SetShohizei6_3PKingakuNull()
        data8.Shohizei6_3PKingakuKbn = False
        data8.NShohizeiBlankKingaku = data.NShohizeiBlankKingaku
        ' None of the local consumption tax columns is filled from the general row. The 4%, 6.3%
        ' and blank-row values are all set to DBNull, and the two rate flags to False.
        data8.SetChihoShohizei4PKingakuNull()
        data8.ChihoShohizei4PKingakuKbn = False
        data8.SetChihoShohizei6_3PKingakuNull()
        data8.ChihoShohizei6_3PKingakuKbn = False
        data8.SetChihoShohizeiBlankKbnNull()
        data8.SetChihoShohizeiBlankKingakuNull()

    End Sub

#End Region

#End Region

End Class
