' Declares the controls of a data-entry form derived from frmShz8PerTreePageBase: numeric,
' result-numeric, text and date editors, plus labels, lines and panels, all held as WithEvents
' fields. The form also keeps an overwrite controller bound to itself and two arrays typed by
' numeric editor class. Construction runs InitializeComponent. Dispose releases the component
' container and then hands off to the base form.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerT05x02x
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, any handler declared with Handles on them is attached
    ''' when the field is assigned. If the field is reassigned, the handler moves to the new
    ''' instance, so swapping a control object keeps its event wiring.
    ''' </summary>
    Friend WithEvents txtKingaku3_1 As JalnorexNumericEditor
    Friend WithEvents txtKingaku2_2 As JalnorexNumericEditor
    Friend WithEvents txtKingaku2_1 As JalnorexNumericEditor
    Friend WithEvents lblKingaku1_2Yen As JalnorexLabel
    Friend WithEvents txtKingaku1_2 As JalnorexNumericEditor
    Friend WithEvents txtKingaku1_1 As JalnorexNumericEditor
    Friend WithEvents txtKingaku9 As JalnorexNumericEditor
    Friend WithEvents txtKingaku8 As JalnorexNumericEditor
    ''' <summary>
    ''' Five numeric fields here use JalnorexResultNumericEditor: txtKingaku9_2, txtKingaku9_1,
    ''' txtKingaku8_2 and the two txtKazeiUriageRate6 editors. Every other numeric field is a plain
    ''' JalnorexNumericEditor.
    ''' </summary>
    Friend WithEvents txtKingaku9_2 As JalnorexResultNumericEditor
    Friend WithEvents txtKingaku9_1 As JalnorexResultNumericEditor
    Friend WithEvents txtKingaku8_2 As JalnorexResultNumericEditor
    Friend WithEvents txtJigyoName2 As JalnorexTextEditor
    Friend WithEvents txtJigyoName1 As JalnorexTextEditor
    Friend WithEvents JalnorexLine60 As JalnorexLine
    Friend WithEvents lblKingaku8Yen As JalnorexLabel
    Friend WithEvents lblKingaku7_2Yen As JalnorexLabel
    Friend WithEvents lblKingaku7_1Yen As JalnorexLabel
    Friend WithEvents txtKingaku12 As JalnorexNumericEditor
    Friend WithEvents lblKazeiUriageRate6_2x2 As JalnorexLabel
    Friend WithEvents txtKazeiUriageRate6_2 As JalnorexResultNumericEditor
    Friend WithEvents lblKazeiUriageRate6_2x1 As JalnorexLabel
    Friend WithEvents lblKazeiUriageRate6_2x3 As JalnorexLabel
    Friend WithEvents lblKazeiUriageRate6_1x2 As JalnorexLabel
    Friend WithEvents txtKazeiUriageRate6_1 As JalnorexResultNumericEditor
    Friend WithEvents lblKazeiUriageRate6_1x1 As JalnorexLabel
    Friend WithEvents lblKazeiUriageRate6_1x3 As JalnorexLabel
    Friend WithEvents txtKingaku11 As JalnorexNumericEditor
    Friend WithEvents txtKingaku10 As JalnorexNumericEditor
    Friend WithEvents JalnorexLine56 As JalnorexLine
    Friend WithEvents lblKingaku2x2 As JalnorexLabel
    Friend WithEvents pnlInput4 As JalnorexPanel
    Friend WithEvents lblKingaku13x3 As JalnorexLabel
    Friend WithEvents txtKingaku13 As JalnorexNumericEditor
    Friend WithEvents lblKingaku12No As JalnorexLabel
    Friend WithEvents JalnorexLine61 As JalnorexLine
    Friend WithEvents lblKingaku12Yen As JalnorexLabel
    Friend WithEvents lblKingaku13x1 As JalnorexLabel
    Friend WithEvents lblKingaku13x2 As JalnorexLabel
    Friend WithEvents lblKingaku12x1 As JalnorexLabel
    Friend WithEvents lblKingaku13No As JalnorexLabel
    Friend WithEvents lblKingaku12x2 As JalnorexLabel
    Friend WithEvents JalnorexLine65 As JalnorexLine
    Friend WithEvents JalnorexLine66 As JalnorexLine
    Friend WithEvents JalnorexLine67 As JalnorexLine
    Friend WithEvents lblZenjigyo As JalnorexLabel
    Friend WithEvents JalnorexLine68 As JalnorexLine
    Friend WithEvents JalnorexLine69 As JalnorexLine
    Friend WithEvents JalnorexLine70 As JalnorexLine
    Friend WithEvents JalnorexLine71 As JalnorexLine
    Friend WithEvents pnlInput1 As JalnorexPanel
    Friend WithEvents lblName2 As JalnorexLabel
    ''' <summary>
    ''' The two target-period fields use the Result date editor type, while the taxable-period
    ''' fields below use JalnorexDateTimeEditor2. Swapping these types changes which of the two
    ''' classes' behaviour the header dates get.
    ''' </summary>
    Friend WithEvents txtToTaishoKikan As JalnorexResultDateTimeEditor2
    Friend WithEvents txtFromTaishoKikan As JalnorexResultDateTimeEditor2
    Friend WithEvents lblTaishoKikan2 As JalnorexLabel
    Friend WithEvents txtToKazeiKikan As JalnorexDateTimeEditor2
    Friend WithEvents lblName1 As JalnorexLabel
    Friend WithEvents txtFromKazeiKikan As JalnorexDateTimeEditor2
    Friend WithEvents txtName As JalnorexTextEditor
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents lblKazeiKikan2 As JalnorexLabel
    Friend WithEvents lblTaishoKikan1 As JalnorexLabel
    Friend WithEvents JalnorexLine21 As JalnorexLine
    Friend WithEvents lblKazeiKikan1 As JalnorexLabel
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents JalnorexLine24 As JalnorexLine
    Friend WithEvents JalnorexLine25 As JalnorexLine
    Friend WithEvents JalnorexLine26 As JalnorexLine
    Friend WithEvents JalnorexLine63 As JalnorexLine
    Friend WithEvents lblKingaku8x3 As JalnorexLabel
    Friend WithEvents lblKingaku12x3 As JalnorexLabel

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>
    ''' The two arrays are typed by editor class. A control can only go into the array whose element
    ''' type matches its declared type above, so changing a field between JalnorexNumericEditor and
    ''' JalnorexResultNumericEditor affects which array can hold it.
    ''' </summary>
    Private m_numericEditors() As JalnorexNumericEditor
    ''' <summary>
    ''' Both arrays are Nothing until something assigns them, so looping over them or reading Length
    ''' before then throws NullReferenceException.
    ''' </summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

    ''' <summary>
    ''' In VB, field initializers run after the base constructor and before this body, so
    ''' m_overWriteControler is built with Me before InitializeComponent runs. At that point the
    ''' controller receives a form whose control fields are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures MyBase.Dispose still runs if disposing the container throws, so the
        ' base form's own cleanup is never skipped.
        Try
            ' When disposing is False (the finalizer path), other managed objects are left alone.
            ' The components container can be Nothing, so the check avoids a null call in that
            ' case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal comes last, after this form's own container has been released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
