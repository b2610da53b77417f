' Binds the page's controls to the first row of CommonDS.Shz8perKazeiShiire.T_Shz8perKazeiShiire.
' Initialize fills the editor arrays that ShowData, SetData and the radio handler all walk.
' ShowData copies the row into the controls, and SetData copies the controls back into the row.
' Changing the deduction option switches which of the B and C editor groups takes input. Once
' m_IsInitialized is set, that change also runs SetData, ExecAutoCalc and ShowData.
Option Explicit On 
Option Strict On

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerKazeiShiire
    Inherits frmShz8PerTreePageBase

#Region "Validation methods"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' ページの入力チェックを行う
    ''' </summary>
    ''' <remarks>virtual override</remarks>
    ''' -----------------------------------------------------------------------------
    Protected Overrides Function PageCheck() As Boolean

        ' The base Validate result is inverted, so this returns True exactly when Validate returns
        ' False.
        Return Not MyBase.Validate()

    End Function

#End Region

#Region "Method"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' オートスクロール内での一番上左上へ移動する
    ''' </summary>
    ''' <remarks>フォームが選択された後に行う処理</remarks>
    ''' -----------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        'オートスクロールを一番上に移動させる
        pnlBase.AutoScrollPosition = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = CommonDS.Shz8perKazeiShiire.T_Shz8perKazeiShiire
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        ' GetSyudoResultEditors picks which table-bound result editors are treated as ordinary
        ' inputs; the next two steps use that list.
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        ' Those editors are removed from the result set, so the result-editor show and save paths
        ' skip them.
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        ' They join the plain numeric editors, which the Cast requires each to be. Doing this
        ' before grouping lets them fall into group B or C.
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        ' Grouping goes only by name suffix: an editor ending "B" is in group B, one ending "C" is
        ' in group C, and any other is in neither, so the radio handler never changes its state.
        m_groupBNumericEditors = m_numericEditors.Where(Function(c) c.Name.EndsWith("B")).ToArray()
        m_groupCNumericEditors = m_numericEditors.Where(Function(c) c.Name.EndsWith("C")).ToArray()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データを各コントロールに設定する
    ''' </summary>
    ''' <remarks>virtual override</remarks>
    ''' -----------------------------------------------------------------------------
    Friend Overrides Sub ShowData()
        'データを取得
        Dim mainData As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow = CommonDS.Shz8perKazeiShiire.T_Shz8perKazeiShiire(0)

        '税額控除の適用区分初期表示
        optKazeiShiireZeiTekiyoKbn0.Checked = "0".Equals(mainData.KazeiShiireZeiTekiyoKbn)
        ' The buttons are always set as opposites. Any stored value other than "0", Nothing
        ' included, selects option 1.
        optKazeiShiireZeiTekiyoKbn1.Checked = Not optKazeiShiireZeiTekiyoKbn0.Checked
        ' A changed choice recalculates (CheckedChanged), which refills the table: read its row again.
        mainData = CommonDS.Shz8perKazeiShiire.T_Shz8perKazeiShiire(0)

        '所得の名称初期設定
        Me.txtKazeiShiireShotokuName.DBValue = mainData.KazeiShiireShotokuName

        '金額各フィールド
        Me.ShowDataToJalnorexResultNumericEditor(mainData, m_resultNumericEditors, m_overWriteControler)
        ' Result editors are filled before the plain ones, and only they get m_overWriteControler.
        Me.ShowDataToJalnorexNumericEditor(mainData, m_numericEditors)
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 各コントロールからデータに値を設定する
    ''' </summary>
    ''' <remarks>virtual override</remarks>
    ''' -----------------------------------------------------------------------------
    Friend Overrides Sub SetData()
        'データを取得
        Dim mainData As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow = CommonDS.Shz8perKazeiShiire.T_Shz8perKazeiShiire(0)

        '税額控除の適用区分
        mainData.KazeiShiireZeiTekiyoKbn = If(optKazeiShiireZeiTekiyoKbn0.Checked, "0", "1")

        '所得の名称
        mainData.KazeiShiireShotokuName = Me.txtKazeiShiireShotokuName.Text

        '金額各フィールド
        Me.SetDataFromJalnorexResultNumericEditor(mainData, m_resultNumericEditors)
        ' This mirrors ShowData, so editors moved in Initialize are saved through the plain-editor
        ' path.
        Me.SetDataFromJalnorexNumericEditor(mainData, m_numericEditors)
    End Sub

#End Region


#Region "Other Control Event"

    ''' <summary>
    ''' ラジオボタンの選択状態が変化したら入力ｺﾝﾄﾛｰﾙの有効無効を切り替える
    ''' </summary>
    Private Sub optZeiTekiyoKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKazeiShiireZeiTekiyoKbn0.CheckedChanged, optKazeiShiireZeiTekiyoKbn1.CheckedChanged
        ' The cast throws if this handler is attached to anything other than a
        ' JalnorexRadioButton.
        Dim currentOpt As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
        ' A switch raises CheckedChanged on both buttons, but only the newly checked one passes
        ' this test.
        If currentOpt.Checked Then
            Dim bNEState As NumericEditorState = NumericEditorState.Input
            Dim cNEState As NumericEditorState = NumericEditorState.ReadOnly
            ' 一般型の場合
            If currentOpt Is optKazeiShiireZeiTekiyoKbn0 Then
                bNEState = NumericEditorState.Input
                cNEState = NumericEditorState.ReadOnly
            Else
                ' 一般型の経過措置の場合
                bNEState = NumericEditorState.ReadOnly
                cNEState = NumericEditorState.Input
            End If
            SetNumericEditorState(m_groupBNumericEditors, bNEState)
            SetNumericEditorState(m_groupCNumericEditors, cNEState)
            ' Before m_IsInitialized is set, only the editor states change, so setting the buttons
            ' while loading triggers no recalculation.
            If m_IsInitialized Then
                ' SetData stores the new option, ExecAutoCalc recalculates, and ShowData
                ' redisplays. ShowData writes back the value just stored, so no further
                ' CheckedChanged follows.
                SetData()
                ExecAutoCalc()
                ShowData()
            End If
        End If
    End Sub

#End Region

#Region "処理用変数宣言部"
    ''' <summary>
    ''' Drops the controller and the editor arrays when the form is disposed.
    ''' </summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing

        m_groupBNumericEditors = Nothing
        m_groupCNumericEditors = Nothing


    End Sub
#End Region

End Class
