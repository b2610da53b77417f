' Moves values between row 0 of the 2-2 general data table and this page's numeric editors.
' Initialize sorts the bound editors into plain editors and result editors, moving the result
' editors returned by GetSyudoResultEditors into the plain list. ShowData loads the row into both
' lists, and SetData writes them back. Each column name is the editor name with "txt" removed.
' Result editors also use a "<key>Kbn" column for their overwrite flag.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzVR051Fuhyo22
    Inherits frmShz8PerTreePageBase

#Region "テーブル参照の取得プロパティ"

    '一般用データテーブル
    Private ReadOnly Property ShzVR051Fhyo21Ippan() As Jalnorex.Ixvorio.Shz.Data2005.ShzVR051Fhyo2_1IppanData
        Get
            Return Me.CommonDS.ShzVR051Fhyo2_1Ippan
        End Get
    End Property

    '一般用データテーブル
    Private ReadOnly Property ShzVR051Fhyo22Ippan() As Jalnorex.Ixvorio.Shz.Data2005.ShzVR051Fhyo2_2IppanData
        Get
            Return Me.CommonDS.ShzVR051Fhyo2_2Ippan
        End Get
    End Property

    '一般用データテーブル
    Private ReadOnly Property ShzVR051ShinkokushoIppan() As Jalnorex.Ixvorio.Shz.Data2005.ShzVR051ShinkokushoIppanData
        Get
            Return Me.CommonDS.ShzVR051ShinkokushoIppan
        End Get
    End Property

#End Region

    ''' <summary>
    ''' This only drops the references to the shared controller and the editor lists. It does not
    ''' dispose them.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        '解放処理（参照渡しで受け取ったコントロールは解放）
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_disabledNumericEditors = Nothing
    End Sub

    ''' <summary>
    ''' Validate runs first so pending edits reach the row before PageCheckVR051Fhyo2 checks it. If
    ''' an exception is caught, no Return runs, so the function yields False.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        Try

            Me.Validate()

            If PageCheckVR051Fhyo2() = True Then
                Me.pnlMain.AutoScrollPosition = New Point(0, 0)
                Me.txtFhyo2_2Kingaku1A.Focus()

                Return True
            Else
                Return False

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    Protected Overrides Sub PageAfterSelect()

        MyBase.PageAfterSelect()

        Me.pnlMain.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = ShzVR051Fhyo22Ippan.T_ShzVR051Fhyo2_2Ippan
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        ' GetBoundEditors is queried again, and Except removes the syudo editors, so each editor
        ' sits in exactly one list.
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        ' The syudo result editors are appended here, so they load and save like plain numeric
        ' editors.
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        m_disabledNumericEditors = New List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)
    End Sub

    Friend Overrides Sub ShowData()
        ' Only the first row is used, so the table must hold at least one row or indexing fails.
        Dim ippanRow As ShzVR051Fhyo2_2IppanData.T_ShzVR051Fhyo2_2IppanRow = Me.ShzVR051Fhyo22Ippan.T_ShzVR051Fhyo2_2Ippan(0)
        Dim key As String

        For Each txt As JalnorexResultNumericEditor In Me.m_resultNumericEditors
            ' For example, txtFhyo2_2Kingaku1A maps to column Fhyo2_2Kingaku1A and flag column
            ' Fhyo2_2Kingaku1AKbn.
            key = txt.Name.Replace("txt", "")

            Me.m_overWriteControler.Add(txt, _
                                        ippanRow.Item(key), _
                                        ippanRow.Item(key), _
                                        ippanRow.Item(String.Format("{0}Kbn", key))
                                        )
        Next

        For Each txt As JalnorexNumericEditor In Me.m_numericEditors
            txt.DBValue = ippanRow.Item(txt.Name.Replace("txt", ""))
        Next

        '使用可／不可のコントロール制御
        Me.SetEnabledControl()

    End Sub

    Friend Overrides Sub SetData()
        Dim ippanRow As ShzVR051Fhyo2_2IppanData.T_ShzVR051Fhyo2_2IppanRow = Me.ShzVR051Fhyo22Ippan.T_ShzVR051Fhyo2_2Ippan(0)
        Dim key As String

        '上書き情報の退避
        For Each txt As JalnorexResultNumericEditor In Me.m_resultNumericEditors
            key = txt.Name.Replace("txt", "")

            ' The current value and its overwrite flag are stored together, so ShowData can
            ' restore both.
            ippanRow.Item(key) = txt.DBValue
            ippanRow.Item(String.Format("{0}Kbn", key)) = txt.IsOverWrite
        Next

        ' Read-only editors are skipped unless they are listed in m_disabledNumericEditors, which
        ' Initialize leaves empty.
        For Each txt As JalnorexNumericEditor In Me.m_numericEditors
            If txt.ReadOnly = False OrElse _
               Me.m_disabledNumericEditors.Contains(txt) = True Then
                ippanRow.Item(txt.Name.Replace("txt", "")) = txt.DBValue
            End If
        Next

    End Sub
End Class
