' Binds the first row of the Shz8perFudosanKazei table to the controls on pnlMain. Initialize
' gathers the numeric and text editors, wires the radio-button and text-editor events, and then
' calls ShowData. ShowData copies the row into the controls, and SetData writes the controls back
' into the same row through the same editor arrays. The page-lifecycle overrides move focus to
' btnAffirmation before a page change and reset the scroll position after one.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz8PerKazeiKeisanFudosan
    Inherits frmShz8PerTreePageBase

#Region "初期化"

    '=====================================================================
    '機能：初期処理
    '機能説明：各コントロールの初期処理を行う
    '返り値：無し
    '引数　：無し
    '備考　：
    '作成日：
    '=====================================================================
    Protected Overrides Sub Initialize()

        'Numeric系EditorをList化（Loop処理の為）
        m_numericEditors = Me.pnlMain.Controls.OfType(Of JalnorexNumericEditor).ToList().ToArray()
        ' These two arrays are subsets of m_numericEditors, chosen by the IsGroupDEditor and
        ' IsGroupEEditor predicates, and they keep the order of pnlMain.Controls.
        m_groupDNumericEditors = m_numericEditors.Where(New Func(Of JalnorexNumericEditor, Boolean)(AddressOf IsGroupDEditor)).ToList().ToArray()
        m_groupENumericEditors = m_numericEditors.Where(New Func(Of JalnorexNumericEditor, Boolean)(AddressOf IsGroupEEditor)).ToList().ToArray()

        'TEXT系EditorをList化（Loop処理の為）
        m_textEditors = Me.pnlMain.Controls.OfType(Of JalnorexTextEditor).ToList().ToArray()

        'RadioButtonー１項目画面
        AddHandler Me.optFudosanKazeiZeiTekiyoKbn0.CheckedChanged, AddressOf optZeiTekiyoKbn_CheckedChanged
        ' Both radio buttons share one handler, so a single click that checks one and unchecks the
        ' other raises it twice.
        AddHandler Me.optFudosanKazeiZeiTekiyoKbn1.CheckedChanged, AddressOf optZeiTekiyoKbn_CheckedChanged

        ' The handlers are attached only to editors that were already on pnlMain when Initialize
        ' ran.
        For Each textEditor As JalnorexTextEditor In m_textEditors.ToArray()
            AddHandler textEditor.Enter, AddressOf txtFudosanKazeiName_Enter
            AddHandler textEditor.Leave, AddressOf txtFudosanKazeiName_Leave
        Next

        ' The editors are filled only after the arrays exist and the handlers are attached,
        ' because ShowData loops over those arrays.
        ShowData()

    End Sub

#End Region

#Region "ページ表示"

    '=====================================================================
    '機能：ページ選択解除
    '機能説明：ポップアップ等でページ選択を終了する場合の処理
    '返り値：True:選択解除を行う　False:選択解除を行わない
    '引数　：
    '備考　：
    '作成日：
    '=====================================================================
    Protected Overrides Function PageCheck() As Boolean
        ' The result is the inverse of Validate, so True is returned exactly when validating the
        ' active control fails.
        PageCheck = Not Validate()
    End Function

    '=====================================================================
    '機能：ページ選択解除
    '機能説明：ページのフォーカス以外の処理を行う
    '返り値：True:選択解除を行う False:選択解除を行わない
    '引数　：
    '備考　：
    '作成日：
    '=====================================================================
    Protected Overrides Function PageBeforeSelect() As Boolean
        If m_IsPageAfterSelecting = False Then
            ' Moving focus off any editor lets its Leave handler run before the base selection
            ' logic reads the page.
            btnAffirmation.Focus()
        End If

        Return MyBase.PageBeforeSelect()
    End Function

    '=====================================================================
    '機能：ページ選択後処理
    '機能説明：スクロール位置を初期化する
    '返り値：無し
    '引数　：なし
    '備考　：
    '作成日：
    '=====================================================================
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()

        '初期化
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub

    Friend Overrides Function PageClose() As Boolean
        btnAffirmation.Focus()
        Return MyBase.PageClose()
    End Function
#End Region

#Region "データ表示"

    '=====================================================================
    '機能：データ表示
    '機能説明：現在表示してるページのデータを表示する
    '返り値：無し
    '引数　：無し
    '備考　：
    '作成日：
    '=====================================================================
    Friend Overrides Sub ShowData()
        ' Only row 0 is read, so the table must hold at least one row, or the indexer throws.
        Dim currentData As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = CommonDS.Shz8perFudosanKazei.T_Shz8perFudosanKazei(0)

        'RadioButtonー「１項目」の表示設定
        optFudosanKazeiZeiTekiyoKbn0.Checked = "0".Equals(currentData.FudosanKazeiZeiTekiyoKbn)
        ' Any stored value other than "0", Nothing included, checks button 1. For example, "2"
        ' displays as button 1, and SetData then saves it as "1".
        optFudosanKazeiZeiTekiyoKbn1.Checked = Not optFudosanKazeiZeiTekiyoKbn0.Checked

        'ダウンコンバートのデータ設定
        ShowDataToJalnorexNumericEditor(currentData, m_numericEditors)
        ShowDataToJalnorexTextEditor(currentData, m_textEditors)

        ' This is a one-time step: after initialization, the first ShowData turns on
        ' IsEqualizeText for every text editor and then clears the flag so later calls skip it.
        If m_IsInitialized AndAlso m_IsEqualizeTextFirstSet Then
            For Each textEditor As JalnorexTextEditor In m_textEditors.ToArray()
                textEditor.IsEqualizeText = True
            Next
            m_IsEqualizeTextFirstSet = False
        End If
    End Sub

#End Region

#Region "データ格納"

    '=====================================================================
    '機能：データ格納
    '機能説明：現在表示してるページのデータを格納する
    '返り値：無し
    '引数　：無し
    '備考　：
    '作成日：
    '=====================================================================
    Friend Overrides Sub SetData()
        Dim currentData As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = CommonDS.Shz8perFudosanKazei.T_Shz8perFudosanKazei(0)

        'RadioButtonー「１項目」チェック項目のSetDataToデータセット
        currentData.FudosanKazeiZeiTekiyoKbn = If(optFudosanKazeiZeiTekiyoKbn0.Checked, "0", "1")

        'アップコンバートのデータ設定
        SetDataFromJalnorexNumericEditor(currentData, m_numericEditors)
        ' The same arrays are used as in ShowData, so each editor writes back to the column it was
        ' filled from.
        SetDataFromJalnorexTextEditor(currentData, m_textEditors)
    End Sub
#End Region

End Class
