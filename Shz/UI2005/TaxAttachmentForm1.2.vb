' Binds the amounts on one tax attachment page to the first row of a shared data table, using
' three groups of numeric editors. DefineForm builds the groups; ShowData then copies column
' values into the editors and SetData copies them back, matching each editor to its column by
' dropping "txt" from the control name. The middle group also carries a per-field flag kept in a
' companion column ending in "Kbn". DefineForm has to run before either transfer, since both loop
' over the arrays it creates, and disposal drops those references again.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data.DataUtil
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Common.UI.CommonLogic
Imports Jalnorex.Ixvorio.Framework.UI.ValidCheck
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil

Partial Public Class frmShz8PerFuhyo1
    Inherits frmShz8PerTreePageBase

#Region " フィールド "

    '合計値を手入力するテキストエリア
#End Region

#Region " コントロール "
#End Region

#Region " 画面定義 "
    ''' <summary>
    ''' Fills the three editor arrays that ShowData and SetData walk. Which array a control sits in
    ''' decides how its field is loaded and saved, so a new amount field must be added to one of
    ''' them or it will neither show nor save.
    ''' </summary>
    Private Sub DefineForm()
        With Me
            '合計値を手入力するセレクタ
            Me.m_specialCaseResultNumericEditors = New JalnorexResultNumericEditor() {Me.txtFhyo1Kingaku1A,
                                                    Me.txtFhyo1Kingaku1B,
                                                    Me.txtFhyo1Kingaku1C}

            ' Only the hand-entered total editors get their text state reset to default and
            ' SetFormat applied here; the other two groups get no such setup in this method.
            For Each item In Me.m_specialCaseResultNumericEditors
                Jalnorex.Ixvorio.Framework.UI.UIUtil.SetResultTextState(item, TextState.DEFAULT)
                SetFormat(item, True)
            Next

            '合計値を随時セットするセレクタ
            Me.m_resultNumericEditors = New JalnorexResultNumericEditor() {Me.txtFhyo1Kingaku2A,
                                                            Me.txtFhyo1Kingaku2B,
                                                            Me.txtFhyo1Kingaku2C,
                                                            Me.txtFhyo1Kingaku3A,
                                                            Me.txtFhyo1Kingaku3B,
                                                            Me.txtFhyo1Kingaku3C,
                                                            Me.txtFhyo1Kingaku4A,
                                                            Me.txtFhyo1Kingaku4B,
                                                            Me.txtFhyo1Kingaku4C,
                                                            Me.txtFhyo1Kingaku11B,
                                                            Me.txtFhyo1Kingaku11C,
                                                            Me.txtFhyo1Kingaku12B,
                                                            Me.txtFhyo1Kingaku12C}


            '直接入力するセレクタ
            Me.m_numericEditors = New JalnorexNumericEditor() {Me.txtFhyo1Kingaku1D,
                                                    Me.txtFhyo1Kingaku2D,
                                                    Me.txtFhyo1Kingaku3D,
                                                    Me.txtFhyo1Kingaku4D,
                                                    Me.txtFhyo1Kingaku5A,
                                                    Me.txtFhyo1Kingaku5B,
                                                    Me.txtFhyo1Kingaku5C,
                                                    Me.txtFhyo1Kingaku5D,
                                                    Me.txtFhyo1Kingaku6A,
                                                    Me.txtFhyo1Kingaku6B,
                                                    Me.txtFhyo1Kingaku6C,
                                                    Me.txtFhyo1Kingaku6D,
                                                    Me.txtFhyo1Kingaku7A,
                                                    Me.txtFhyo1Kingaku7B,
                                                    Me.txtFhyo1Kingaku7C,
                                                    Me.txtFhyo1Kingaku7D,
                                                    Me.txtFhyo1Kingaku8A,
                                                    Me.txtFhyo1Kingaku8B,
                                                    Me.txtFhyo1Kingaku8C,
                                                    Me.txtFhyo1Kingaku8D,
                                                    Me.txtFhyo1Kingaku9A,
                                                    Me.txtFhyo1Kingaku9B,
                                                    Me.txtFhyo1Kingaku9C,
                                                    Me.txtFhyo1Kingaku9D,
                                                    Me.txtFhyo1Kingaku10D,
                                                    Me.txtFhyo1Kingaku11D,
                                                    Me.txtFhyo1Kingaku12D,
                                                    Me.txtFhyo1Kingaku13D,
                                                    Me.txtFhyo1Kingaku14B,
                                                    Me.txtFhyo1Kingaku14C,
                                                    Me.txtFhyo1Kingaku14D,
                                                    Me.txtFhyo1Kingaku15B,
                                                    Me.txtFhyo1Kingaku15C,
                                                    Me.txtFhyo1Kingaku15D,
                                                    Me.txtFhyo1Kingaku16D}
        End With
    End Sub

#End Region

#Region " Overrides "
    ''' <summary>
    ''' エラーチェック
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' Returns the inverse of Validate, so the page check yields True when control validation
        ' did not succeed.
        Return Not Me.Validate
    End Function

    ''' <summary>
    ''' Tree Selectでページが切り替わった後の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Base page handling runs first, then the panel scrolls back to its top-left corner so
        ' each visit to this page starts at the top.
        MyBase.PageAfterSelect()

        '以下、各ページ固有のスクロールバー位置をUIに記憶させたい場合に記述（各ページ、１行を上書いてください）
        Me.pnlMain.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    ''' <summary>
    ''' 画面へ値をセットする
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()
        ' Reads from the first row only, so the table must already hold at least one row, and the
        ' editor arrays must already have been built by DefineForm.
        Dim dataRow = CommonDS.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan(0)
        Dim key As String

        For Each item In Me.m_specialCaseResultNumericEditors
            ' The column name comes from the control name, e.g. txtFhyo1Kingaku1A maps to column
            ' Fhyo1Kingaku1A.
            item.DBValue = dataRow.Item(item.Name.Replace("txt", ""))
        Next

        For Each item In Me.m_resultNumericEditors
            key = item.Name.Replace("txt", "")
            ' Registers each auto-set total with the overwrite controller, passing the stored
            ' amount in both value positions plus its flag column, e.g. Fhyo1Kingaku2A with
            ' Fhyo1Kingaku2AKbn; SetData later writes that flag back from IsOverWrite.
            Me.m_overWriteControler.Add(item, dataRow.Item(key), dataRow.Item(key), dataRow.Item(String.Format("{0}Kbn", key)))
        Next

        ' Direct-entry editors load every column regardless of read-only state, while SetData
        ' saves only the editable ones.
        For Each item In Me.m_numericEditors
            item.DBValue = dataRow.Item(item.Name.Replace("txt", ""))
        Next
    End Sub

    ''' <summary>
    ''' DBにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()
        '直接セット
        Dim dataRow = CommonDS.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan(0)
        Dim key As String

        For Each item In Me.m_specialCaseResultNumericEditors
            ' Hand-entered totals are saved unconditionally, mirroring how ShowData loads them.
            dataRow.Item(item.Name.Replace("txt", "")) = item.DBValue
        Next

        For Each item In Me.m_resultNumericEditors
            key = item.Name.Replace("txt", "")
            ' Saves the amount and the editor's IsOverWrite state into the matching Kbn column, so
            ' the next ShowData hands the same flag back to the overwrite controller.
            dataRow.Item(key) = item.DBValue
            dataRow.Item(String.Format("{0}Kbn", key)) = item.IsOverWrite
        Next

        For Each item In Me.m_numericEditors
            ' Read-only editors are skipped so their columns keep whatever value the row already
            ' holds.
            If item.ReadOnly = False Then
                dataRow.Item(item.Name.Replace("txt", "")) = item.DBValue
            End If
        Next

    End Sub
#End Region


    ''' <summary>
    ''' Drops the controller and array references when the form is disposed; a ShowData or SetData
    ''' call after this would fail on the cleared arrays.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Me.m_overWriteControler = Nothing
        Me.m_numericEditors = Nothing
        Me.m_resultNumericEditors = Nothing
        Me.m_specialCaseResultNumericEditors = Nothing
    End Sub
End Class
