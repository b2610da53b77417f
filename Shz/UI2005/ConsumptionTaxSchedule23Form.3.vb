' Moves the first row of the schedule table into the page's editors and back, and decides which
' amount fields in rows 18 to 22 may be edited. Initialize collects the editors bound to table
' columns. ShowData loads them, registers overwritable result fields with the overwrite controller
' and then calls SetEnabledControl. SetData writes edits back using m_disabledNumericEditors,
' which SetEnabledControl fills, so the enable pass must run before data is stored. Editors map to
' columns by removing "txt" from their names.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports System.Text.RegularExpressions

Partial Public Class frmShzVR051Fuhyo23
    Inherits frmShz8PerTreePageBase

    Private ReadOnly Property ShzVR051Fhyo23Ippan() As ShzVR051Fhyo2_3IppanData
        Get
            Return CommonDS.ShzVR051Fhyo2_3Ippan
        End Get
    End Property

    Private ReadOnly Property ShzVR051ShinkokushoIppan() As ShzVR051ShinkokushoIppanData
        Get
            Return CommonDS.ShzVR051ShinkokushoIppan
        End Get
    End Property

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        '上書き制御クラス
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_syudoResultNumericEditors = Nothing
        '非表示、使用不可、金額が入っていたらクリアするコントロール
        m_disabledNumericEditors = Nothing
    End Sub

    Protected Overrides Function PageCheck() As Boolean
        Try
            ' Validate commits the value still being edited, so the check sees it.
            Me.Validate()
            '画面チェック
            If Me.PageCheckVR051Fhyo2() Then
                ' On success the panel scrolls to the top and focus returns to the first amount
                ' field. After an exception is shown, the function ends without a Return and so
                ' yields False.
                pnlMain.AutoScrollPosition = New Drawing.Point(0, 0)
                txtFhyo2_3Kingaku1A.Focus()
                Return True
            End If
            Return False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Each time the page is selected it scrolls back to the top and selects the first amount
        ' field.
        pnlMain.AutoScrollPosition = New Drawing.Point(0, 0)
        txtFhyo2_3Kingaku1A.Select()
    End Sub

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = ShzVR051Fhyo23Ippan.T_ShzVR051Fhyo2_3Ippan
        ' Plain and result editors are gathered by their binding to this table. The manual-result
        ' subset is taken from the result editors, and ShowData and SetData give that subset no
        ' overwrite flag.
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
        m_syudoResultNumericEditors.AddRange(GetSyudoResultEditors(m_resultNumericEditors, table))
    End Sub

    ''' <summary>データ表示</summary>
    Friend Overrides Sub ShowData()
        ' Only row 0 is read, so the table must hold at least one row.
        Dim dt As ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanRow = Me.ShzVR051Fhyo23Ippan.T_ShzVR051Fhyo2_3Ippan(0)

        '特例対象外のコントロールに値設定
        Dim ctl As JalnorexResultNumericEditor
        Dim genericControlName As String
        For Each ctl In m_resultNumericEditors
            genericControlName = ctl.Name.Replace("txt", "")
            ' Result editors outside the manual set go through the overwrite controller, which
            ' receives the stored value twice plus the matching Kbn flag. For example, txtX uses
            ' columns X and XKbn.
            If Not (m_syudoResultNumericEditors.Contains(ctl)) Then
                Me.m_overWriteControler.Add(ctl, dt(genericControlName), dt(genericControlName), dt(String.Format("{0}Kbn", genericControlName)))
            Else
                ShzUICommon.SetValue(ctl, dt(genericControlName))
            End If
        Next

        '数値入力コントロールに値設定
        Dim nctl As JalnorexNumericEditor
        For Each nctl In m_numericEditors
            nctl.DBValue = dt(nctl.Name.Replace("txt", ""))
        Next

        ' Runs after the values are loaded, so editors it disables are cleared over their loaded
        ' amounts.
        SetEnabledControl()

        Me.txtFhyo2_3MenzeiUriage.DBValue = dt.NFhyo2_3MenzeiUriage
    End Sub

    ''' <summary>データ格納</summary>
    Friend Overrides Sub SetData()
        Dim dt As ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanRow = Me.ShzVR051Fhyo23Ippan.T_ShzVR051Fhyo2_3Ippan(0)

        '特例対象外のコントロールに値設定
        Dim ctl As JalnorexResultNumericEditor
        Dim genericControlName As String
        For Each ctl In m_resultNumericEditors
            genericControlName = ctl.Name.Replace("txt", "")
            ' Every result editor's value is stored. Only those outside the manual set also store
            ' IsOverWrite in their Kbn column.
            dt(genericControlName) = CType(ctl, JalnorexNumericEditor).DBValue
            If Not (m_syudoResultNumericEditors.Contains(ctl)) Then
                dt(String.Format("{0}Kbn", genericControlName)) = ctl.IsOverWrite
            End If
        Next

        '数値入力コントロールに値設定
        Dim nctl As JalnorexNumericEditor
        For Each nctl In m_numericEditors
            ' Read-only editors are skipped unless SetEnabledControl disabled them, so a disabled
            ' field's cleared value replaces what was stored.
            If Not (nctl.ReadOnly) OrElse (m_disabledNumericEditors.Contains(nctl)) Then
                dt(nctl.Name.Replace("txt", "")) = nctl.DBValue
            End If
        Next

        dt.NFhyo2_3MenzeiUriage = Me.txtFhyo2_3MenzeiUriage.DBValue
    End Sub

    Private Sub SetEnabledControl()
        Dim shinkokusyoIppanRec As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow = Me.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0)
        Dim fhyo23BRec As ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanRow = Me.ShzVR051Fhyo23Ippan.T_ShzVR051Fhyo2_3Ippan(0)

        '5億以下
        Dim chk5OkuIka As Boolean = New ShzCommonLogicGW().Check5OkuOver2(Me.UserContext _
                                                                        , shinkokusyoIppanRec.ShinkokushoKbn _
                                                                        , shinkokusyoIppanRec.NFromChukanShinkokuKikan _
                                                                        , shinkokusyoIppanRec.NToChukanShinkokuKikan _
                                                                        , shinkokusyoIppanRec.NFromKazeiKikan _
                                                                        , shinkokusyoIppanRec.NToKazeiKikan _
                                                                        , fhyo23BRec.Fhyo2_3Kingaku1C _
                                                                        , fhyo23BRec.Fhyo2_3Kingaku2C _
                                                                        , fhyo23BRec.Fhyo2_3MenzeiUriage)

        Dim kazeiUriageWariai As Decimal = CType(Me.ShzVR051Fhyo23Ippan.T_ShzVR051Fhyo2_3Ippan(0).KazeiUriageRate, Decimal)

        ' Candidates are rows 18 to 22 with column A, B or C. For example, txtFhyo2_3Kingaku19B
        ' matches and txtFhyo2_3Kingaku23A does not.
        Dim enableNumericEditors As List(Of JalnorexNumericEditor) = (From ctl As JalnorexNumericEditor In m_numericEditors Where Regex.IsMatch(ctl.Name, "txtFhyo2_3Kingaku(1[8-9]|2[0-2])[A-C]$")).ToList
        Dim inputableEnableNumericEditors As New List(Of JalnorexNumericEditor)
        Dim inputableNumericEditors As New List(Of JalnorexNumericEditor)
        Dim inputableControls As New List(Of JalnorexResultNumericEditor)
        ' Rebuilt on each call so it holds only the editors disabled by the current branch.
        m_disabledNumericEditors.Clear()
        '・５億見なし
        If Not chk5OkuIka AndAlso 95 <= kazeiUriageWariai Then
            'BはOK
            inputableEnableNumericEditors = (From ctl As JalnorexNumericEditor In enableNumericEditors Where Regex.IsMatch(ctl.Name, "txtFhyo2_3Kingaku18[A-C]$")).ToList
        ElseIf Not Me.CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            '個別事業者でなければCはOK
            inputableEnableNumericEditors = (From ctl As JalnorexNumericEditor In enableNumericEditors Where Regex.IsMatch(ctl.Name, "txtFhyo2_3Kingaku22[A-C]$")).ToList
        Else
            '個別事業者の場合
            'A,Bは所得申告額
            inputableNumericEditors = (From ctl As JalnorexNumericEditor In enableNumericEditors Where Regex.IsMatch(ctl.Name, "txtFhyo2_3Kingaku(19|20)(A|B)$")).ToList
            'CはOK
            inputableEnableNumericEditors = (From ctl As JalnorexNumericEditor In enableNumericEditors Where Regex.IsMatch(ctl.Name, "txtFhyo2_3Kingaku(19|20)C$") OrElse Regex.IsMatch(ctl.Name, "txtFhyo2_3Kingaku21[A-C]$")).ToList
        End If

        Dim editor As JalnorexNumericEditor
        ' Each candidate the branch did not open is cleared, disabled and recorded. In the first
        ' branch, for example, that covers the fields of rows 19 to 22.
        For Each editor In enableNumericEditors
            If inputableEnableNumericEditors.Contains(editor) Then
                '活性OK　変更OK
                UIUtil.SetEnable(editor, True, UIUtil.TextState.Number)
            ElseIf inputableNumericEditors.Contains(editor) Then
                '活性OK　変更OK
                UIUtil.SetEnable(editor, True, UIUtil.TextState.Normal)
            Else
                '活性NG　入力OK
                editor.Clear()
                UIUtil.SetEnable(editor, False, UIUtil.TextState.Normal)
                m_disabledNumericEditors.Add(editor)
            End If
        Next

        enableNumericEditors = Nothing
        inputableEnableNumericEditors = Nothing
        inputableNumericEditors = Nothing
        inputableControls = Nothing
    End Sub

End Class
