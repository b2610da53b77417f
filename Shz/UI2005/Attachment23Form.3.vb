' Drives one tax form page whose numeric editors are bound to the first row of the
' T_ShzVR030Fhyo2_3Ippan table by control name. Initialize collects the editors, ShowData copies
' row values into them, SetData copies them back, and PageCheck validates before the page is left.
' ShowData ends with SetEnabledControl, which picks the editable rows from stored amounts, rates
' and flags and clears and records the rest. SetData then reads that record, so ShowData must run
' before SetData.
Option Strict On
Option Explicit On

Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShzVR030Fuhyo23
    Inherits frmShz8PerTreePageBase

#Region "コントロール"

#End Region

#Region "プライベート変数"

#End Region

#Region "プライベートプロパティ"

    ''' <summary>
    ''' Shortcut to the form's dataset in CommonDS; every read and write on this page goes through
    ''' its first row.
    ''' </summary>
    Private ReadOnly Property ShzVR030Fhyo23Ippan As ShzVR030Fhyo2_3IppanData
        Get
            Return CommonDS.ShzVR030Fhyo2_3Ippan
        End Get
    End Property

    ''' <summary>
    ''' Shortcut to the return header data, read only by SetEnabledControl for the period and
    ''' return-kind values it passes on.
    ''' </summary>
    Private ReadOnly Property Shz10PerShinkokushoIppan As Shz10PerShinkokushoIppanData
        Get
            Return CommonDS.Shz10PerShinkokushoIppan
        End Get
    End Property

#End Region

#Region "プライベートイベント"

    ''' <summary>
    ''' Releases the editor lists and the overwrite controller when the form is disposed.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_syudoResultNumericEditors = Nothing
        m_disabledNumericEditors = Nothing
    End Sub

#End Region

#Region "オーバーライドメソッド"

    '-------------------------------
    ' ページの入力チェック処理
    '-------------------------------
    Protected Overrides Function PageCheck() As Boolean
        ' Validate commits the value being typed in the focused editor before the page check reads
        ' the data. Any exception shows a message, and because nothing is returned on that path
        ' the function yields False.
        Try
            Validate()

            'F2-3のチェックに成功した場合
            If PageCheckVR030Fhyo2() Then
                ' On success the panel scrolls to the top and focus moves to the first amount box,
                ' so returning to the page starts there.
                pnlMain.AutoScrollPosition = New Point(0, 0)
                txtFhyo2_3Kingaku1A.Focus()
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

    '-------------------------------
    'ページの選択時処理
    '-------------------------------
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()

        ' データが複数ある場合 任意に変更してください
        pnlMain.AutoScrollPosition = New Point(0, 0)


    End Sub

    '-----------------------
    'データの表示
    '-----------------------
    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' Each editor's name minus "txt" must match a column of this table, or it is not
        ' collected. The syudo list is taken from the result editors, so that call must follow
        ' theirs.
        Dim table As DataTable = ShzVR030Fhyo23Ippan.T_ShzVR030Fhyo2_3Ippan
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        m_syudoResultNumericEditors = GetSyudoResultEditors(m_resultNumericEditors, table)
        m_disabledNumericEditors = New List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)
    End Sub

    Friend Overrides Sub ShowData()

        ' Always uses row 0, so the table must already hold at least one row.
        Dim r As ShzVR030Fhyo2_3IppanData.T_ShzVR030Fhyo2_3IppanRow = ShzVR030Fhyo23Ippan.T_ShzVR030Fhyo2_3Ippan(0)


        Dim BindValue As String
        For Each resultNumericEditor As JalnorexResultNumericEditor In m_resultNumericEditors

            ' Replace removes every "txt", not only the prefix: txtFhyo2_3Kingaku1A reads column
            ' Fhyo2_3Kingaku1A, and its flag column is Fhyo2_3Kingaku1AKbn.
            BindValue = resultNumericEditor.Name.Replace("txt", "")

            'アイコン制御の対象でない場合
            If Not m_syudoResultNumericEditors.Contains(resultNumericEditor) Then
                ' Result editors outside the syudo list go to the overwrite controller with the
                ' stored value (passed as both value arguments) and their Kbn flag. Syudo ones
                ' only get the value, since they have no flag handled here.
                m_overWriteControler.Add(resultNumericEditor, r(BindValue), r(BindValue), r(String.Format("{0}Kbn", BindValue)))

                'アイコン制御の対象である場合
            Else
                Call ShzUICommon.SetValue(resultNumericEditor, r(BindValue))
            End If
        Next

        For Each NumericEditor As JalnorexNumericEditor In m_numericEditors
            NumericEditor.DBValue = r(NumericEditor.Name.Replace("txt", ""))
        Next
        ' Runs after the values are loaded, because it clears disabled editors; run earlier,
        ' loaded values would refill them.
        SetEnabledControl()
    End Sub


    '-----------------------
    'データの格納
    '-----------------------
    Friend Overrides Sub SetData()

        Dim r As ShzVR030Fhyo2_3IppanData.T_ShzVR030Fhyo2_3IppanRow = ShzVR030Fhyo23Ippan.T_ShzVR030Fhyo2_3Ippan(0)


        Dim BindValue As String
        For Each resultNumericEditor As JalnorexResultNumericEditor In m_resultNumericEditors

            BindValue = resultNumericEditor.Name.Replace("txt", "")

            ' Result editors are always written back, including ones SetEnabledControl cleared and
            ' disabled, so their cleared value replaces the stored one.
            r(BindValue) = resultNumericEditor.DBValue

            If Not m_syudoResultNumericEditors.Contains(resultNumericEditor) Then
                r(String.Format("{0}Kbn", BindValue)) = resultNumericEditor.IsOverWrite
            End If

        Next

        '値の設定
        For Each NumericEditor As JalnorexNumericEditor In m_numericEditors
            ' Read-only editors are skipped unless SetEnabledControl disabled them; those are
            ' written so the stored amount matches the cleared box.
            If Not NumericEditor.ReadOnly OrElse m_disabledNumericEditors.Contains(NumericEditor) Then
                r(NumericEditor.Name.Replace("txt", "")) = NumericEditor.DBValue
            End If
        Next

    End Sub

    '-------------------------------------
    '　使用不能テキスト設定処理
    '-------------------------------------
    Private Sub SetEnabledControl()
        ' The gateway decides from the return kind, interim and taxable periods and the 1C and 2C
        ' amounts; its result selects the first branch below.
        Dim is5OkuOver As Boolean = New ShzCommonLogicGW().Check5OkuOver(UserContext, _
                                                                          Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ShinkokushoKbn, _
                                                                          Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromChukanShinkokuKikan, _
                                                                          Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToChukanShinkokuKikan, _
                                                                          Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromKazeiKikan, _
                                                                          Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToKazeiKikan, _
                                                                          ShzVR030Fhyo23Ippan.T_ShzVR030Fhyo2_3Ippan(0).Fhyo2_3Kingaku1C, _
                                                                          ShzVR030Fhyo23Ippan.T_ShzVR030Fhyo2_3Ippan(0).Fhyo2_3Kingaku2C)
        Dim KazeiUriageRate As Decimal = ShzVR030Fhyo23Ippan.T_ShzVR030Fhyo2_3Ippan(0).KazeiUriageRate
        ' Candidates for rows 16 to 20, columns A to C, up to fifteen editors.
        ' txtFhyo2_3Kingaku17B matches; txtFhyo2_3Kingaku21A does not.
        Dim numericEditors As List(Of JalnorexNumericEditor) = m_numericEditors.Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku(1[6-9]|20)[A-C]$")).ToList
        Dim enableEdit As New List(Of JalnorexNumericEditor)
        Dim CollapseEnableEdit As New List(Of JalnorexNumericEditor)
        Dim enableResult As New List(Of JalnorexResultNumericEditor)

        ' Reset on each call so the list holds only the editors disabled by this pass.
        m_disabledNumericEditors.Clear()

        '課税売上高5億円以下かつ課税売上割合95%以上の場合は行16のみ使用可能
        If Not is5OkuOver AndAlso KazeiUriageRate >= 95 Then
            ' Example: not over and rate 96 enables 16A to 16C; the other twelve candidates fall
            ' through to the disable branch.
            enableEdit = numericEditors.Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku16[A-C]$")).ToList
        ElseIf Not CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).ShirekojoAnbunKbn Then
            ' When the first test fails, for example rate 94, a false ShirekojoAnbunKbn leaves
            ' only row 20 editable.
            enableEdit = numericEditors.Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku20[A-C]$")).ToList
        Else
            ' Otherwise 17A, 17B, 18A and 18B get the Enable state, while 17C, 18C and 19A to 19C
            ' get Collapse; rows 16 and 20 are disabled.
            CollapseEnableEdit = numericEditors.Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku(17|18)(A|B)$")).ToList
            enableEdit = numericEditors.Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku(17|18)C$") OrElse _
                                                          Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku19[A-C]$")).ToList
        End If


        For Each numericEditor As JalnorexNumericEditor In numericEditors
            If enableEdit.Contains(numericEditor) Then
                UIUtil.SetEnable(numericEditor, True, UIUtil.TextState.Collapse)
            ElseIf CollapseEnableEdit.Contains(numericEditor) Then
                UIUtil.SetEnable(numericEditor, True, UIUtil.TextState.Enable)
            Else
                ' Cleared before disabling and recorded so SetData writes the cleared value back.
                numericEditor.Clear()
                UIUtil.SetEnable(numericEditor, False, UIUtil.TextState.Enable)
                m_disabledNumericEditors.Add(numericEditor)
            End If
        Next


        '軽減特例5-3区分の場合は行9～14を使用不能にする
        Dim keigenTokurei5_3Kbn As Boolean = CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn
        Dim numericEditorsCollapseUnEnable As List(Of JalnorexNumericEditor) = m_numericEditors.Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku(9|1[0-4])C$")).ToList
        Dim numericEditorsEnableEdit As List(Of JalnorexNumericEditor) = m_numericEditors.Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku(9|1[0-4])(A|B)$")).ToList
        ' The result editors cover only rows 9 to 12, while the plain editors cover rows 9 to 14.
        Dim resultNumericEditorsEnableEdit As List(Of JalnorexResultNumericEditor) = m_resultNumericEditors.Where(Function(c) Regex.IsMatch(c.Name, "txtFhyo2_3Kingaku(9|1[0-2])[A-C]$")).ToList

        If Not keigenTokurei5_3Kbn Then

            For Each numericEditor As JalnorexNumericEditor In numericEditorsCollapseUnEnable
                UIUtil.SetEnable(numericEditor, True, UIUtil.TextState.Collapse)
            Next

            For Each numericEditor As JalnorexNumericEditor In numericEditorsEnableEdit
                UIUtil.SetEnable(numericEditor, True, UIUtil.TextState.Enable)
            Next

            For Each resultNumericEditor As JalnorexResultNumericEditor In resultNumericEditorsEnableEdit
                If Not m_syudoResultNumericEditors.Contains(resultNumericEditor) Then
                    ' The stored Kbn flag picks the look: Covered when set, Blue when not. Syudo
                    ' editors, which have no flag here, get plain Enable.
                    If NBool(ShzVR030Fhyo23Ippan.T_ShzVR030Fhyo2_3Ippan(0)(resultNumericEditor.Name.Replace("txt", String.Empty) & "Kbn")) Then
                        UIUtil.SetEnable(resultNumericEditor, True, UIUtil.TextState.Covered)
                    Else
                        UIUtil.SetEnable(resultNumericEditor, True, UIUtil.TextState.Blue)
                    End If
                Else
                    UIUtil.SetEnable(resultNumericEditor, True, UIUtil.TextState.Enable)

                End If
            Next

        ElseIf keigenTokurei5_3Kbn Then
            ' With the flag set, rows 9 to 14 are cleared, disabled and recorded like the rows 16
            ' to 20 branch.
            For Each numericEditor As JalnorexNumericEditor In numericEditorsCollapseUnEnable
                numericEditor.Clear()
                UIUtil.SetEnable(numericEditor, False, UIUtil.TextState.Enable)
                m_disabledNumericEditors.Add(numericEditor)
            Next

            For Each numericEditor As JalnorexNumericEditor In numericEditorsEnableEdit
                numericEditor.Clear()
                UIUtil.SetEnable(numericEditor, False, UIUtil.TextState.Enable)
                m_disabledNumericEditors.Add(numericEditor)
            Next

            For Each resultNumericEditor As JalnorexResultNumericEditor In resultNumericEditorsEnableEdit
                resultNumericEditor.Clear()
                ' Overwrite is turned off and these editors are not recorded, yet SetData still
                ' writes their cleared value and IsOverWrite.
                resultNumericEditor.UseOverWrite = False
                UIUtil.SetEnable(resultNumericEditor, False, UIUtil.TextState.Enable)
            Next

        End If

        numericEditors = Nothing
        numericEditorsCollapseUnEnable = Nothing
        numericEditorsEnableEdit = Nothing
        resultNumericEditorsEnableEdit = Nothing

    End Sub

#End Region


End Class
