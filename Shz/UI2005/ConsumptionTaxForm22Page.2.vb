' Decides which of the table 2-2 numeric inputs for rows 18 to 22 stay editable, using the
' Check5OkuOver2 result, the taxable sales ratio from the table 2-1 data and the client's
' ShirekojoAnbunKbn flag. Controls are picked from m_numericEditors by name pattern and sorted
' into two exception lists. Those are enabled, while every other match is cleared and disabled.
' m_disabledNumericEditors is rebuilt on each call to hold exactly the controls disabled here.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports System.Text.RegularExpressions

Partial Public Class frmShzVR051Fuhyo22
    Inherits frmShz8PerTreePageBase

#Region "フィールド"

    '数値入力コントロールの配列

    '無効化した数値入力コントロールのリスト

#End Region

#Region "メソッド"

#Region "画面状態制御"

    ''' <summary>
    ''' 画面の使用可能状態を制御する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledControl()
        ' Every value is read from row 0 of each table, so the datasets must already hold at least
        ' one row.
        Dim wSanteiHoushikiKubun As Boolean = _
            (New ShzCommonLogicGW()).Check5OkuOver2( _
                UserContext, _
                ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).ShinkokushoKbn, _
                ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NFromChukanShinkokuKikan, _
                ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NToChukanShinkokuKikan, _
                ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NFromKazeiKikan, _
                ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NToKazeiKikan, _
                ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0).Fhyo2_1Kingaku1F, _
                ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0).Fhyo2_1Kingaku2F, _
                ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0).Fhyo2_1MenzeiUriage)

        '課税売上割合
        Dim wKazeiUriageRate As Decimal = _
            ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0).KazeiUriageRate

        ' 表2-2「③控除対象仕入税額」コントロール
        Dim wInputControls As List(Of JalnorexNumericEditor) _
            = m_numericEditors _
            .Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_2Kingaku(1[8-9]|2[0-2])([A-C]|X)$")).ToList()

        '例外項目用
        Dim wControlsException95 As New List(Of JalnorexNumericEditor)
        Dim wControlsException180 As New List(Of JalnorexNumericEditor)

        ' Emptying first keeps repeated calls from piling up duplicates or stale entries.
        m_disabledNumericEditors.Clear()

        ' For example, if the flag is False and the ratio is 98, only the row-18 controls (A to C
        ' and X) stay editable.
        If Not wSanteiHoushikiKubun AndAlso wKazeiUriageRate >= 95 Then
            wControlsException95 = wInputControls _
                .Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_2Kingaku18([A-C]|X)$")).ToList
        ElseIf Not CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            ' Reached when the first branch fails and ShirekojoAnbunKbn is False, so only row 22
            ' is kept.
            wControlsException95 = wInputControls _
                .Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_2Kingaku22([A-C]|X)$")).ToList
        Else
            ' Rows 19 and 20 A to C get the plain enabled state, while their X columns and all of
            ' row 21 get Enable3.
            wControlsException180 = wInputControls _
                .Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_2Kingaku(19|20)[A-C]$")).ToList
            wControlsException95 = wInputControls _
                .Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_2Kingaku(19|20)X$") _
                   OrElse Regex.IsMatch(c.Name, "txtFhyo2_2Kingaku21([A-C]|X)$")).ToList
        End If

        For Each c As JalnorexNumericEditor In wInputControls
            If wControlsException95.Contains(c) Then
                '③R・Iに含まれない項目
                UIUtil.SetEnable(c, True, UIUtil.TextState.Enable3)
            ElseIf wControlsException180.Contains(c) Then
                '③含まれない項目
                UIUtil.SetEnable(c, True)
            Else
                ' Values are cleared before disabling, so a disabled field cannot keep an old
                ' amount.
                c.Clear()
                UIUtil.SetEnable(c, False)
                m_disabledNumericEditors.Add(c)
            End If
        Next

        ' リソース解放
        wInputControls = Nothing
        wControlsException95 = Nothing
        wControlsException180 = Nothing
    End Sub

#End Region

#End Region

End Class
