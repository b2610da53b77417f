Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Framework.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Framework.Library.Attribute.ClassVersionAttribute("11.1.0")> _
Partial Public Class frmShz6ShuFuhyo5
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, each one can be named in a Handles clause, and
    ''' assigning a new instance moves any such handlers to the new control.
    ''' </summary>
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' This is a label, not an editor in any of the arrays that DefineForm builds, so ShowData and
    ''' SetData never read it from or write it to a column.
    ''' </summary>
    Friend WithEvents lblFhyo5Kingaku4 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' PageCheck and PageAfterSelect reset only pnlTableBody's scroll position, never this panel's.
    ''' </summary>
    Friend WithEvents pnlTableHeader As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents lblKomoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' With Friend access, code elsewhere in the same assembly can reach these controls directly,
    ''' so renaming one can break callers outside this form.
    ''' </summary>
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine

#Region "プロパティ"

    ''' <summary>上書き保存コントローラ</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>処理用数値エディタ</summary>
    Private m_numericEditors As Framework.UI.JalnorexNumericEditor()

    ''' <summary>処理用結果数値エディタ</summary>
    Private m_resultNumericEditors As Framework.UI.JalnorexResultNumericEditor()

    ''' <summary>確定時特例計算対象用結果数値エディタ</summary>
    Private m_specialCaseResultNumericEditors As Framework.UI.JalnorexResultNumericEditor()

    ''' <summary>非活性にするコントロール一覧(2(1-2))</summary>
    Private m_disabledControlsByJigyoBunruiKubunFalse As Control()

    ''' <summary>非活性にするコントロール一覧(3)</summary>
    Private m_disabledControlsByJigyoBunruiKubunTrue As Control()

    ''' <summary>現在非活性にしているコントロール一覧</summary>
    Private m_currentDisabledControls As Control()

    ''' <summary>チェック対象のコントロール一覧</summary>
    Private m_checkTargetControls As Control()

    ''' <summary>エラーチェックが行われたかのフラグ</summary>
    Private m_IsErrorChecked As Boolean

#End Region

End Class
