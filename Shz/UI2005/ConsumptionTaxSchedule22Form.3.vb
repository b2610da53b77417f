Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShzVR030Fuhyo22
  Inherits frmShz8PerTreePageBase

  '''<summary>付表２－１データ</summary>
  Private ReadOnly Property ShzVR030Fhyo21Ippan() As ShzVR030Fhyo2_1IppanData
    Get
      Return CommonDS.ShzVR030Fhyo2_1Ippan
    End Get
  End Property

  '''<summary>付表２－２データ</summary>
  Private ReadOnly Property ShzVR030Fhyo22Ippan() As ShzVR030Fhyo2_2IppanData
    Get
      Return CommonDS.ShzVR030Fhyo2_2Ippan
    End Get
  End Property

  '''<summary>申告書一般データ</summary>
  Private ReadOnly Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData
    Get
      Return CommonDS.Shz10PerShinkokushoIppan
    End Get
  End Property

#Region "EventHandler"

  Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    'もし残っていればクリア
    m_overWriteControler = Nothing
    m_numericEditors = Nothing
    m_resultNumericEditors = Nothing
    m_syudoResultNumericEditors = Nothing
    m_disabledNumericEditors = Nothing

  End Sub

#End Region

  ''' <summary> このページの必須チェック </summary>
  ''' <returns>True:正常, False:エラー</returns>
  Protected Overrides Function PageCheck() As Boolean

    Try

      ' Validate runs validation for the control being left, so its edited value is applied before
      ' the check reads it.
      Me.Validate()

      ' Scrolling to the top and focusing the first amount happens only on success; on failure the
      ' page stays where it is.
      If PageCheckVR030Fhyo2() Then
        pnlMain.AutoScrollPosition = New Drawing.Point(0, 0)
        txtFhyo2_2Kingaku1A.Focus()
        Return True
      End If

      Return False

    Catch ex As Exception
      ' Exceptions are reported here rather than raised; after the message the function falls
      ' through and returns its default value, False.
      UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
    End Try

  End Function

  ''' <summary>ページ選択後処理</summary>
  Protected Overrides Sub PageAfterSelect()

    MyBase.PageAfterSelect()

    pnlMain.AutoScrollPosition = New Drawing.Point(0, 0)

  End Sub

  ''' <summary>
  ''' 画面初期処理（表示・格納する入力欄）
  ''' </summary>
  Protected Overrides Sub Initialize()
      Dim table As DataTable = ShzVR030Fhyo22Ippan.T_ShzVR030Fhyo2_2Ippan
      m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
      m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table)
      ' The m_syudoResultNumericEditors list is picked from the result editors, so an editor is in
      ' both lists; ShowData and SetData use it to decide whether the Kbn column applies.
      m_syudoResultNumericEditors = GetSyudoResultEditors(m_resultNumericEditors, table)
      ' Starts empty; SetEnabledControl fills it with the editors it clears, and SetData reads it.
      m_disabledNumericEditors = New List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)
  End Sub

  ''' <summary>
  ''' 画面表示処理
  ''' </summary>
  Friend Overrides Sub ShowData()

    Dim Row As ShzVR030Fhyo2_2IppanData.T_ShzVR030Fhyo2_2IppanRow = ShzVR030Fhyo22Ippan.T_ShzVR030Fhyo2_2Ippan(0)
    Dim fieldName As String

    For Each numericEditor As JalnorexResultNumericEditor In m_resultNumericEditors

      ' For example, "txtFhyo2_2Kingaku17A" maps to column "Fhyo2_2Kingaku17A" and its flag column
      ' "Fhyo2_2Kingaku17AKbn"; Replace removes every "txt" in the name.
      fieldName = numericEditor.Name.Replace("txt", "")

      If Not m_syudoResultNumericEditors.Contains(numericEditor) Then

        ' Result editors that are not in m_syudoResultNumericEditors are handed to
        ' m_overWriteControler with the stored value twice and their Kbn flag.
        m_overWriteControler.Add(numericEditor, _
                                 Row(fieldName), _
                                 Row(fieldName), _
                                 Row(String.Format("{0}Kbn", fieldName)))

      Else

        ShzUICommon.SetValue(numericEditor, Row(fieldName))

      End If

    Next

    For Each numericEditor As JalnorexNumericEditor In m_numericEditors
      numericEditor.DBValue = Row(numericEditor.Name.Replace("txt", ""))
    Next

    ' Runs after the values are loaded, so any editor it disables loses the value just shown.
    SetEnabledControl()

  End Sub

  ''' <summary>
  ''' データテーブルへの値セット処理
  ''' </summary>
  Friend Overrides Sub SetData()

    Dim Row As ShzVR030Fhyo2_2IppanData.T_ShzVR030Fhyo2_2IppanRow = ShzVR030Fhyo22Ippan.T_ShzVR030Fhyo2_2Ippan(0)
    Dim fieldName As String

    For Each numericEditor As JalnorexResultNumericEditor In m_resultNumericEditors

      fieldName = numericEditor.Name.Replace("txt", "")

      ' Every result editor's value is stored, but only editors outside
      ' m_syudoResultNumericEditors also store IsOverWrite in the Kbn column.
      Row(fieldName) = DirectCast(numericEditor, JalnorexNumericEditor).DBValue

      If Not m_syudoResultNumericEditors.Contains(numericEditor) Then
        Row(String.Format("{0}Kbn", fieldName)) = numericEditor.IsOverWrite
      End If

    Next

    For Each numericEditor As JalnorexNumericEditor In m_numericEditors
      ' Read-only editors are skipped so their stored value stays, except those cleared by
      ' SetEnabledControl, whose cleared value must reach the row.
      If Not numericEditor.ReadOnly OrElse m_disabledNumericEditors.Contains(numericEditor) Then
        Row(numericEditor.Name.Replace("txt", "")) = numericEditor.DBValue
      End If
    Next

  End Sub

  ''' <summary>
  ''' 判定処理に基づきコントロールの入力可不可を設定します。
  ''' </summary>
  Private Sub SetEnabledControl()

    '5億円超か否か
    Dim CommonLogic As New ShzCommonLogicGW()
    Dim is5okuOver As Boolean
    ' The result, together with the 課税売上割合 rate, picks one of three branches below.
    is5okuOver = CommonLogic.Check5OkuOver(UserContext _
                                         , Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ShinkokushoKbn _
                                         , Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromChukanShinkokuKikan _
                                         , Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToChukanShinkokuKikan _
                                         , Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NFromKazeiKikan _
                                         , Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NToKazeiKikan _
                                         , ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku1F _
                                         , ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku2F)

    '課税売上割合の取得

    Dim nKazeiUriageRate As Decimal
    nKazeiUriageRate = ShzVR030Fhyo21Ippan.T_ShzVR030Fhyo2_1Ippan(0).KazeiUriageRate

    Dim allEditors As List(Of JalnorexNumericEditor)
    allEditors = m_numericEditors.Where(AddressOf IsKingaku16To20Editor).ToList()


    Dim enabledEditors As New List(Of JalnorexNumericEditor) '入力可コントロール
    Dim ddaXEditors As New List(Of JalnorexNumericEditor)  '入力不可コントロール（クリアしない）

    ' Reset on every call so the list holds only this call's disabled editors, which is what
    ' SetData depends on.
    m_disabledNumericEditors.Clear()


    If Not is5okuOver AndAlso nKazeiUriageRate >= 95 Then
      '5億円以下、売上割合が95%以上
      enabledEditors = allEditors.Where(AddressOf IsKingaku16Editor).ToList()
      '一括比例配分方式の場合
    ElseIf Not CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
      enabledEditors = allEditors.Where(AddressOf IsKingaku20Editor).ToList()
      '個別対応方式の場合
    Else
      ddaXEditors = allEditors.Where(AddressOf IsKingaku17Or18Editor).ToList()
      enabledEditors = allEditors.Where(AddressOf IsSpecialKingakuEditor).ToList()
    End If

    For Each editor As JalnorexNumericEditor In allEditors

      If enabledEditors.Contains(editor) Then
        ' Enabled editors get the DDAUnder text state; the ddaXEditors branch below enables them
        ' without it.
        UIUtil.SetEnable(editor, True, UIUtil.TextState.DDAUnder)

      ElseIf ddaXEditors.Contains(editor) Then
        UIUtil.SetEnable(editor, True)

      Else
        ' Clearing before disabling, and recording the editor, lets SetData write the emptied
        ' value even though the editor is read-only.
        editor.Clear()
        UIUtil.SetEnable(editor, False)
        m_disabledNumericEditors.Add(editor)

      End If
    Next

    allEditors = Nothing
    enabledEditors = Nothing
    ddaXEditors = Nothing

  End Sub

  ''' <summary>
  ''' 結果入力コントロールでない場合True
  ''' </summary>
  Private Function IsNotResultEditor(ByVal numericEditor As JalnorexNumericEditor) As Boolean
    ' Checks against the result editor list built in Initialize.
    Return Not m_resultNumericEditors.Contains(numericEditor)
  End Function

  ''' <summary>
  ''' 特定の正規表現を受けた入力コントロールを判定する（関数）
  ''' </summary>
  Private Shared Function IsKingaku16To20Editor(ByVal numericEditor As JalnorexNumericEditor) As Boolean

    ' Accepts 16 to 19 via "1[6-9]", plus 20, each ending in A, B, C or X; "$" rejects names with
    ' extra trailing characters.
    Return Regex.IsMatch(numericEditor.Name, "txtFhyo2_2Kingaku(1[6-9]|20)([A-C]|X)$")

  End Function

  ''' <summary>
  ''' 特定の正規表現を受けた入力コントロールを判定する（関数）
  ''' </summary>
  Private Shared Function IsKingaku16Editor(ByVal numericEditor As JalnorexNumericEditor) As Boolean

    Return Regex.IsMatch(numericEditor.Name, "txtFhyo2_2Kingaku16([A-C]|X)$")

  End Function

  ''' <summary>
  ''' 特定の正規表現を受けた入力コントロールを判定する（関数）
  ''' </summary>
  Private Shared Function IsKingaku20Editor(ByVal numericEditor As JalnorexNumericEditor) As Boolean

    Return Regex.IsMatch(numericEditor.Name, "txtFhyo2_2Kingaku20([A-C]|X)$")

  End Function

  ''' <summary>
  ''' 特定の正規表現を受けた入力コントロールを判定する（関数）
  ''' </summary>
  Private Shared Function IsKingaku17Or18Editor(ByVal numericEditor As JalnorexNumericEditor) As Boolean

    Return Regex.IsMatch(numericEditor.Name, "txtFhyo2_2Kingaku(17|18)[A-C]$")

  End Function

  ''' <summary>
  ''' 特定の正規表現を受けた入力コントロールを判定する（関数）
  ''' </summary>
  Private Shared Function IsSpecialKingakuEditor(ByVal numericEditor As JalnorexNumericEditor) As Boolean

    If Regex.IsMatch(numericEditor.Name, "txtFhyo2_2Kingaku(17|18)X$") OrElse
       Regex.IsMatch(numericEditor.Name, "txtFhyo2_2Kingaku19([A-C]|X)$") Then
      Return True
    End If

    Return False

  End Function

End Class
