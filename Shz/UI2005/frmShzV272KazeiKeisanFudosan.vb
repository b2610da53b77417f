' Declares the designer half of a form page derived from frmShz8PerTreePageBase: a grid of numeric
' editors with row-number labels, yen-unit labels, header labels, ruling lines, a header panel and
' a fix guide. The constructor builds these controls through InitializeComponent. Dispose releases
' the components container before handing disposal to the base page. Two editor lists and a
' first-set flag are also kept as shared state; nothing in this part adds to the lists or reads
' the flag.
Option Strict On
Option Explicit On

''' <summary>課税取引禁止ページクラス</summary>
''' <remarks>共通画面を使用しておりますので、サブシステム側での変更を禁じます。</remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.1.1")> _
Partial Public Class frmShzV272KazeiKeisanFudosan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Row-number labels cover rows 1 to 10 and row 15; their numbering matches the rows of the
    ''' editors below.
    ''' </summary>
    Friend WithEvents lblFudosanKazei10No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei9No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei8No As Framework.UI.JalnorexLabel
    Friend WithEvents lblHitsuyoKeihi As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Numeric editors are named by row (1 to 4, plus 15) and column letter A to C; row 15 has only
    ''' an A column.
    ''' </summary>
    Friend WithEvents txtFudosanKazei4C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei4B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei4A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei2B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei2C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei2A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei1C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei1B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei1A As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Line controls draw the grid's ruling; their numbers are not contiguous, so a new line cannot
    ''' be placed by counting the existing fields.
    ''' </summary>
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents lblYenC As Framework.UI.JalnorexLabel
    Friend WithEvents lblYenB As Framework.UI.JalnorexLabel
    Friend WithEvents lblYenA As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei7No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei6No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei5No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei4No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei3No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei1No As Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuTotal As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Header panel that holds the column caption labels declared after it.
    ''' </summary>
    Friend WithEvents pnlHeader As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKazeiTorihikiKingakuC2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiTorihikiB2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKetusanGakuA2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiTorihikiKingakuC1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiTorihikiB1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKetusanGakuA1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKamoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents lblFudosanSyotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiTorihikiF As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei15No As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine151 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine155 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine152 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine156 As Framework.UI.JalnorexLine
    Friend WithEvents txtFudosanKazei15A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine157 As Framework.UI.JalnorexLine
    Friend WithEvents lblSasihikiKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine161 As Framework.UI.JalnorexLine
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide

#Region "宣言"

    ''' <summary> 数値入力 </summary>
    Private m_numericEditors As New List(Of Framework.UI.JalnorexNumericEditor)
    ''' <summary> 文字列入力 </summary>
    Private m_textEditors As New List(Of Framework.UI.JalnorexTextEditor)


    ''' <summary>
    ''' Field initializers run before the constructor body, so this flag is already True while
    ''' InitializeComponent creates the controls.
    ''' </summary>
    Private m_IsEqualizeTextFirstSet As Boolean = True
#End Region

#Region "コンストラクタ"

    ''' <summary>コンストラクタ</summary>
    ''' <remarks></remarks>
    Public Sub New()


        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()


    End Sub

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even when disposing the container throws, so the
        ' base page still releases its own resources.
        Try
            ' The container is disposed only on the explicit-dispose path (disposing True) and
            ' only when it exists; on the finalizer path managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The disposing flag is passed through unchanged, so the base page makes the same
            ' managed/unmanaged choice as this override.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
