' Shared base for tree-hosted tax-form pages, offering helpers that derived pages call while
' loading, saving and checking. Each PageCheck function runs a ShzUICommon sales check on the
' form's CommonDS tables; when the user confirms the alert, it rewrites NKoujoZeigakuCalc in row 0
' of that table and refreshes the matching first-page form found by a recursive search under
' ParentForm. Load and save helpers map each editor to a DataRow column by removing "txt" from its
' name, and result editors also use a companion "<name>Kbn" column. What the ShowData overloads
' read, the SetData overloads write back, and overloads that take a disabled list skip those
' controls in both directions. State helpers pair UIUtil.SetEnable with SetFormat, so the editable
' and read-only states also differ in how zero is displayed.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Infragistics.Win.UltraWinTree

''' <summary>
''' 消費税申告書(一般用)付表2が配下にあるフォームの基底クラス
''' </summary>
''' <remarks></remarks>
Public Class frmShz8PerTreePageBase
    Inherits frmShzTreePageBase

#Region "定数・変数"

    ''' <summary>
    ''' JalnorexNumericEditorの状態
    ''' </summary>
    ''' <remarks></remarks>
    Protected Enum NumericEditorState As Integer
        ''' <summary>
        ''' Input and ReadOnly are the only distinct values; Enabled and Disabled are aliases that
        ''' share 1 and 2, so SetNumericEditorState treats Enabled exactly as Input and Disabled
        ''' exactly as ReadOnly.
        ''' </summary>
        Input = 1
        [ReadOnly] = 2
        Enabled = Input
        Disabled = [ReadOnly]
    End Enum

#End Region

#Region "コンストラクタ"

#End Region

#Region "継承したメソッド"

#End Region

#Region "フォームロード・アンロード"

#End Region

#Region "Button関連"

#End Region

#Region "Selected関連"

#End Region

#Region "TextChanged関連"

#End Region

#Region "LostFocus関連"

#End Region

#Region "CheckedChanged関連"

#End Region

#Region "KeyDown関連"

#End Region

#Region "GotFocus関連"

#End Region

#Region "NotifyEventHandler関連（他フォーム通知）"

#End Region

#Region "チェック処理に共通するメソッド"

#End Region

#Region "PageCheck関連"
    ''' <summary>
    ''' 【共通】付表2の課税売上高チェック（消費税申告書(一般用)付表2が判定帳票の場合に使用）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function PageCheckFuhyo2Fuhyo22() As Boolean
        'エラーコードの設定
        Dim errCode As String
        ' 95%、5億の判定を行う
        Dim result As String = ShzUICommon.Check8PerKazeiUriage(Me.UserContext, _
                                                                CommonDS.ShzBaseData, _
                                                                CommonDS.Shz8perShinkokushoIppan, _
                                                                CommonDS.Shz8perFhyo2Ippan, _
                                                                CommonDS.Shz8perFhyo22Ippan)
        ' "0" means the check raised nothing, and the function then returns False at its end
        ' without showing any message or changing data.
        If result.Equals("0") = False Then
            ' アラート出力
            If result.Equals("1") Then
                ' Result "1" and result "2" each pick a message key; the same pairing recurs in
                ' every PageCheck variant below.
                errCode = "Shz_Con_5OkuOver"
            ElseIf result.Equals("2") Then
                errCode = "Shz_Con_95PerUnder"
            End If
            ' The name built from the client record is passed to ShowMessage together with
            ' "Keisan" and the chosen key.
            Dim shirekojoAnbunKbn As String = ShzUICommon.GetShirekojoAnbunKbnName(CommonDS.ShzKomonsakiInfoData)
            ' Only a Yes answer changes data; any other answer falls through to Return True with
            ' the datasets untouched.
            If UIUtil.ShowMessage(Me.UserContext, errCode, _
                                  "Keisan", shirekojoAnbunKbn, "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                ' Reads row 0 of the client table, so that table must hold at least one row; a
                ' False flag selects "2" and a True flag selects "1".
                If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
                    CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0).NKoujoZeigakuCalc = "2"
                Else
                    CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0).NKoujoZeigakuCalc = "1"
                End If
                ' The first 8% first-page form found in the parent form's control tree is
                ' refreshed so that it shows the NKoujoZeigakuCalc just written; if none is found,
                ' the refresh is skipped.
                Dim part8Per As frmShz8PerShinkokushoIppan = Get8PerShinkokushoIppan(Me.ParentForm)
                If part8Per IsNot Nothing Then
                    part8Per.ShowData()
                    part8Per = Nothing
                End If
                ' After a confirmed change the function returns False, the same value as the
                ' no-alert case, so True comes only from a raised alert that the user did not
                ' confirm.
                Return False
            End If
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' 【共通】付表2の課税売上高チェック（V272の消費税申告書(一般用)付表2が判定帳票の場合に使用）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function PageCheckV272Fuhyo2Fuhyo22() As Boolean
        'エラーコードの設定
        Dim errCode As String
        ' 95%、5億の判定を行う
        Dim result As String = ShzUICommon.CheckV272KazeiUriage(Me.UserContext, _
                                                                CommonDS.ShzBaseData, _
                                                                CommonDS.ShzV272ShinkokushoIppan, _
                                                                CommonDS.ShzV272Fhyo2Ippan, _
                                                                CommonDS.ShzV272Fhyo22Ippan)
        ' Same flow as PageCheckFuhyo2Fuhyo22, but the check, the NKoujoZeigakuCalc write and the
        ' refresh all use the V272 tables and the V272 first-page form.
        If result.Equals("0") = False Then
            ' アラート出力
            If result.Equals("1") Then
                errCode = "Shz_Con_5OkuOver"
            ElseIf result.Equals("2") Then
                errCode = "Shz_Con_95PerUnder"
            End If
            Dim shirekojoAnbunKbn As String = ShzUICommon.GetShirekojoAnbunKbnName(CommonDS.ShzKomonsakiInfoData)
            If UIUtil.ShowMessage(Me.UserContext, errCode, _
                                  "Keisan", shirekojoAnbunKbn, "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
                    CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NKoujoZeigakuCalc = "2"
                Else
                    CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).NKoujoZeigakuCalc = "1"
                End If
                Dim partV272 As frmShzV272ShinkokushoIppan = GetV272ShinkokushoIppan(Me.ParentForm)
                If partV272 IsNot Nothing Then
                    partV272.ShowData()
                    partV272 = Nothing
                End If
                Return False
            End If
            ' True only when the check returned a non-"0" result and the user answered something
            ' other than Yes.
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' 【共通】10%、付表2-1の課税売上高チェック（消費税申告書(一般用)が判定帳票の場合に使用）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function PageCheck10PerFhyo21() As Boolean
        'エラーコードの設定
        Dim errCode As String

        ' 95%、5億の判定を行う
        Dim result As String = ShzUICommon.Check10PerKazeiUriage(Me.UserContext, _
                                                                 CommonDS.Shz10PerShinkokushoIppan, _
                                                                 CommonDS.Shz10PerFhyo2_1Ippan)
        ' Unlike the 8% and V272 variants, this check is given only the 10% return table and the
        ' 2-1 table, with no ShzBaseData.
        If result.Equals("0") = False Then
            ' アラート出力
            If result.Equals("1") Then
                errCode = "Shz_Con_5OkuOver"
            ElseIf result.Equals("2") Then
                errCode = "Shz_Con_95PerUnder"
            End If
            Dim shirekojoAnbunKbn As String = ShzUICommon.GetShirekojoAnbunKbnName(CommonDS.ShzKomonsakiInfoData)
            If UIUtil.ShowMessage(Me.UserContext, errCode, _
                                  "Keisan", shirekojoAnbunKbn, "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
                    ' Row 0 of the 10% return table must exist; the flag mapping ("2" when False,
                    ' "1" when True) matches the other variants.
                    CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NKoujoZeigakuCalc = "2"
                Else
                    CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NKoujoZeigakuCalc = "1"
                End If
                ' Refreshes the 10% first-page form found under ParentForm, if any.
                Dim part10Per As frmShz10PerShinkokushoIppan = Get10PerShinkokushoIppan(Me.ParentForm)
                If part10Per IsNot Nothing Then
                    part10Per.ShowData()
                    part10Per = Nothing
                End If
                Return False
            End If
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' 【共通】付表2-1・付表2-3の課税売上高チェック（VR030の付表2が判定帳票の場合に使用）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function PageCheckVR030Fhyo2() As Boolean
        'エラーコードの設定
        Dim errCode As String

        ' 95%、5億の判定を行う
        Dim result As String = ShzUICommon.CheckVR030KazeiUriage(Me.UserContext, _
                                                                 CommonDS.ShzBaseData, _
                                                                 CommonDS.Shz10PerShinkokushoIppan, _
                                                                 CommonDS.ShzVR030Fhyo2_1Ippan, _
                                                                 CommonDS.ShzVR030Fhyo2_3Ippan)
        ' The check reads the VR030 2-1 and 2-3 tables, but a confirmed alert writes to the 10%
        ' return table and refreshes the 10% first page, not a VR030 table or form.
        If result.Equals("0") = False Then
            ' アラート出力
            If result.Equals("1") Then
                errCode = "Shz_Con_5OkuOver"
            ElseIf result.Equals("2") Then
                errCode = "Shz_Con_95PerUnder"
            End If
            Dim shirekojoAnbunKbn As String = ShzUICommon.GetShirekojoAnbunKbnName(CommonDS.ShzKomonsakiInfoData)
            If UIUtil.ShowMessage(Me.UserContext, errCode, _
                                  "Keisan", shirekojoAnbunKbn, "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
                    ' Same target row and flag mapping as PageCheck10PerFhyo21, so the two checks
                    ' write to the same field.
                    CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NKoujoZeigakuCalc = "2"
                Else
                    CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).NKoujoZeigakuCalc = "1"
                End If
                Dim part10Per As frmShz10PerShinkokushoIppan = Get10PerShinkokushoIppan(Me.ParentForm)
                If part10Per IsNot Nothing Then
                    part10Per.ShowData()
                    part10Per = Nothing
                End If
                Return False
            End If
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' 【共通】付表2-1・付表2-3の課税売上高チェック（VR051の付表2が判定帳票の場合に使用）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function PageCheckVR051Fhyo2() As Boolean
        'エラーコードの設定
        Dim errCode As String

        ' 95%、5億の判定を行う
        Dim result As String = ShzUICommon.CheckVR051KazeiUriage(Me.UserContext, _
                                                                 CommonDS.ShzBaseData, _
                                                                 CommonDS.ShzVR051ShinkokushoIppan, _
                                                                 CommonDS.ShzVR051Fhyo2_1Ippan, _
                                                                 CommonDS.ShzVR051Fhyo2_3Ippan)
        ' The VR051 variant keeps everything within VR051: it checks the VR051 tables, writes to
        ' the VR051 return table and refreshes the VR051 first-page form.
        If result.Equals("0") = False Then
            ' アラート出力
            If result.Equals("1") Then
                errCode = "Shz_Con_5OkuOver"
            ElseIf result.Equals("2") Then
                errCode = "Shz_Con_95PerUnder"
            End If
            Dim shirekojoAnbunKbn As String = ShzUICommon.GetShirekojoAnbunKbnName(CommonDS.ShzKomonsakiInfoData)
            If UIUtil.ShowMessage(Me.UserContext, errCode, _
                                  "Keisan", shirekojoAnbunKbn, "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
                    ' Row 0 of the VR051 return table must exist; a False flag writes "2",
                    ' otherwise "1".
                    CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NKoujoZeigakuCalc = "2"
                Else
                    CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).NKoujoZeigakuCalc = "1"
                End If
                ' The finder returns Nothing when no VR051 first page is in the tree, and then
                ' only the data row changes.
                Dim partVR051 As frmShzVR051ShinkokushoIppan = GetShzVR051ShinkokushoIppan(Me.ParentForm)
                If partVR051 IsNot Nothing Then
                    partVR051.ShowData()
                    partVR051 = Nothing
                End If
                Return False
            End If
            Return True
        End If
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Input-mode format (isShudo True): the digit pattern has no trailing "0" and Zero is empty,
    ''' so a zero value displays blank; read-only mode ends the pattern in "0" and sets Zero to "0",
    ''' so zero displays as "0". Null displays empty in both modes.
    ''' </summary>
    Protected Sub SetFormat(numericEditor As JalnorexNumericEditor, isShudo As Boolean)
        If isShudo Then
            ' DisplayFormat and Format get identical settings in each branch; the pattern has 14
            ' digit placeholders.
            numericEditor.DisplayFormat.Digit = "##,###,###,###,###"
            numericEditor.DisplayFormat.Zero = String.Empty
            numericEditor.DisplayFormat.Null = String.Empty
            numericEditor.Format.Digit = "##,###,###,###,###"
            numericEditor.Format.Zero = String.Empty
            numericEditor.Format.Null = String.Empty
        Else
            numericEditor.DisplayFormat.Digit = "##,###,###,###,##0"
            numericEditor.DisplayFormat.Zero = "0"
            numericEditor.DisplayFormat.Null = ""
            numericEditor.Format.Digit = "##,###,###,###,##0"
            numericEditor.Format.Zero = "0"
            numericEditor.Format.Null = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as SetFormat with a shorter pattern of 11 digit placeholders instead of 14.
    ''' </summary>
    Protected Sub SetFormat2(numericEditor As JalnorexNumericEditor, isShudo As Boolean)
        If isShudo Then
            numericEditor.DisplayFormat.Digit = "##,###,###,###"
            numericEditor.DisplayFormat.Zero = String.Empty
            numericEditor.DisplayFormat.Null = String.Empty
            numericEditor.Format.Digit = "##,###,###,###"
            numericEditor.Format.Zero = String.Empty
            numericEditor.Format.Null = String.Empty
        Else
            numericEditor.DisplayFormat.Digit = "##,###,###,##0"
            numericEditor.DisplayFormat.Zero = "0"
            numericEditor.DisplayFormat.Null = ""
            numericEditor.Format.Digit = "##,###,###,##0"
            numericEditor.Format.Zero = "0"
            numericEditor.Format.Null = ""
        End If
    End Sub

#Region "クラス内部で使われるメソッド"

    ''' <summary>
    ''' 課税売上高チェックでエラーとなるかを返す関数
    ''' </summary>
    ''' <param name="commonDs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function Is8PerKojoCalcError(ByVal commonDs As ShzCommonResultData) As Boolean
        ' Starting from String.Empty lets the later test tell "a known error code was chosen"
        ' apart from "no error".
        Dim errCode As String = String.Empty
        ' Checks the dataset passed in rather than the form's own CommonDS, so a caller can test
        ' data that is not on screen.
        Dim result As String = ShzUICommon.Check8PerKazeiUriage(Me.UserContext, _
                                                                commonDs.ShzBaseData, _
                                                                commonDs.Shz8perShinkokushoIppan, _
                                                                commonDs.Shz8perFhyo2Ippan, _
                                                                commonDs.Shz8perFhyo22Ippan)

        ' These keys differ from the Shz_Con_ keys used by PageCheckFuhyo2Fuhyo22 and are shown
        ' with no extra parameters and no Yes/No branch.
        If result = "1" Then
            errCode = "Shz_Err_5OkuOver"
        ElseIf result = "2" Then
            errCode = "Shz_Err_95PerUnder"
        End If

        ' Any result other than "1" or "2", including "0", leaves errCode empty and yields False.
        If errCode.Equals(String.Empty) = False Then
            ' 警告メッセージ表示
            UIUtil.ShowMessage(Me.UserContext, errCode, "", "", "", "", "", "")
            ' True only means a warning was shown; no table value is changed here.
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 中間納付額等を設定するEssamNumericEditorの状態を変えるメソッド。
    ''' </summary>
    ''' <param name="targetControl">JalnorexNumericEditor</param>
    ''' <param name="state">状態</param>
    ''' <remarks></remarks>
    Protected Sub SetNumericEditorState(targetControl As JalnorexNumericEditor, state As NumericEditorState)
        ' Both branches keep the control enabled (True) and only switch between editable and
        ' read-only; a value outside the two distinct enum values changes nothing.
        If state = NumericEditorState.Input Then
            UIUtil.SetEnable(targetControl, True, UIUtil.TextState.Input)
            ' Editable fields hide zero and read-only fields show "0", through the isShudo flag of
            ' SetFormat.
            SetFormat(targetControl, True)
        ElseIf state = NumericEditorState.ReadOnly Then
            UIUtil.SetEnable(targetControl, True, UIUtil.TextState.ReadOnly)
            SetFormat(targetControl, False)
        End If
    End Sub

    ''' <summary>
    ''' 中間納付額等を設定するEssamNumericEditor群の状態を変えるメソッド。
    ''' </summary>
    ''' <param name="targetControls">JalnorexNumericEditor</param>
    ''' <param name="state">状態</param>
    ''' <remarks></remarks>
    Protected Sub SetNumericEditorState(targetControls() As JalnorexNumericEditor, state As NumericEditorState)
        ' Applies the single-control overload to each editor in order; an empty array does
        ' nothing.
        For Each ctr As JalnorexNumericEditor In targetControls
            SetNumericEditorState(ctr, state)
        Next ctr
    End Sub

    ''' <summary>
    ''' DataRowからDBのデータを読み込み、コントロールへと反映させるメソッド。
    ''' JalnorexNumericEditor向け。
    ''' </summary>
    ''' <param name="sourceDataRow"></param>
    ''' <param name="targetControls"></param>
    ''' <remarks></remarks>
    Protected Sub ShowDataToJalnorexNumericEditor(sourceDataRow As DataRow, targetControls() As JalnorexNumericEditor)
        For Each ctr As JalnorexNumericEditor In targetControls
            ' The column name is the control name with every "txt" removed, e.g. "txtUriage" reads
            ' column "Uriage"; the match is case-sensitive, and a missing column makes the DataRow
            ' indexer throw.
            ctr.DBValue = sourceDataRow(ctr.Name.Replace("txt", String.Empty))
        Next ctr
    End Sub

    ''' <summary>
    ''' DataRowからDBのデータを読み込み、コントロールへと反映させるメソッド。
    ''' JalnorexNumericEditor向け。
    ''' </summary>
    ''' <param name="sourceDataRow"></param>
    ''' <param name="targetControls"></param>
    ''' <param name="disabledControls"></param>
    ''' <remarks></remarks>
    Protected Sub ShowDataToJalnorexNumericEditor(sourceDataRow As DataRow, targetControls() As JalnorexNumericEditor, disabledControls() As Control)

        ' 処理は本体と同じ
        For Each ctr As JalnorexNumericEditor In targetControls
            ' Controls in the disabled list keep whatever value they already display, which pairs
            ' with the SetData overload that also skips them.
            If disabledControls.Contains(ctr) = False Then
                ctr.DBValue = sourceDataRow(ctr.Name.Replace("txt", String.Empty))
            End If
        Next ctr

    End Sub


    ''' <summary>
    ''' ページ上の入力欄のうち、型が T（派生型は含めません）で、名前から "txt" を除いた名前が table の列であるものを返します。
    ''' </summary>
    Protected Function GetBoundEditors(Of T As Control)(ByVal table As DataTable) As T()
        ' Starts the recursive walk at the page itself and collects matches in Controls order.
        Dim result As New List(Of T)
        AddBoundEditors(Me, table, result)
        Return result.ToArray()
    End Function

    Private Shared Sub AddBoundEditors(Of T As Control)(ByVal parent As Control, ByVal table As DataTable, ByVal result As List(Of T))
        For Each ctl As Control In parent.Controls
            ' Exact type comparison via GetType Is GetType(T); the name-to-column rule is the same
            ' "txt" removal used by the ShowData and SetData helpers.
            If ctl.GetType() Is GetType(T) AndAlso table.Columns.Contains(ctl.Name.Replace("txt", String.Empty)) Then
                result.Add(DirectCast(ctl, T))
            End If
            ' Recursion continues into every control, including ones that just matched, so editors
            ' nested at any depth are found.
            AddBoundEditors(ctl, table, result)
        Next
    End Sub

    ''' <summary>
    ''' 計算結果欄のうち、上書きの区分列（列名 & "Kbn"）のないもの（手入力の結果欄）を返します。
    ''' </summary>
    Protected Shared Function GetSyudoResultEditors(ByVal editors As JalnorexResultNumericEditor(), ByVal table As DataTable) As List(Of JalnorexResultNumericEditor)
        ' Keeps editors whose column has no "Kbn" partner, e.g. "txtZeigaku" is kept unless the
        ' table has a "ZeigakuKbn" column.
        Dim result As New List(Of JalnorexResultNumericEditor)
        For Each editor As JalnorexResultNumericEditor In editors
            If Not table.Columns.Contains(editor.Name.Replace("txt", String.Empty) & "Kbn") Then result.Add(editor)
        Next
        Return result
    End Function

    ''' <summary>
    ''' DataRowからDBのデータを読み込み、コントロールへと反映させるメソッド。
    ''' JalnorexResultNumericEditor向け。
    ''' </summary>
    ''' <param name="sourceDataRow"></param>
    ''' <param name="targetControls"></param>
    ''' <remarks></remarks>
    Protected Sub ShowDataToJalnorexResultNumericEditor(sourceDataRow As DataRow, targetControls() As JalnorexResultNumericEditor, overWriteControler As ShzOverWriteControler)
        ' Unlike the plain editors, each result editor is registered with overWriteControler
        ' rather than assigned directly, so the table must also hold a "<name>Kbn" column for each
        ' one.
        Dim ctrName As String
        For Each ctr As JalnorexResultNumericEditor In targetControls
            ctrName = ctr.Name.Replace("txt", String.Empty)
            ' The same column value is passed for both value arguments, and the "<name>Kbn" column
            ' supplies the overwrite flag that SetDataFromJalnorexResultNumericEditor writes back.
            overWriteControler.Add(ctr, _
                                   sourceDataRow(ctrName), _
                                   sourceDataRow(ctrName), _
                                   sourceDataRow(String.Format("{0}Kbn", ctrName)))
        Next ctr
    End Sub

    ''' <summary>
    ''' Controls in the disabled list are never registered with overWriteControler, so they receive
    ''' neither a value nor an overwrite flag.
    ''' </summary>
    Protected Sub ShowDataToJalnorexResultNumericEditor(sourceDataRow As DataRow, targetControls() As JalnorexResultNumericEditor, disabledControls() As Control, overWriteControler As ShzOverWriteControler)
        Dim ctrName As String

        ' 処理は本体と同じ
        For Each ctr As JalnorexResultNumericEditor In targetControls
            If disabledControls.Contains(ctr) = False Then
                ctrName = ctr.Name.Replace("txt", String.Empty)
                overWriteControler.Add(ctr, _
                                   sourceDataRow(ctrName), _
                                   sourceDataRow(ctrName), _
                                   sourceDataRow(String.Format("{0}Kbn", ctrName)))
            End If
        Next ctr

    End Sub


    ''' <summary>
    ''' DataRowからDBのデータを読み込み、コントロールへと反映させるメソッド。
    ''' JalnorexTextEditor向け。
    ''' </summary>
    ''' <param name="sourceDataRow"></param>
    ''' <param name="targetControls"></param>
    ''' <remarks></remarks>
    Protected Sub ShowDataToJalnorexTextEditor(sourceDataRow As DataRow, targetControls() As JalnorexTextEditor)
        For Each ctr As JalnorexTextEditor In targetControls
            ctr.DBValue = sourceDataRow(ctr.Name.Replace("txt", String.Empty))
        Next ctr
    End Sub

    ''' <summary>
    ''' コントロール群の値を、DataRowへ反映させるメソッド。
    ''' JalnorexNumericEditor向け。
    ''' </summary>
    ''' <param name="targetDataRow"></param>
    ''' <param name="targetControls"></param>
    ''' <remarks></remarks>
    Protected Sub SetDataFromJalnorexNumericEditor(targetDataRow As DataRow, targetControls() As JalnorexNumericEditor)
        ' Only editable controls are written back; a read-only editor leaves its column unchanged
        ' in the row.
        For Each ctr As JalnorexNumericEditor In targetControls
            If ctr.ReadOnly = False Then
                targetDataRow(ctr.Name.Replace("txt", String.Empty)) = ctr.DBValue
            End If
        Next ctr
    End Sub


    ''' <summary>
    ''' コントロール群の値を、DataRowへ反映させるメソッド。
    ''' JalnorexNumericEditor向け。
    ''' </summary>
    ''' <param name="targetDataRow"></param>
    ''' <param name="targetControls"></param>
    ''' <param name="disabledControls"></param>
    ''' <remarks></remarks>
    Protected Sub SetDataFromJalnorexNumericEditor(targetDataRow As DataRow, targetControls() As JalnorexNumericEditor, disabledControls() As Control)
        ' Same rules as the two-argument overload, plus a skip for listed disabled controls.
        Dim ctrName As String = String.Empty
        ' 処理は本体と同じ
        For Each ctr As JalnorexNumericEditor In targetControls
            ctrName = ctr.Name.Replace("txt", String.Empty)
            ' Disabled controls are skipped before the read-only test, so their columns keep their
            ' current row values.
            If disabledControls.Contains(ctr) = True Then
                Continue For
            Else
                If ctr.ReadOnly = False Then
                    targetDataRow(ctrName) = ctr.DBValue
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' コントロール群の値を、DataRowへ反映させるメソッド。
    ''' JalnorexResultNumericEditor向け。
    ''' </summary>
    ''' <param name="targetDataRow"></param>
    ''' <param name="targetControls"></param>
    ''' <remarks></remarks>
    Protected Sub SetDataFromJalnorexResultNumericEditor(targetDataRow As DataRow, targetControls() As JalnorexResultNumericEditor)
        Dim ctrName As String
        For Each ctr As JalnorexResultNumericEditor In targetControls
            ctrName = ctr.Name.Replace("txt", String.Empty)
            ' The value is saved only when the editor is editable, but the "<name>Kbn" flag below
            ' is saved in every case, so a read-only result editor still records IsOverWrite.
            If ctr.ReadOnly = False Then
                ' The cast selects the JalnorexNumericEditor DBValue member of the result editor.
                targetDataRow(ctrName) = CType(ctr, JalnorexNumericEditor).DBValue

            End If
            targetDataRow(String.Format("{0}Kbn", ctrName)) = ctr.IsOverWrite
        Next ctr
    End Sub

    ''' <summary>
    ''' Unlike the other disabled-aware SetData overloads, a disabled result editor still changes
    ''' the row: its overwrite flag is cleared.
    ''' </summary>
    Protected Sub SetDataFromJalnorexResultNumericEditor(targetDataRow As DataRow, targetControls() As JalnorexResultNumericEditor, disabledControls() As Control)

        Dim ctrName As String = String.Empty
        Dim isOverWriteName As String = String.Empty

        ' 処理は本体と同じ
        For Each ctr As JalnorexResultNumericEditor In targetControls
            ctrName = ctr.Name.Replace("txt", String.Empty)
            isOverWriteName = String.Format("{0}Kbn", ctrName)

            If disabledControls.Contains(ctr) = True Then

                ' Forces the "<name>Kbn" column to False while the value column keeps its current
                ' content.
                targetDataRow(isOverWriteName) = False
                Continue For
            Else
                If ctr.ReadOnly = False Then
                    targetDataRow(ctrName) = CType(ctr, JalnorexNumericEditor).DBValue
                End If
                ' For enabled controls the flag follows IsOverWrite whether or not the value
                ' itself was written.
                targetDataRow(isOverWriteName) = ctr.IsOverWrite
            End If
        Next

    End Sub

    ''' <summary>
    ''' コントロール群の値を、DataRowへ反映させるメソッド。
    ''' JalnorexTextEditor向け。
    ''' </summary>
    ''' <param name="targetDataRow"></param>
    ''' <param name="targetControls"></param>
    ''' <remarks></remarks>
    Protected Sub SetDataFromJalnorexTextEditor(targetDataRow As DataRow, targetControls() As JalnorexTextEditor)
        For Each ctr As JalnorexTextEditor In targetControls
            ' Only editable text editors are written; the name-to-column rule is the usual "txt"
            ' removal.
            If ctr.ReadOnly = False Then
                targetDataRow(ctr.Name.Replace("txt", String.Empty)) = ctr.DBValue
            End If
        Next ctr
    End Sub

    ''' <summary>
    ''' 択一グループ制御時、JalnorexCheckEditorの挙動を制御するメソッド。
    ''' </summary>
    ''' <param name="takuitsuGroupControls"></param>
    ''' <param name="targetCheckedControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function CheckEditorCheckedChangeAsRadioButton(takuitsuGroupControls() As JalnorexCheckEditor, targetCheckedControl As Object) As Boolean
        ' Stays False when the target is unchecked or is the only member of the group.
        Dim isChanged As Boolean = False
        Dim targetCtl As JalnorexCheckEditor = Nothing
        ' targetCheckedControl must be a JalnorexCheckEditor, and any other type throws
        ' InvalidCastException.
        targetCtl = CType(targetCheckedControl, JalnorexCheckEditor)

        ' Only a check (not an uncheck) touches the group; the radio-button behaviour therefore
        ' never leaves the group with two checked members through this path.
        If targetCtl.Checked = True Then
            For Each ctr As JalnorexCheckEditor In takuitsuGroupControls
                If (ctr Is targetCtl) = False Then
                    ' isChanged becomes True for every other member, even one that was already
                    ' unchecked, so True means "other members exist", not "a value actually
                    ' flipped"; a target outside the group unchecks every member.
                    ctr.Checked = False
                    isChanged = True
                End If
            Next ctr
        End If
        Return isChanged


    End Function

    ''' <summary>
    ''' 選択されたのが「法人か」を返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>ただし、選択されていない可能性は考慮されていない</remarks>
    Protected Function IsHojinKomonsaki() As Boolean
        ' IsHojinKomonsaki and IsKojinKomonsaki are exact complements of m_HojinKojinKbn: True
        ' reads as Kojin, False as Hojin.
        Return Not m_HojinKojinKbn
    End Function

    ''' <summary>
    ''' 選択されたのが「個人か」を返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>ただし、選択されていない可能性は考慮されていない</remarks>
    Protected Function IsKojinKomonsaki() As Boolean
        Return m_HojinKojinKbn
    End Function

    ''' <summary>
    ''' 「金額項目」コントロール(JalnorexResultNumericEditor)に対し、使用可・不可・上書き可の
    ''' しきい値を一括設定するためのメソッド。
    ''' </summary>
    ''' <param name="targetResultNumericEditor">設定対象項目</param>
    ''' <param name="inputState">設定状態</param>
    ''' <remarks></remarks>
    Protected Sub SetResultNumericEditorTextState(targetResultNumericEditor As JalnorexResultNumericEditor, inputState As UIUtil.TextState)
        ' Only Input counts as hand-entered for formatting; every other state gets the
        ' zero-showing format of SetFormat.
        Dim isShudo As Boolean = inputState = UIUtil.TextState.Input
        UIUtil.SetResultTextState(targetResultNumericEditor, inputState)
        SetFormat(targetResultNumericEditor, isShudo)
    End Sub

    ''' <summary>
    ''' 「金額項目」コントロール(JalnorexResultNumericEditor)に対し、使用可・不可・上書き可の
    ''' しきい値を一括設定するためのメソッド。
    ''' </summary>
    ''' <param name="targetResultNumericEditor">設定対象項目</param>
    ''' <param name="isEnabled">使用可能に設定</param>
    ''' <remarks></remarks>
    Protected Sub SetResultNumericEditorEnable(targetResultNumericEditor As JalnorexResultNumericEditor, isEnabled As Boolean, Optional isOverWrite As Boolean = False)
        ' Calc is the state used both when disabling and when enabling without overwrite.
        Dim overWriteState As UIUtil.TextState = UIUtil.TextState.Calc
        If isEnabled = False Then
            ' Disabling clears the value first, and isOverWrite is ignored in that case.
            targetResultNumericEditor.Clear()
        Else
            If isOverWrite = True Then
                overWriteState = UIUtil.TextState.OverWrite
            End If
        End If
        ' UseOverWrite follows isEnabled, so a disabled editor never allows overwrite.
        targetResultNumericEditor.UseOverWrite = isEnabled

        UIUtil.SetEnable(targetResultNumericEditor, isEnabled, overWriteState)
    End Sub

    ''' <summary>
    ''' 「金額項目」コントロール(JalnorexNumericEditor)に対し、使用可・不可・読み取り専用の
    ''' しきい値を一括設定するためのメソッド。
    ''' </summary>
    ''' <param name="targetResultNumericEditor"></param>
    ''' <param name="isEnabled"></param>
    ''' <param name="isReadOnly"></param>
    ''' <remarks></remarks>
    Protected Sub SetNumericEditorEnable(targetResultNumericEditor As JalnorexNumericEditor, isEnabled As Boolean, Optional isReadOnly As Boolean = False)
        ' Clearing happens only when disabling; an enabled editor keeps its value.
        If isEnabled = False Then
            targetResultNumericEditor.Clear()
        End If

        '' 使用可と読み取り専用を同時に設定するケースがあるため、2回に分けてチェックする
        If isEnabled = True AndAlso isReadOnly = True Then
            ' Enabled plus read-only is the only combination that uses the ReadOnly state.
            UIUtil.SetEnable(targetResultNumericEditor, isEnabled, UIUtil.TextState.ReadOnly)
            Return
        Else
            ' Also reached when isEnabled is False: the editor is then disabled with the Input
            ' state and isReadOnly is ignored; the display format is not changed here, unlike
            ' SetNumericEditorState.
            UIUtil.SetEnable(targetResultNumericEditor, isEnabled, UIUtil.TextState.Input)
            Return
        End If

    End Sub

    ''' <summary>
    ''' 事業年度内の日付かどうかを判定する
    ''' </summary>
    ''' <param name="target">判定対象の日付</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function IsJigyoNendoDate(target As DateTime) As Boolean
        ' Both bounds are inclusive and compare full DateTime values including time, e.g. a target
        ' equal to FromJigyoNendo returns True, and one tick before returns False.
        Dim result As Boolean = False
        ' 事業年度開始日 <= 対象の日付 である場合、真とする
        If UserContext.Komonsaki.FromJigyoNendo <= target Then
            ' 対象の日付 <= 事業年度終了日 である場合、真とする
            If target <= UserContext.Komonsaki.ToJigyoNendo Then
                result = True
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' 想定期間内の日付かどうかを判定する
    ''' </summary>
    ''' <param name="target">対象の日付</param>
    ''' <param name="fromDate">期間開始日</param>
    ''' <param name="toDate">期間終了日</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function IsInRange(target As DateTime, fromDate As DateTime, toDate As DateTime) As Boolean
        ' 期間開始日、期間終了日にかけて、逆転している場合はException
        Dim result As Boolean = False
        ' Reversed bounds throw before any comparison; equal bounds are allowed and match only
        ' that exact instant.
        If toDate < fromDate Then
            Throw New ArgumentException("範囲指定が不適切です。fromDate ≦ toDate となるように指定してください。")
        End If

        ' 期間開始日 <= 対象の日付 である場合、真とする
        If fromDate <= target Then
            ' 対象の日付 <= 期間終了日 である場合、真とする
            If target <= toDate Then
                ' Inclusive at both ends: with a range from the 1st to the 31st, a target of the
                ' 31st at the same time of day as toDate returns True.
                result = True
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' TreeControlを再帰的に検索し、8%申告書1頁にあたるインスタンスを返す
    ''' </summary>
    ''' <param name="tc">検索対象のControlオブジェクト</param>
    ''' <remarks></remarks>
    Private Function Get8PerShinkokushoIppan(tc As Control) As frmShz8PerShinkokushoIppan
        ' The four finders below share one shape: check each child's type first, then search that
        ' child's subtree, and return the first match in Controls order.
        Dim ctr As Control
        Dim temp As frmShz8PerShinkokushoIppan

        ' 一般処理
        For Each ctr In tc.Controls
            If TypeOf ctr Is frmShz8PerShinkokushoIppan Then
                Return DirectCast(ctr, frmShz8PerShinkokushoIppan)
            End If
            ' Depth-first: a match deep inside an earlier child wins over a direct child that
            ' comes later.
            temp = Get8PerShinkokushoIppan(ctr)
            If temp IsNot Nothing Then
                Return temp
            End If
        Next
        ' Nothing means no instance anywhere in the subtree; PageCheckFuhyo2Fuhyo22 then skips its
        ' refresh.
        Return Nothing
    End Function

    ''' <summary>
    ''' TreeControlを再帰的に検索し、V272申告書1頁にあたるインスタンスを返す
    ''' </summary>
    ''' <param name="tc">検索対象のControlオブジェクト</param>
    ''' <remarks></remarks>
    Private Function GetV272ShinkokushoIppan(tc As Control) As frmShzV272ShinkokushoIppan
        ' Same search as Get8PerShinkokushoIppan for the V272 first-page form, used by
        ' PageCheckV272Fuhyo2Fuhyo22.
        Dim ctr As Control
        Dim temp As frmShzV272ShinkokushoIppan

        ' 一般処理
        For Each ctr In tc.Controls
            If TypeOf ctr Is frmShzV272ShinkokushoIppan Then
                Return DirectCast(ctr, frmShzV272ShinkokushoIppan)
            End If
            temp = GetV272ShinkokushoIppan(ctr)
            If temp IsNot Nothing Then
                Return temp
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' TreeControlを再帰的に検索し、10%申告書1頁にあたるインスタンスを返す
    ''' </summary>
    ''' <param name="tc">検索対象のControlオブジェクト</param>
    ''' <remarks></remarks>
    Private Function Get10PerShinkokushoIppan(tc As Control) As frmShz10PerShinkokushoIppan
        ' Same search for the 10% first-page form, shared by PageCheck10PerFhyo21 and
        ' PageCheckVR030Fhyo2.
        Dim ctr As Control
        Dim temp As frmShz10PerShinkokushoIppan

        ' 一般処理
        For Each ctr In tc.Controls
            If TypeOf ctr Is frmShz10PerShinkokushoIppan Then
                Return DirectCast(ctr, frmShz10PerShinkokushoIppan)
            End If
            temp = Get10PerShinkokushoIppan(ctr)
            If temp IsNot Nothing Then
                Return temp
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' TreeControlを再帰的に検索し、VR051申告書1頁にあたるインスタンスを返す
    ''' </summary>
    ''' <param name="tc">検索対象のControlオブジェクト</param>
    ''' <remarks></remarks>
    Private Function GetShzVR051ShinkokushoIppan(tc As Control) As frmShzVR051ShinkokushoIppan
        ' Same search for the VR051 first-page form, used only by PageCheckVR051Fhyo2.
        Dim ctr As Control
        Dim temp As frmShzVR051ShinkokushoIppan

        ' 一般処理
        For Each ctr In tc.Controls
            If TypeOf ctr Is frmShzVR051ShinkokushoIppan Then
                Return DirectCast(ctr, frmShzVR051ShinkokushoIppan)
            End If
            temp = GetShzVR051ShinkokushoIppan(ctr)
            If temp IsNot Nothing Then
                Return temp
            End If
        Next
        Return Nothing
    End Function

#End Region

End Class
