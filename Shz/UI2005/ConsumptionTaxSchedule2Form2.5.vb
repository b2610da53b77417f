' Loads and saves the first row of the Fhyo2_1 table through the form's numeric editors, mapping
' each editor to the column named by its name with "txt" removed. Initialize must run first,
' because it fills the editor lists that ShowData and SetData walk. ShowData copies row values
' into the editors and then calls SetEnabledControl. SetEnabledControl rebuilds the shared
' disabled-editor list, and SetData uses that list to decide which read-only editors still write
' back their cleared values.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzVR051Fuhyo21
    Inherits frmShz8PerTreePageBase

#Region "#Fields"

    '自動連番コントロール配列

    '入力不可項目

    '上書き制御

#End Region

#Region "#画面項目定義"

#End Region

#Region "#Methods"

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan
        ' Editors are collected by their binding to this table, so a column is read or written
        ' only if an editor is bound to it.
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        ' The syudo subset is drawn from the result editors; its members bypass the overwrite
        ' controller and have no Kbn column written.
        m_syudoResultNumericEditors = GetSyudoResultEditors(m_resultNumericEditors, table)
        m_disabledNumericEditors = New List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)
    End Sub

    Friend Overrides Sub ShowData()

        Dim rowShzVR051Fhyo2_1Ippan As ShzVR051Fhyo2_1IppanData.T_ShzVR051Fhyo2_1IppanRow
        ' Only row 0 is used, so the table must already hold a row when this runs.
        rowShzVR051Fhyo2_1Ippan = Me.ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0)

        Dim str As String
        ' 科目ごとの処理
        For Each numericEditor In m_resultNumericEditors

            'データバインディング
            str = numericEditor.Name.Replace("txt", "")
            If Not Me.m_syudoResultNumericEditors.Contains(numericEditor) Then
                ' For an editor txtX, column X is passed as both value arguments and column XKbn
                ' holds its overwrite state.
                m_overWriteControler.Add(numericEditor, rowShzVR051Fhyo2_1Ippan(str), rowShzVR051Fhyo2_1Ippan(str), rowShzVR051Fhyo2_1Ippan(String.Format("{0}Kbn", str)))
            Else
                ShzUICommon.SetValue(numericEditor, rowShzVR051Fhyo2_1Ippan(str))
            End If
        Next

        ' 科目ごとの処理（自動連番）
        For Each numericEditor In m_numericEditors
            numericEditor.DBValue = rowShzVR051Fhyo2_1Ippan(numericEditor.Name.Replace("txt", ""))
        Next

        ' This runs after the values are loaded, so any editor it disables loses the value just
        ' shown.
        SetEnabledControl()

        ' This is assigned after SetEnabledControl, which reads the Fhyo2_1MenzeiUriage column,
        ' not NFhyo2_1MenzeiUriage.
        txtFhyo2_1MenzeiUriage.DBValue = rowShzVR051Fhyo2_1Ippan.NFhyo2_1MenzeiUriage

    End Sub

    Friend Overrides Sub SetData()

        Dim rowShzVR051Fhyo2_1Ippan As ShzVR051Fhyo2_1IppanData.T_ShzVR051Fhyo2_1IppanRow
        rowShzVR051Fhyo2_1Ippan = Me.ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0)

        Dim str As String
        ' 科目ごとの処理
        For Each numericEditor In m_resultNumericEditors

            'データバインディング
            str = numericEditor.Name.Replace("txt", "")
            rowShzVR051Fhyo2_1Ippan(str) = CType(numericEditor, JalnorexNumericEditor).DBValue
            If Not Me.m_syudoResultNumericEditors.Contains(numericEditor) Then
                rowShzVR051Fhyo2_1Ippan(String.Format("{0}Kbn", str)) = numericEditor.IsOverWrite
            End If
        Next

        ' 科目ごとの処理（自動連番）
        For Each numericEditor In m_numericEditors
            ' Read-only editors are skipped unless SetEnabledControl disabled them, so a disabled
            ' editor's cleared value replaces the stored one.
            If Not numericEditor.ReadOnly OrElse m_disabledNumericEditors.Contains(numericEditor) Then
                rowShzVR051Fhyo2_1Ippan(numericEditor.Name.Replace("txt", "")) = numericEditor.DBValue
            End If
        Next

        rowShzVR051Fhyo2_1Ippan.NFhyo2_1MenzeiUriage = txtFhyo2_1MenzeiUriage.DBValue

    End Sub

    ''' <summary>
    ''' 入力可能項目の状態を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledControl()

        ' The flag comes from the common logic gateway, using the return kind, the interim and
        ' taxable periods, and this row's amounts.
        Dim blnFKazeiKikan As Boolean = New Shz.UI.ServiceGateway2005.ShzCommonLogicGW().Check5OkuOver2(UserContext, Me.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).ShinkokushoKbn, Me.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NFromChukanShinkokuKikan, Me.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NToChukanShinkokuKikan, Me.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NFromKazeiKikan, Me.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NToKazeiKikan, Me.ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0).Fhyo2_1Kingaku1F, Me.ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0).Fhyo2_1Kingaku2F, ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0).Fhyo2_1MenzeiUriage)
        Dim decKazeiUriageRate As Decimal = ShzVR051Fhyo21Ippan.T_ShzVR051Fhyo2_1Ippan(0).KazeiUriageRate

        ' 科目ごとの処理
        Dim su As List(Of JalnorexNumericEditor) = (From c In m_numericEditors Where Regex.IsMatch(c.Name, "txtFhyo2_1Kingaku(1[8-9]|2[0-2]|)([D-F]|X)$")).ToList()

        Dim su2 As List(Of JalnorexNumericEditor) = New List(Of JalnorexNumericEditor)
        Dim su1 As List(Of JalnorexNumericEditor) = New List(Of JalnorexNumericEditor)

        m_disabledNumericEditors.Clear()

        ' With the flag False and a rate of at least 95 (for example 96), only row 18 is writable.
        ' Otherwise, if ShirekojoAnbunKbn is False, only row 22 is writable. Otherwise rows 19 and
        ' 20 D/E are enabled without writing, and rows 19 and 20 F/X plus row 21 are writable.
        If Not blnFKazeiKikan AndAlso 95 <= decKazeiUriageRate Then
            su2 = (From c In su Where Regex.IsMatch(c.Name, "txtFhyo2_1Kingaku18([D-F]|X)$")).ToList()
        ElseIf Not CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            su2 = (From c In su Where Regex.IsMatch(c.Name, "txtFhyo2_1Kingaku22([D-F]|X)$")).ToList()
        Else
            su1 = (From c In su Where Regex.IsMatch(c.Name, "txtFhyo2_1Kingaku(19|20)(D|E)$")).ToList()
            su2 = (From c In su Where Regex.IsMatch(c.Name, "txtFhyo2_1Kingaku(19|20)(F|X)$") OrElse Regex.IsMatch(c.Name, "txtFhyo2_1Kingaku21([D-F]|X)$")).ToList()
        End If

        For Each n In su

            If su2.Contains(n) Then
                UIUtil.SetEnable(n, True, UIUtil.TextState.writing)
            ElseIf su1.Contains(n) Then
                UIUtil.SetEnable(n, True, UIUtil.TextState.disableWrite)
            Else
                ' Clear をコントロールを使用不可にする前に行わないと、Disable の際に数値が残ってしまう
                n.Clear()
                UIUtil.SetEnable(n, False)

                ' SetData relies on this list to save the cleared values of these read-only
                ' editors.
                m_disabledNumericEditors.Add(n)
            End If

        Next

        su = Nothing
        su2 = Nothing
        su1 = Nothing

    End Sub

#End Region

End Class
