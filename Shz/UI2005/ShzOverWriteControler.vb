' Keeps a pair of values for each registered editor, keyed by control Name, and switches eight
' kinds of editor between an overwritable value and a fixed value, on either a tree page or a
' form, whichever the constructor received. Add stores the pair, attaches focus handlers and
' writes the starting value, but only for editors whose UseOverWrite is True. While an editor has
' focus it is subscribed to OverWriteCheckedChanged, which runs ChangeOverWriteValue to rewrite
' the editor and then has the owning page call SetData, ExecAutoCalc and ShowData. ChangeOverWrite
' flips IsOverWrite on the focused registered editor, and SetF5KeyText sets the F5 label from the
' focused control. Each per-type operation goes through the same chain of type checks, so a new
' editor type has to be added to each chain.
Option Strict On

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Public Class ShzOverWriteControler
    ''' <summary>
    ''' Maps Editor.Name to a boxed ControlData. Because the key is the Name, two controls with the
    ''' same Name share one entry, and the later Add replaces the earlier values.
    ''' </summary>
    Private m_Dictionary As New System.Collections.Specialized.HybridDictionary
    ''' <summary>
    ''' Only one of m_TreePage and m_FormBase is ever set, one per constructor, so each public
    ''' method runs just one of its two blocks.
    ''' </summary>
    Private m_TreePage As frmShzTreePageBase
    Private m_FormBase As frmShzFormBase
    ''' <summary>
    ''' CanOverWriteValue is written only when the editor is first added. NotOverWriteValue is
    ''' written whenever the editor is not in overwrite mode, both when it is added and each time
    ''' ChangeOverWriteValue runs.
    ''' </summary>
    Private Structure ControlData
        Public CanOverWriteValue As Object
        Public NotOverWriteValue As Object
    End Structure

    ''' <summary>
    ''' Binds to a tree page. m_FormBase stays Nothing, so the form-base branches are skipped.
    ''' </summary>
    Public Sub New(ByVal page As frmShzTreePageBase)
        m_TreePage = page
    End Sub

    ''' <summary>
    ''' Binds to a form. m_TreePage stays Nothing, so the tree-page branches are skipped.
    ''' </summary>
    Public Sub New(ByVal formBase As frmShzFormBase)
        m_FormBase = formBase
    End Sub

    ''' <summary>
    ''' Toggles IsOverWrite on the control that has focus. The control must be registered in
    ''' m_Dictionary and must have UseOverWrite set; anything else is ignored.
    ''' </summary>
    Public Sub ChangeOverWrite()
        If Not IsNothing(m_TreePage) Then
            ' ActiveControl is read through the ContainerControl cast. It is Nothing when nothing
            ' on the page has focus, and the next check handles that case.
            Dim ActiveControl As System.Windows.Forms.Control = CType(m_TreePage, System.Windows.Forms.ContainerControl).ActiveControl
            If Not IsNothing(ActiveControl) Then
                ' IsExist keeps this toggle away from editors that were never given a value pair,
                ' even when their UseOverWrite is True.
                If IsExist(ActiveControl) Then
                    If GetUseOverWrite(ActiveControl) Then
                        ' If the editor raises OverWriteCheckedChanged for this change, the
                        ' handler attached on Enter sends it to ChangeOverWriteValue.
                        SetIsOverWrite(ActiveControl, Not GetIsOverWrite(ActiveControl))
                    End If
                End If
            End If
        End If

        If Not IsNothing(m_FormBase) Then
            Dim ActiveControl As System.Windows.Forms.Control = CType(m_FormBase, System.Windows.Forms.ContainerControl).ActiveControl
            If Not IsNothing(ActiveControl) Then
                If IsExist(ActiveControl) Then
                    If GetUseOverWrite(ActiveControl) Then
                        SetIsOverWrite(ActiveControl, Not GetIsOverWrite(ActiveControl))
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handler for OverWriteCheckedChanged. Example: after Add with Can=100, Not=80 and IsOverWrite
    ''' False, the editor shows 80. If IsOverWrite then becomes True, SetValue writes nothing and 80
    ''' stays until the user edits it. If it becomes False again, 80 is rewritten.
    ''' </summary>
    Public Sub ChangeOverWriteValue()
        If Not IsNothing(m_TreePage) Then
            Dim ActiveControl As System.Windows.Forms.Control = CType(m_TreePage, System.Windows.Forms.ContainerControl).ActiveControl
            If Not IsNothing(ActiveControl) Then
                If IsExist(ActiveControl) Then
                    If GetUseOverWrite(ActiveControl) Then
                        ' The handler is detached around the rewrite and the page refresh.
                        ' Otherwise an OverWriteCheckedChanged raised during these steps would
                        ' re-enter this method, and the handler is attached again only after
                        ' ShowData.
                        RemoveOverWriteCheckedChangedHandler(ActiveControl)
                        ' Passing False skips CanOverWriteValue, so only NotOverWriteValue is
                        ' written, and only when the editor is not in overwrite mode.
                        SetValue(ActiveControl, False)
                        ' SetData runs after the editor has been rewritten, so it sees the
                        ' restored fixed value. ExecAutoCalc and ShowData follow in that order.
                        m_TreePage.SetData()
                        m_TreePage.ExecAutoCalc()
                        m_TreePage.ShowData()
                        AddOverWriteCheckedChangedHandler(ActiveControl)
                    End If
                End If
            End If
        End If

        If Not IsNothing(m_FormBase) Then
            Dim ActiveControl As System.Windows.Forms.Control = CType(m_FormBase, System.Windows.Forms.ContainerControl).ActiveControl
            If Not IsNothing(ActiveControl) Then
                If IsExist(ActiveControl) Then
                    If GetUseOverWrite(ActiveControl) Then
                        RemoveOverWriteCheckedChangedHandler(ActiveControl)
                        SetValue(ActiveControl, False)
                        m_FormBase.SetData()
                        m_FormBase.ExecAutoCalc()
                        m_FormBase.ShowData()
                        AddOverWriteCheckedChangedHandler(ActiveControl)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hooked to Enter and Leave of every registered editor. The label depends only on the focused
    ''' control's UseOverWrite and not on whether the control is registered. A Nothing ActiveControl
    ''' falls through the type checks to False, which clears the label.
    ''' </summary>
    Public Sub SetF5KeyText(ByVal sender As Object, ByVal e As EventArgs)

        If Not IsNothing(m_TreePage) Then
            Dim ActiveControl As System.Windows.Forms.Control = CType(m_TreePage, System.Windows.Forms.ContainerControl).ActiveControl
            If GetUseOverWrite(ActiveControl) Then
                m_TreePage.FunctionControler.F5KeyText = "上書切替"
            Else
                m_TreePage.FunctionControler.F5KeyText = String.Empty
            End If
        End If

        If Not IsNothing(m_FormBase) Then
            Dim ActiveControl As System.Windows.Forms.Control = CType(m_FormBase, System.Windows.Forms.ContainerControl).ActiveControl
            If GetUseOverWrite(ActiveControl) Then
                m_FormBase.FunctionControl.F5KeyText = "上書切替"
            Else
                m_FormBase.FunctionControl.F5KeyText = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removing and then adding leaves exactly one OverWriteCheckedChanged subscription for the
    ''' editor that has focus, however often Enter fires.
    ''' </summary>
    Private Sub Enter(ByVal sender As Object, ByVal e As EventArgs)
        Dim Editor As System.Windows.Forms.Control = CType(sender, System.Windows.Forms.Control)
        RemoveOverWriteCheckedChangedHandler(Editor)
        AddOverWriteCheckedChangedHandler(Editor)
    End Sub

    ''' <summary>
    ''' Detaching on Leave means only the focused editor reacts to OverWriteCheckedChanged. Editors
    ''' that are not focused stay subscribed only from Add until their first Leave.
    ''' </summary>
    Private Sub Leave(ByVal sender As Object, ByVal e As EventArgs)
        Dim Editor As System.Windows.Forms.Control = CType(sender, System.Windows.Forms.Control)
        RemoveOverWriteCheckedChangedHandler(Editor)
    End Sub

    ''' <summary>
    ''' All eight Add overloads follow the same steps. They store the pair, set IsOverWrite from the
    ''' given object, write the initial values and then subscribe. If UseOverWrite is False nothing
    ''' is stored and the editor is left untouched.
    ''' </summary>
    Public Sub Add(ByVal Editor As JalnorexResultNumericEditor, ByVal CanOverWriteValue As Object, ByVal NotOverWriteValue As Object, ByVal IsOverWrite As Object)
        If AddEditorList(Editor, CanOverWriteValue, NotOverWriteValue) Then
            ' The handler is detached before IsOverWrite and the values are set, so these changes
            ' cannot start ChangeOverWriteValue and its page refresh during registration.
            RemoveOverWriteCheckedChangedHandler(Editor)
            Editor.IsOverWrite = ShzNullReplace.NBool(IsOverWrite)
            ' With True, CanOverWriteValue is written first. When IsOverWrite is False,
            ' NotOverWriteValue is then written over it. So a non-overwrite editor ends up showing
            ' the fixed value, and an overwrite editor shows CanOverWriteValue.
            SetValue(Editor, True)
            AddOverWriteCheckedChangedHandler(Editor)
        End If
    End Sub

    Public Sub Add(ByVal Editor As JalnorexResultTextEditor, ByVal CanOverWriteValue As Object, ByVal NotOverWriteValue As Object, ByVal IsOverWrite As Object)
        If AddEditorList(Editor, CanOverWriteValue, NotOverWriteValue) Then
            RemoveOverWriteCheckedChangedHandler(Editor)
            Editor.IsOverWrite = ShzNullReplace.NBool(IsOverWrite)
            SetValue(Editor, True)
            AddOverWriteCheckedChangedHandler(Editor)
        End If
    End Sub

    Public Sub Add(ByVal Editor As JalnorexResultMultiLineTextBox, ByVal CanOverWriteValue As Object, ByVal NotOverWriteValue As Object, ByVal IsOverWrite As Object)
        If AddEditorList(Editor, CanOverWriteValue, NotOverWriteValue) Then
            RemoveOverWriteCheckedChangedHandler(Editor)
            Editor.IsOverWrite = ShzNullReplace.NBool(IsOverWrite)
            SetValue(Editor, True)
            AddOverWriteCheckedChangedHandler(Editor)
        End If
    End Sub

    Public Sub Add(ByVal Editor As JalnorexResultMaskedEdit, ByVal CanOverWriteValue As Object, ByVal NotOverWriteValue As Object, ByVal IsOverWrite As Object)
        If AddEditorList(Editor, CanOverWriteValue, NotOverWriteValue) Then
            RemoveOverWriteCheckedChangedHandler(Editor)
            Editor.IsOverWrite = ShzNullReplace.NBool(IsOverWrite)
            SetValue(Editor, True)
            AddOverWriteCheckedChangedHandler(Editor)
        End If
    End Sub

    Public Sub Add(ByVal editor As JalnorexTelEditor, ByVal canOverWriteValue As Object, ByVal notOverWriteValue As Object, ByVal isOverWrite As Object)
        If AddEditorList(editor, canOverWriteValue, notOverWriteValue) Then
            RemoveOverWriteCheckedChangedHandler(editor)
            editor.IsOverWrite = NullReplace.NBool(isOverWrite)
            SetValue(editor, True)
            AddOverWriteCheckedChangedHandler(editor)
        End If
    End Sub


    Public Sub Add(ByVal Editor As JalnorexResultDateTimeEditor2, ByVal CanOverWriteValue As Object, ByVal NotOverWriteValue As Object, ByVal IsOverWrite As Object)
        If AddEditorList(Editor, CanOverWriteValue, NotOverWriteValue) Then
            RemoveOverWriteCheckedChangedHandler(Editor)
            Editor.IsOverWrite = ShzNullReplace.NBool(IsOverWrite)
            SetValue(Editor, True)
            AddOverWriteCheckedChangedHandler(Editor)
        End If
    End Sub

    Public Sub Add(ByVal Editor As JalnorexResultDateTimeEditor3, ByVal CanOverWriteValue As Object, ByVal NotOverWriteValue As Object, ByVal IsOverWrite As Object)
        If AddEditorList(Editor, CanOverWriteValue, NotOverWriteValue) Then
            RemoveOverWriteCheckedChangedHandler(Editor)
            Editor.IsOverWrite = ShzNullReplace.NBool(IsOverWrite)
            SetValue(Editor, True)
            AddOverWriteCheckedChangedHandler(Editor)
        End If
    End Sub

    Public Sub Add(ByVal Editor As JalnorexResultComboEditor, ByVal CanOverWriteValue As Object, ByVal NotOverWriteValue As Object, ByVal IsOverWrite As Object)
        If AddEditorList(Editor, CanOverWriteValue, NotOverWriteValue) Then
            RemoveOverWriteCheckedChangedHandler(Editor)
            Editor.IsOverWrite = ShzNullReplace.NBool(IsOverWrite)
            SetValue(Editor, True)
            AddOverWriteCheckedChangedHandler(Editor)
        End If
    End Sub

    ''' <summary>
    ''' Remove followed by Add keeps this idempotent. Calling it from Add, Enter and
    ''' ChangeOverWriteValue never stacks duplicate subscriptions. Controls of any other type are
    ''' silently ignored.
    ''' </summary>
    Private Sub AddOverWriteCheckedChangedHandler(ByVal Editor As System.Windows.Forms.Control)
        If IsNumericEditor(Editor) Then
            Dim TypedEditor As JalnorexResultNumericEditor = GetNumericEditor(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            AddHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            TypedEditor = Nothing
        ElseIf IsTextEditor(Editor) Then
            Dim TypedEditor As JalnorexResultTextEditor = GetTextEditor(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            AddHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            TypedEditor = Nothing
        ElseIf IsMultiLineTextBox(Editor) Then
            Dim TypedEditor As JalnorexResultMultiLineTextBox = GetMultiLineTextBox(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            AddHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            TypedEditor = Nothing
        ElseIf IsMaskedEdit(Editor) Then
            Dim TypedEditor As JalnorexResultMaskedEdit = GetMaskedEdit(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            AddHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            TypedEditor = Nothing
        ElseIf IsTelEdit(Editor) Then
            Dim typedEditor As JalnorexTelEditor = GetTelEdit(Editor)
            RemoveHandler typedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            AddHandler typedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            typedEditor = Nothing

        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor2 Then
            Dim TypedEditor As JalnorexResultDateTimeEditor2 = CType(Editor, JalnorexResultDateTimeEditor2)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            AddHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            TypedEditor = Nothing
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor3 Then
            Dim TypedEditor As JalnorexResultDateTimeEditor3 = CType(Editor, JalnorexResultDateTimeEditor3)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            AddHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            TypedEditor = Nothing
        ElseIf TypeOf Editor Is JalnorexResultComboEditor Then
            Dim TypedEditor As JalnorexResultComboEditor = CType(Editor, JalnorexResultComboEditor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            AddHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
            TypedEditor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Safe to call when no subscription exists, because RemoveHandler for a delegate that is not
    ''' attached does nothing.
    ''' </summary>
    Private Sub RemoveOverWriteCheckedChangedHandler(ByVal Editor As System.Windows.Forms.Control)
        If IsNumericEditor(Editor) Then
            Dim TypedEditor As JalnorexResultNumericEditor = GetNumericEditor(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
        ElseIf IsTextEditor(Editor) Then
            Dim TypedEditor As JalnorexResultTextEditor = GetTextEditor(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
        ElseIf IsMultiLineTextBox(Editor) Then
            Dim TypedEditor As JalnorexResultMultiLineTextBox = GetMultiLineTextBox(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
        ElseIf IsMaskedEdit(Editor) Then
            Dim TypedEditor As JalnorexResultMaskedEdit = GetMaskedEdit(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
        ElseIf IsTelEdit(Editor) Then
            Dim TypedEditor As JalnorexTelEditor = GetTelEdit(Editor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue

        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor2 Then
            Dim TypedEditor As JalnorexResultDateTimeEditor2 = CType(Editor, JalnorexResultDateTimeEditor2)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor3 Then
            Dim TypedEditor As JalnorexResultDateTimeEditor3 = CType(Editor, JalnorexResultDateTimeEditor3)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
        ElseIf TypeOf Editor Is JalnorexResultComboEditor Then
            Dim TypedEditor As JalnorexResultComboEditor = CType(Editor, JalnorexResultComboEditor)
            RemoveHandler TypedEditor.OverWriteCheckedChanged, AddressOf ChangeOverWriteValue
        End If
    End Sub

    ''' <summary>
    ''' InitFlg True writes CanOverWriteValue, and then NotOverWriteValue if the editor is not in
    ''' overwrite mode. InitFlg False writes only the second step. Controls of any unlisted type are
    ''' left unchanged.
    ''' </summary>
    Private Sub SetValue(ByVal Editor As System.Windows.Forms.Control, ByVal InitFlg As Boolean)
        ' For a Name that is not in the dictionary, GetItem returns a ControlData whose fields are
        ' both Nothing. Numeric editors are then cleared, and text editors receive NStr of
        ' Nothing.
        Dim ItemValue As ControlData = GetItem(Editor.Name)
        If IsNumericEditor(Editor) Then
            Dim TypedEditor As JalnorexResultNumericEditor = GetNumericEditor(Editor)
            If InitFlg Then
                ' Both Nothing and DBNull clear the numeric editor instead of being passed to
                ' ShzUICommon.SetValue.
                If ItemValue.CanOverWriteValue Is Nothing OrElse ItemValue.CanOverWriteValue Is DBNull.Value Then
                    TypedEditor.Clear()
                Else
                    ShzUICommon.SetValue(TypedEditor, ItemValue.CanOverWriteValue)
                End If
            End If
            If Not TypedEditor.IsOverWrite Then
                If ItemValue.NotOverWriteValue Is Nothing OrElse ItemValue.NotOverWriteValue Is DBNull.Value Then
                    TypedEditor.Clear()
                Else
                    ShzUICommon.SetValue(TypedEditor, ItemValue.NotOverWriteValue)
                End If
            End If
        ElseIf IsTextEditor(Editor) Then
            Dim TypedEditor As JalnorexResultTextEditor = GetTextEditor(Editor)
            If InitFlg Then
                TypedEditor.Text = ShzNullReplace.NStr(ItemValue.CanOverWriteValue, False)
            End If
            If Not TypedEditor.IsOverWrite Then
                TypedEditor.Text = ShzNullReplace.NStr(ItemValue.NotOverWriteValue, False)
            End If
        ElseIf IsMultiLineTextBox(Editor) Then
            Dim TypedEditor As JalnorexResultMultiLineTextBox = GetMultiLineTextBox(Editor)
            If InitFlg Then
                TypedEditor.Text = ShzNullReplace.NStr(ItemValue.CanOverWriteValue, False)
            End If
            If Not TypedEditor.IsOverWrite Then
                TypedEditor.Text = ShzNullReplace.NStr(ItemValue.NotOverWriteValue, False)
            End If
        ElseIf IsMaskedEdit(Editor) Then
            Dim TypedEditor As JalnorexResultMaskedEdit = GetMaskedEdit(Editor)
            If InitFlg Then
                TypedEditor.Text = ShzNullReplace.NStr(ItemValue.CanOverWriteValue, False)
            End If
            If Not TypedEditor.IsOverWrite Then
                TypedEditor.Text = ShzNullReplace.NStr(ItemValue.NotOverWriteValue, False)
            End If
        ElseIf IsTelEdit(Editor) Then
            Dim typedEditor As JalnorexTelEditor = GetTelEdit(Editor)
            If InitFlg Then
                ' The telephone editor is set through DBValue rather than Text, using the same
                ' string conversion as the text editors.
                typedEditor.DBValue = ShzNullReplace.NStr(ItemValue.CanOverWriteValue, False)
            End If
            If Not typedEditor.IsOverWrite Then
                typedEditor.DBValue = ShzNullReplace.NStr(ItemValue.NotOverWriteValue, False)
            End If

        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor2 Then

            Dim TypedEditor As JalnorexResultDateTimeEditor2 = CType(Editor, JalnorexResultDateTimeEditor2)
            If InitFlg Then
                SetResultDateTimeEditor2(TypedEditor, ItemValue.CanOverWriteValue)
            End If

            ' DBValue is cleared first so that a NotOverWriteValue which SetResultDateTimeEditor2
            ' ignores leaves the editor empty. Without this, the date from the init step would
            ' stay. For example, a Nothing value changes nothing in that helper.
            If Not TypedEditor.IsOverWrite Then
                TypedEditor.DBValue = DBNull.Value
                SetResultDateTimeEditor2(TypedEditor, ItemValue.NotOverWriteValue)
            End If
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor3 Then
            Dim TypedEditor As JalnorexResultDateTimeEditor3 = CType(Editor, JalnorexResultDateTimeEditor3)
            If InitFlg Then
                SetResultDateTimeEditor3(TypedEditor, ItemValue.CanOverWriteValue)
            End If

            If Not TypedEditor.IsOverWrite Then
                TypedEditor.DBValue = DBNull.Value
                SetResultDateTimeEditor3(TypedEditor, ItemValue.NotOverWriteValue)
            End If
        ElseIf TypeOf Editor Is JalnorexResultComboEditor Then
            Dim TypedEditor As JalnorexResultComboEditor = CType(Editor, JalnorexResultComboEditor)
            If InitFlg Then
                ' The stored value is turned into a string and looked up with FindObject. The
                ' resulting index becomes the selection, so the match depends on the list contents
                ' rather than on the raw object.
                TypedEditor.SelectedIndex = TypedEditor.FindObject(ShzNullReplace.NStr(ItemValue.CanOverWriteValue, False), -1, CType(2, GrapeCity.Win.Input.TargetMember))
            End If

            If Not TypedEditor.IsOverWrite Then
                ' As with the date editors, DBValue is cleared before the fixed value is selected,
                ' so a value that is not found does not leave the earlier entry in place.
                TypedEditor.DBValue = DBNull.Value
                TypedEditor.SelectedIndex = TypedEditor.FindObject(ShzNullReplace.NStr(ItemValue.NotOverWriteValue, False), -1, CType(2, GrapeCity.Win.Input.TargetMember))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts three forms of value. A JapaneseEra is written as era number, year, month and day,
    ''' after DBValue is cleared. Anything IsDate accepts is written as a DateTime. DBNull clears
    ''' the editor. Any other value, including Nothing, leaves the editor as it is.
    ''' </summary>
    Private Sub SetResultDateTimeEditor2(ByVal target As JalnorexResultDateTimeEditor2, ByVal value As Object)
        If TypeOf value Is Framework.Library.JapaneseEra Then
            Dim ItemValue As Framework.Library.JapaneseEra = CType(value, Framework.Library.JapaneseEra)
            ' DBValue is cleared before the era parts are assigned, so no part of the earlier date
            ' survives alongside the new era fields.
            target.DBValue = DBNull.Value
            target.EraNumber = ItemValue.EraNumber
            target.Year = ItemValue.Year
            target.Month = ItemValue.Month
            target.Day = ItemValue.Day
        ElseIf IsDate(value) Then
            ' IsDate also accepts date strings, and CType converts such a string to a DateTime
            ' before it is assigned.
            Dim ItemValue As DateTime = CType(value, DateTime)
            target.DBValue = ItemValue
        ElseIf IsDBNull(value) Then
            ' DBNull clears the editor only when it currently holds a date. Otherwise it is left
            ' untouched.
            If IsDate(target.DBValue) Then
                target.DBValue = DBNull.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same three-way handling as SetResultDateTimeEditor2, applied to the third date editor type:
    ''' an era, a date, or DBNull. Other values change nothing.
    ''' </summary>
    Private Sub SetResultDateTimeEditor3(ByVal target As JalnorexResultDateTimeEditor3, ByVal value As Object)
        If TypeOf value Is Framework.Library.JapaneseEra Then
            Dim ItemValue As Framework.Library.JapaneseEra = CType(value, Framework.Library.JapaneseEra)
            target.DBValue = DBNull.Value
            target.EraNumber = ItemValue.EraNumber
            target.Year = ItemValue.Year
            target.Month = ItemValue.Month
            target.Day = ItemValue.Day
        ElseIf IsDate(value) Then
            Dim ItemValue As DateTime = CType(value, DateTime)
            target.DBValue = ItemValue
        ElseIf IsDBNull(value) Then
            If IsDate(target.DBValue) Then
                target.DBValue = DBNull.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores or replaces the pair under Editor.Name and wires the focus events. The return value
    ''' repeats GetUseOverWrite, so the Add overloads continue only when the editor supports
    ''' overwrite.
    ''' </summary>
    Private Function AddEditorList(ByVal Editor As System.Windows.Forms.Control, ByVal CanOverWriteValue As Object, ByVal NotOverWriteValue As Object) As Boolean
        If GetUseOverWrite(Editor) Then
            Dim ControlValue As New ControlData
            ControlValue.CanOverWriteValue = CanOverWriteValue
            ControlValue.NotOverWriteValue = NotOverWriteValue
            ' Replacing an existing key instead of adding it again avoids the exception that
            ' HybridDictionary.Add throws on a duplicate key, so an editor can be registered again
            ' with new values.
            If m_Dictionary.Contains(Editor.Name) Then
                m_Dictionary(Editor.Name) = ControlValue
            Else
                m_Dictionary.Add(Editor.Name, ControlValue)
            End If
            ' Each Remove comes before the matching Add so that registering the same editor twice
            ' still leaves one subscription per event. Without this, Enter would update the F5
            ' label twice.
            RemoveHandler Editor.Enter, AddressOf SetF5KeyText
            RemoveHandler Editor.Leave, AddressOf SetF5KeyText
            AddHandler Editor.Enter, AddressOf SetF5KeyText
            AddHandler Editor.Leave, AddressOf SetF5KeyText

            ' Enter and Leave are what attach and detach OverWriteCheckedChanged as focus moves
            ' between editors.
            RemoveHandler Editor.Enter, AddressOf Enter
            RemoveHandler Editor.Leave, AddressOf Leave
            AddHandler Editor.Enter, AddressOf Enter
            AddHandler Editor.Leave, AddressOf Leave
        End If
        Return GetUseOverWrite(Editor)
    End Function

    ''' <summary>
    ''' HybridDictionary.Item returns Nothing for a missing key. In that case the function returns
    ''' the default ControlData with both fields Nothing, not an error.
    ''' </summary>
    Private Function GetItem(ByVal Key As String) As ControlData
        If IsNothing(m_Dictionary.Item(Key)) Then
            Return Nothing
        Else
            Return CType(m_Dictionary.Item(Key), ControlData)
        End If
    End Function

    ''' <summary>
    ''' True only when an entry is stored under the control's Name.
    ''' </summary>
    Private Function IsExist(ByVal Editor As System.Windows.Forms.Control) As Boolean
        Return Not IsNothing(m_Dictionary.Item(Editor.Name))
    End Function

    ''' <summary>
    ''' For the combo editor, the drop-down is closed and its spin buttons are enabled only while
    ''' overwrite is on. In fixed mode the spin buttons therefore cannot move the selection away
    ''' from the fixed value.
    ''' </summary>
    Private Sub SetIsOverWrite(ByVal Editor As System.Windows.Forms.Control, ByVal IsOverWrite As Boolean)
        If IsNumericEditor(Editor) Then
            GetNumericEditor(Editor).IsOverWrite = IsOverWrite
        ElseIf IsTextEditor(Editor) Then
            GetTextEditor(Editor).IsOverWrite = IsOverWrite
        ElseIf IsMultiLineTextBox(Editor) Then
            GetMultiLineTextBox(Editor).IsOverWrite = IsOverWrite
        ElseIf IsMaskedEdit(Editor) Then
            GetMaskedEdit(Editor).IsOverWrite = IsOverWrite
        ElseIf IsTelEdit(Editor) Then
            GetTelEdit(Editor).IsOverWrite = IsOverWrite
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor2 Then
            CType(Editor, JalnorexResultDateTimeEditor2).IsOverWrite = IsOverWrite
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor3 Then
            CType(Editor, JalnorexResultDateTimeEditor3).IsOverWrite = IsOverWrite
        ElseIf TypeOf Editor Is JalnorexResultComboEditor Then
            Dim TypedEditor As JalnorexResultComboEditor = CType(Editor, JalnorexResultComboEditor)
            TypedEditor.DroppedDown = False
            TypedEditor.IsOverWrite = IsOverWrite
            TypedEditor.Spin.Enabled = IsOverWrite
        End If
    End Sub

    ''' <summary>
    ''' Controls of any unlisted type report False, so ChangeOverWrite would set them to True. That
    ''' call is only reached for controls that pass GetUseOverWrite, which is also False for those
    ''' types.
    ''' </summary>
    Private Function GetIsOverWrite(ByVal Editor As System.Windows.Forms.Control) As Boolean
        If IsNumericEditor(Editor) Then
            Return GetNumericEditor(Editor).IsOverWrite
        ElseIf IsTextEditor(Editor) Then
            Return GetTextEditor(Editor).IsOverWrite
        ElseIf IsMultiLineTextBox(Editor) Then
            Return GetMultiLineTextBox(Editor).IsOverWrite
        ElseIf IsMaskedEdit(Editor) Then
            Return GetMaskedEdit(Editor).IsOverWrite
        ElseIf IsTelEdit(Editor) Then
            Return GetTelEdit(Editor).IsOverWrite
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor2 Then
            Return CType(Editor, JalnorexResultDateTimeEditor2).IsOverWrite
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor3 Then
            Return CType(Editor, JalnorexResultDateTimeEditor3).IsOverWrite
        ElseIf TypeOf Editor Is JalnorexResultComboEditor Then
            Return CType(Editor, JalnorexResultComboEditor).IsOverWrite
        Else
            Return False
        End If
    End Function

    Private Sub SetUseOverWrite(ByVal Editor As System.Windows.Forms.Control, ByVal UseOverWrite As Boolean)
        If IsNumericEditor(Editor) Then
            GetNumericEditor(Editor).UseOverWrite = UseOverWrite
        ElseIf IsTextEditor(Editor) Then
            GetTextEditor(Editor).UseOverWrite = UseOverWrite
        ElseIf IsMultiLineTextBox(Editor) Then
            GetMultiLineTextBox(Editor).UseOverWrite = UseOverWrite
        ElseIf IsMaskedEdit(Editor) Then
            GetMaskedEdit(Editor).UseOverWrite = UseOverWrite
        ElseIf IsTelEdit(Editor) Then
            GetTelEdit(Editor).UseOverWrite = UseOverWrite
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor2 Then
            CType(Editor, JalnorexResultDateTimeEditor2).UseOverWrite = UseOverWrite
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor3 Then
            CType(Editor, JalnorexResultDateTimeEditor3).UseOverWrite = UseOverWrite
        ElseIf TypeOf Editor Is JalnorexResultComboEditor Then
            CType(Editor, JalnorexResultComboEditor).UseOverWrite = UseOverWrite
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for every public entry point. It returns False for Nothing and for any unlisted
    ''' control type, which disables registration, toggling and the F5 label for that control.
    ''' </summary>
    Private Function GetUseOverWrite(ByVal Editor As System.Windows.Forms.Control) As Boolean
        If IsNumericEditor(Editor) Then
            Return GetNumericEditor(Editor).UseOverWrite
        ElseIf IsTextEditor(Editor) Then
            Return GetTextEditor(Editor).UseOverWrite
        ElseIf IsMultiLineTextBox(Editor) Then
            Return GetMultiLineTextBox(Editor).UseOverWrite
        ElseIf IsMaskedEdit(Editor) Then
            Return GetMaskedEdit(Editor).UseOverWrite
        ElseIf IsTelEdit(Editor) Then
            Return GetTelEdit(Editor).UseOverWrite
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor2 Then
            Return CType(Editor, JalnorexResultDateTimeEditor2).UseOverWrite
        ElseIf TypeOf Editor Is JalnorexResultDateTimeEditor3 Then
            Return CType(Editor, JalnorexResultDateTimeEditor3).UseOverWrite
        ElseIf TypeOf Editor Is JalnorexResultComboEditor Then
            Return CType(Editor, JalnorexResultComboEditor).UseOverWrite
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The five Is* checks compare exact runtime types, so a class derived from one of these
    ''' editors does not match. The date and combo branches use TypeOf, which also matches derived
    ''' classes. Because the Is* checks come first in every chain, the order of the chain matters.
    ''' </summary>
    Private Function IsNumericEditor(ByVal Editor As System.Windows.Forms.Control) As Boolean
        If IsNothing(Editor) Then
            Return False
        End If
        Return Editor.GetType().Equals(GetType(JalnorexResultNumericEditor))
    End Function

    Private Function IsTextEditor(ByVal Editor As System.Windows.Forms.Control) As Boolean
        If IsNothing(Editor) Then
            Return False
        End If
        Return Editor.GetType().Equals(GetType(JalnorexResultTextEditor))
    End Function

    Private Function IsMultiLineTextBox(ByVal Editor As System.Windows.Forms.Control) As Boolean
        If IsNothing(Editor) Then
            Return False
        End If
        Return Editor.GetType().Equals(GetType(JalnorexResultMultiLineTextBox))
    End Function

    Private Function IsMaskedEdit(ByVal Editor As System.Windows.Forms.Control) As Boolean
        If IsNothing(Editor) Then
            Return False
        End If
        Return Editor.GetType().Equals(GetType(JalnorexResultMaskedEdit))
    End Function

    Private Function IsTelEdit(ByVal editor As System.Windows.Forms.Control) As Boolean
        If IsNothing(editor) Then
            Return False
        End If
        Return editor.GetType().Equals(GetType(JalnorexTelEditor))
    End Function

    ''' <summary>
    ''' The Get* helpers are plain casts. They are only called after the matching Is* check has
    ''' passed, so the cast cannot fail there.
    ''' </summary>
    Private Function GetNumericEditor(ByVal Editor As System.Windows.Forms.Control) As JalnorexResultNumericEditor
        Return CType(Editor, JalnorexResultNumericEditor)
    End Function

    Private Function GetTextEditor(ByVal Editor As System.Windows.Forms.Control) As JalnorexResultTextEditor
        Return CType(Editor, JalnorexResultTextEditor)
    End Function

    Private Function GetMultiLineTextBox(ByVal Editor As System.Windows.Forms.Control) As JalnorexResultMultiLineTextBox
        Return CType(Editor, JalnorexResultMultiLineTextBox)
    End Function

    Private Function GetMaskedEdit(ByVal Editor As System.Windows.Forms.Control) As JalnorexResultMaskedEdit
        Return CType(Editor, JalnorexResultMaskedEdit)
    End Function

    Private Function GetTelEdit(ByVal editor As System.Windows.Forms.Control) As JalnorexTelEditor
        Return CType(editor, JalnorexTelEditor)
    End Function
End Class
