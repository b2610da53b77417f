' Binds this taxable-sales page to the first row of the Shz8perKazeiUriage table. Initialize sorts
' the table's bound editors into input and result sets, then into B and C groups by name suffix.
' ShowData and SetData copy values between that row and the controls. Once the page is
' initialized, changing the radio choice runs SetData, then the auto calculation, then ShowData.
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz8PerKazeiUriage

    Inherits frmShz8PerTreePageBase

#Region "共通処理　変数定義 "

#End Region

#Region "データ設定"

    ''' <summary>
    ''' 画面初期処理（表示・格納する入力欄）
    ''' </summary>
    Protected Overrides Sub Initialize()
        Dim table As DataTable = CommonDS.Shz8perKazeiUriage.T_Shz8perKazeiUriage
        m_numericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)(table)
        ' Result editors picked out by GetSyudoResultEditors are moved out of the result set here.
        Dim syudo As List(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor) = GetSyudoResultEditors(GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table), table)
        m_resultNumericEditors = GetBoundEditors(Of Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor)(table).Except(syudo).ToArray()
        ' Those moved editors are appended to the input editors, so they are read and written like
        ' plain inputs.
        m_numericEditors = m_numericEditors.Concat(syudo.Cast(Of Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)()).ToArray()
        ' The groups are built after the append, so they also include the moved editors whose
        ' names end in B or C.
        m_groupBEditors = m_numericEditors.Where(Function(c) c.Name.EndsWith("B")).ToArray()
        m_groupCEditors = m_numericEditors.Where(Function(c) c.Name.EndsWith("C")).ToArray()
    End Sub

    ''' <summary>
    ''' データの表示 
    ''' </summary>
    Friend Overrides Sub ShowData()

        Dim row As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow = CommonDS.Shz8perKazeiUriage.T_Shz8perKazeiUriage(0)

        ' Any stored value other than "0" selects option 1.
        optKazeiUriageZeiTekiyoKbn0.Checked = row.KazeiUriageZeiTekiyoKbn.Equals("0")
        optKazeiUriageZeiTekiyoKbn1.Checked = Not optKazeiUriageZeiTekiyoKbn0.Checked
        ' A changed choice recalculates (CheckedChanged), which refills the table: read its row again.
        row = CommonDS.Shz8perKazeiUriage.T_Shz8perKazeiUriage(0)
        txtKazeiUriageShotokuName.Text = row.KazeiUriageShotokuName

        '項目名テキスト必須のため
        ShowDataToJalnorexNumericEditor(row, m_numericEditors)

        ' Only the result editors get the overwrite controller when shown. SetData writes them
        ' back without it.
        ShowDataToJalnorexResultNumericEditor(row, m_resultNumericEditors, m_shzOverWriteControler)

    End Sub

    ''' <summary>
    ''' データの設定
    ''' </summary>
    Friend Overrides Sub SetData()

        Dim row As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow = CommonDS.Shz8perKazeiUriage.T_Shz8perKazeiUriage(0)

        ' Only "0" or "1" is written back, whatever value was read.
        row.KazeiUriageZeiTekiyoKbn = If(optKazeiUriageZeiTekiyoKbn0.Checked, "0", "1")
        row.KazeiUriageShotokuName = txtKazeiUriageShotokuName.Text

        '項目名テキスト必須のため
        SetDataFromJalnorexNumericEditor(row, m_numericEditors)

        SetDataFromJalnorexResultNumericEditor(row, m_resultNumericEditors)

    End Sub

#End Region

#Region "課税売上区分ラジオボタン押下時の入力項目使用不許可処理"

    ''' <summary>
    ''' 課税売上区分に応じた入力項目の使用可否切替処理
    ''' </summary>
    Private Sub optKazeiUriageZeiTekiyoKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optKazeiUriageZeiTekiyoKbn0.CheckedChanged, optKazeiUriageZeiTekiyoKbn1.CheckedChanged
        ' This handler may only be attached to JalnorexRadioButton controls, or the cast throws.
        Dim thisRadio As Framework.UI.JalnorexRadioButton = DirectCast(sender, Framework.UI.JalnorexRadioButton)

        ' Both buttons raise CheckedChanged on a switch. Acting only for the newly checked one
        ' keeps the work to one pass.
        If thisRadio.Checked Then

            ' Option 0 enables group B and disables group C. Option 1 does the reverse.
            SetNumericEditorState(m_groupBEditors, If(thisRadio Is optKazeiUriageZeiTekiyoKbn0, NumericEditorState.Enabled, NumericEditorState.Disabled))
            SetNumericEditorState(m_groupCEditors, If(thisRadio Is optKazeiUriageZeiTekiyoKbn0, NumericEditorState.Disabled, NumericEditorState.Enabled))

            ' Before initialization only the enabled states change. The row is neither overwritten
            ' nor recalculated.
            If m_IsInitialized Then
                ' Saving first lets the calculation see the new choice. Showing last puts its
                ' results on screen.
                SetData()
                ExecAutoCalc()
                ShowData()
            End If

        End If

    End Sub

    ''' <summary>
    ''' フォーム破棄
    ''' </summary>
    Private Sub frmShz8PerKazeiUriage_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed

        ' References are dropped so the editor arrays are not held after disposal.
        m_shzOverWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
        m_groupBEditors = Nothing
        m_groupCEditors = Nothing

    End Sub

#End Region


#Region "ツリーリスト選択処理のスクロール位置戻し処理"

    ''' <summary>
    ''' ツリーリスト選択処理のスクロール位置戻し処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        MyBase.PageAfterSelect()

        ' After the base selection handling, the panel scrolls back to its top-left.
        pnlBase.AutoScrollPosition = New Point(0, 0)

    End Sub

#End Region


End Class
