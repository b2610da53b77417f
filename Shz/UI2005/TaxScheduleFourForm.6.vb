' Moves amounts between the Schedule 4 text boxes on this form and the first row of the
' Shz8perFhyo4Kani table, in both directions. DefineForm sorts the editors into two arrays: result
' editors, which carry an overwrite flag, and plain numeric editors. ShowData and SetData walk
' both arrays and find each column by taking "txt" out of the control's name, so every control
' name must match a column. DefineForm must fill the arrays before either of those methods runs,
' and the Disposed handler releases them.
Option Strict Off
Option Explicit On

Partial Public Class frmShz8PerFuhyo4
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Result editors hold amounts that have a companion "Kbn" column for the overwrite flag; the
    ''' other editors map to a single column each.
    ''' </summary>
    Private Sub DefineForm()

        '処理概要：(Private)コントロール配列に振り分ける
        '引数    ：なし
        '戻り値  ：なし

        m_resultNumericEditors = {txtFhyo4Kingaku4A, txtFhyo4Kingaku4B, txtFhyo4Kingaku4C, _
                                  txtFhyo4Kingaku5A, txtFhyo4Kingaku5B, txtFhyo4Kingaku5C, _
                                  txtFhyo4Kingaku11B, txtFhyo4Kingaku11C, _
                                  txtFhyo4Kingaku12B, txtFhyo4Kingaku12C}

        ' Editors in this array are loaded on display but written back only when not read-only, as
        ' handled in SetData.
        m_numericEditors = {txtFhyo4Kingaku1A, txtFhyo4Kingaku1B, txtFhyo4Kingaku1C, txtFhyo4Kingaku1D, _
                            txtFhyo4Kingaku2A, txtFhyo4Kingaku2B, txtFhyo4Kingaku2C, txtFhyo4Kingaku2D, _
                            txtFhyo4Kingaku3A, txtFhyo4Kingaku3B, txtFhyo4Kingaku3C, txtFhyo4Kingaku3D, _
                            txtFhyo4Kingaku4D, _
                            txtFhyo4Kingaku5D, _
                            txtFhyo4Kingaku6A, txtFhyo4Kingaku6B, txtFhyo4Kingaku6C, txtFhyo4Kingaku6D, _
                            txtFhyo4Kingaku7A, txtFhyo4Kingaku7B, txtFhyo4Kingaku7C, txtFhyo4Kingaku7D, _
                            txtFhyo4Kingaku8A, txtFhyo4Kingaku8B, txtFhyo4Kingaku8C, txtFhyo4Kingaku8D, _
                            txtFhyo4Kingaku9A, txtFhyo4Kingaku9B, txtFhyo4Kingaku9C, txtFhyo4Kingaku9D, _
                            txtFhyo4Kingaku10D, _
                            txtFhyo4Kingaku11D, _
                            txtFhyo4Kingaku12D, _
                            txtFhyo4Kingaku13D, _
                            txtFhyo4Kingaku14B, txtFhyo4Kingaku14C, txtFhyo4Kingaku14D, _
                            txtFhyo4Kingaku15B, txtFhyo4Kingaku15C, txtFhyo4Kingaku15D, _
                            txtFhyo4Kingaku16D}

    End Sub

    ''' <summary>
    ''' 画面状態チェック処理
    ''' </summary>
    ''' <returns>
    ''' False : チェック正常
    ''' True  : チェックエラー
    ''' </returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        '処理概要：(Protected Overrides) 画面状態チェック処理
        '引数    ：なし
        '戻り値  ：0:チェックOK、0以外:チェックエラー

        Return Not Me.Validate()

    End Function

    Protected Overrides Sub PageAfterSelect()

        '処理概要：(Protected Overrides) フォームの選択時にスクロールを戻す
        '引数    ：なし
        '戻り値  ：なし

        MyBase.PageAfterSelect()
        ' Runs after the base handling, so each time the page is selected the table panel scrolls
        ' back to its top-left corner.
        pnlTableBody.AutoScrollPosition = New System.Drawing.Point(0, 0)

    End Sub

    ''' <summary>
    ''' データコントロールに値を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()

        '処理概要：(Friend Overrides) データコントロールに値を設定する
        '引数    ：なし
        '戻り値  ：なし･

        'データテーブル取得
        Dim spcProhibitData As Jalnorex.Ixvorio.Shz.Data2005.Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow = _
            CommonDS.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0)

        'OverWriteオプション設定
        Dim numeric As Framework.UI.JalnorexResultNumericEditor
        Dim itemName As String
        ' Row 0 must already exist in the table, or the indexing above fails before this loop
        ' starts.
        For Each numeric In m_resultNumericEditors
            ' For example, txtFhyo4Kingaku4A gives the column Fhyo4Kingaku4A, and its flag column
            ' becomes Fhyo4Kingaku4AKbn.
            itemName = numeric.Name.Replace("txt", "")
            ' Registers the editor with the overwrite controller. The same column value is passed
            ' as both the second and third arguments, followed by the stored flag.
            m_overWriteControler.Add(numeric, _
                                     spcProhibitData(itemName), _
                                     spcProhibitData(itemName), _
                                     spcProhibitData(String.Format("{0}Kbn", itemName)))
        Next

        'ShowData部分：データをコントロールに設定する
        Dim numericEditor As Framework.UI.JalnorexNumericEditor
        For Each numericEditor In m_numericEditors
            ' With Option Strict Off, the Object returned by the row indexer is assigned to
            ' DBValue without an explicit cast.
            numericEditor.DBValue = spcProhibitData(numericEditor.Name.Replace("txt", ""))
        Next

    End Sub

    ''' <summary>
    ''' データベース登録用データセットに値をセット
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        '処理概要：(Friend Overrides) データベース登録用データセットに値をセット
        '引数    ：なし
        '戻り値  ：なし

        'データテーブル取得
        Dim spcProhibitData As Jalnorex.Ixvorio.Shz.Data2005.Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow = _
            CommonDS.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0)

        'SetData部分：DTOの値をデータベース登録用データセットに設定する
        Dim numeric As Framework.UI.JalnorexResultNumericEditor
        Dim itemName As String
        For Each numeric In m_resultNumericEditors
            itemName = numeric.Name.Replace("txt", "")
            ' Each result editor writes both its value and its IsOverWrite state, which is the
            ' reverse of the registration done in ShowData.
            spcProhibitData(itemName) = numeric.DBValue
            spcProhibitData(String.Format("{0}Kbn", itemName)) = numeric.IsOverWrite
        Next

        Dim numericEditor As Framework.UI.JalnorexNumericEditor
        For Each numericEditor In m_numericEditors
            ' Read-only editors are skipped, so their columns keep whatever value the row already
            ' held.
            If numericEditor.ReadOnly = False Then
                spcProhibitData(numericEditor.Name.Replace("txt", "")) = numericEditor.DBValue
            End If
        Next

    End Sub

    ''' <summary>
    ''' Clears the controller and both arrays when the form is disposed; ShowData and SetData cannot
    ''' be used after this.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        '処理概要：(Private)フォームが破棄された時にデリゲートを削除する
        '引数    ：なし
        '戻り値  ：なし

        'デリゲート削除
        m_overWriteControler = Nothing

        'リソース破棄
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing

    End Sub

End Class
