' Holds the designer-managed half of a partial Windows Forms page derived from
' frmShz8PerTreePageBase: numeric editors, labels and line controls laid out as numbered rows 5 to
' 14 with lettered columns A to E. The constructor only runs InitializeComponent, which creates
' and places these controls. Dispose releases the designer's components container before the base
' class cleans up. Four private editor arrays and a Boolean flag are declared without initial
' values except the flag, which starts True. Their remarks say the arrays cannot be set up in the
' constructor, so code reading them must run after construction or find them Nothing.
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Shz.Data2005

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.1.4")> _
Partial Public Class frmShz8PerKazeiKeisanFudosan
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents field is Nothing until it does;
    ''' code added here belongs after the call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームは、コンポーネント一覧をオーバーライドしてコンポーネントをクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if releasing components throws, so the
        ' base class cleanup is never skipped.
        Try
            ' disposing is False on the finalizer path, where other managed objects may already be
            ' collected, so components is only touched when it is True.
            If disposing Then
                ' components stays Nothing when the designer created nothing that needs the
                ' container, and this check avoids a NullReferenceException in that case.
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            ' Runs last so the base class releases its own resources after this class's components
            ' are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Editors are named by row number and column letter. Rows 5 and 10 to 14 have all of A to E,
    ''' row 7 has A, C, D and E, and rows 6, 8 and 9 have only A and B. Declaration order does not
    ''' follow layout order.
    ''' </summary>
    Friend WithEvents txtFudosanKazei8B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei6B As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Rows 6 and 7 each carry a second label with a No suffix beside the plain row label.
    ''' </summary>
    Friend WithEvents lblFudosanKazei7No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei6No As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The line controls have only numbered names, so which one sits where is set in
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents lblHitsuyoKeihi As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Being WithEvents, assigning another control to one of these fields unhooks Handles-clause
    ''' handlers from the old instance and hooks them to the new one.
    ''' </summary>
    Friend WithEvents txtFudosanKazei14E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei14D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei14B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei14A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei14C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents txtFudosanKazei13E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei13D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei13C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei13B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei13A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei12B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei12C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei12E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei12D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei12A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents txtFudosanKazei11E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei11D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei11C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei11B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei11A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei10B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei10C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei10E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei10D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei10A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents txtFudosanKazei9B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei9A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents txtFudosanKazei7C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei7E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei7D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei8A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei7A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents txtFudosanKazei5B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei5C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei5E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei5D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei6A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei5A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Row labels exist for rows 5 to 11, 13 and 14; row 12 has editors but no lblFudosanKazei12
    ''' field.
    ''' </summary>
    Friend WithEvents lblFudosanKazei14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei5 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These fields are Friend, so other classes in the same assembly can reach the controls
    ''' directly as well as through the form.
    ''' </summary>
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine

    ''' <summary>
    ''' テキストボックスの配列
    ''' </summary>
    ''' <remarks>コンストラクタでの初期化不可</remarks>
    Private m_numericEditors() As JalnorexNumericEditor

    ''' <summary>
    ''' テキストボックスの配列
    ''' </summary>
    ''' <remarks>コンストラクタでの初期化不可</remarks>
    Private m_groupDNumericEditors() As JalnorexNumericEditor

    ''' <summary>
    ''' テキストボックスの配列
    ''' </summary>
    ''' <remarks>コンストラクタでの初期化不可</remarks>
    Private m_groupENumericEditors() As JalnorexNumericEditor

    ''' <summary>
    ''' テキストボックスの配列
    ''' </summary>
    ''' <remarks>コンストラクタでの初期化不可</remarks>
    Private m_textEditors() As JalnorexTextEditor

    ''' <summary>
    ''' テキスト項目を同じ入力時幅とした後に、初めて手入力を行うかどうかのフラグ
    ''' </summary>
    Private m_IsEqualizeTextFirstSet As Boolean = True

End Class
