' Copies the values of this page's numeric editors into the first row of the Fhyo5_2Kani table and
' the first row of the Fhyo4Kani table in CommonDS when SetData is called. Each column name is
' derived from the control name. Result editors also write an override flag into a matching "Kbn"
' column, and controls listed in m_currentDisabledControls are either blanked or skipped depending
' on which list they belong to. PageAfterSelect returns the panel to the top, and the Disposed
' handler drops the control lists and the override controller.
Imports System.ComponentModel

Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Library.Excel
Imports Jalnorex.Ixvorio.Framework.Data.MasterAccessor
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

#Region "フィールド"

#End Region

#Region " データのセット"
    ''' <summary>
    ''' DBへの登録用データをSetする
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        '************************
        '  [手入力]コントロール
        '************************
        Dim dbValue As String
        Dim mySubDBValue As Object = System.DBNull.Value
        Dim myOverWriteKbn As Boolean = False

        ' Only row 0 of each table is written, so each table must already hold a row or Item(0)
        ' fails.
        Dim myRow As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow = CommonDS.Shz8perFhyo52Kani.T_Shz8perFhyo5_2Kani.Item(0)
        Dim myRowFuhyo4 As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow = CommonDS.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani.Item(0)


        '逆構文で上書き制御ができない金額項目のセット(強制的に上書き処理を行うコントロールのセット)
        For Each temp As JalnorexResultNumericEditor In m_resultNumericEditors
            '値の設定のためコントロール名よりテーブルカラム名を取得
            dbValue = temp.Name.Replace("txt", String.Empty)
            '無効化されたコントロールは「空」をセットする
            If System.Array.IndexOf(m_currentDisabledControls, temp) <> -1 Then
                ' A disabled result editor is stored as DBNull with its Kbn flag False, whatever
                ' the control currently shows.
                mySubDBValue = System.DBNull.Value
                myOverWriteKbn = False
            Else
                mySubDBValue = CType(temp, JalnorexNumericEditor).DBValue
                myOverWriteKbn = temp.IsOverWrite
            End If
            ' Replace strips every "txt" in the name, so txtKingaku1 writes column Kingaku1 and,
            ' on the next line, Kingaku1Kbn.
            myRow(dbValue) = mySubDBValue
            myRow(String.Format("{0}Kbn", dbValue)) = myOverWriteKbn

        Next
        '入力制御を行っているコントロール
        For Each temp As JalnorexNumericEditor In m_numericEditors
            If temp.ReadOnly = False Then
                ' Unlike the result editors above, a disabled input editor leaves its column
                ' untouched rather than clearing it.
                If System.Array.IndexOf(m_currentDisabledControls, temp) = -1 Then
                    myRow(temp.Name.Replace("txt", String.Empty)) = temp.DBValue
                End If
            End If
        Next

        ' The Fuhyo4 input editors are filtered only by ReadOnly; m_currentDisabledControls is not
        ' consulted for them.
        For Each temp As JalnorexNumericEditor In m_numericEditorsFuhyo4
            If temp.ReadOnly = False Then
                myRowFuhyo4(temp.Name.Replace("txt", String.Empty)) = temp.DBValue
            End If
        Next


        '上書き処理を行った場合のデータセット
        If overWriteKbn = True Then

            ' When overWriteKbn is True, the Fuhyo4 result editors also record their override
            ' flag; otherwise only the value is written and each existing Kbn column keeps what it
            ' held.
            For Each temp As JalnorexResultNumericEditor In m_resultNumericEditorsFuhyo4
                '値の設定のためコントロール名よりテーブルカラム名を取得

                dbValue = temp.Name.Replace("txt", String.Empty)

                myRowFuhyo4(dbValue) = CType(temp, JalnorexNumericEditor).DBValue

                myRowFuhyo4(String.Format("{0}Kbn", dbValue)) = temp.IsOverWrite

            Next

        Else


            For Each temp As JalnorexResultNumericEditor In m_resultNumericEditorsFuhyo4
                '値の設定のためコントロール名よりテーブルカラム名を取得

                myRowFuhyo4(temp.Name.Replace("txt", String.Empty)) = CType(temp, JalnorexNumericEditor).DBValue

            Next
        End If


    End Sub
#End Region


    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()

        ' スクロール位置を先頭に戻す
        pnlBase.AutoScrollPosition = New Point(0, 0)

    End Sub




    ''' <summary>
    ''' 破棄時に呼ばれる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Only the references are released here; this handler does not dispose the controls
        ' themselves.
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_numericEditorsFuhyo4 = Nothing
        m_resultNumericEditors = Nothing
        m_resultNumericEditorsFuhyo4 = Nothing
        m_currentDisabledControls = Nothing
        m_disabledControlsByJigyoBunruiKubunFalse = Nothing
        m_disabledControlsByJigyoBunruiKubunTrue = Nothing
        m_checkTarget3PerControls = Nothing
        m_checkTarget5PerControls = Nothing
        m_checkTarget8PerControls = Nothing
    End Sub

End Class
