' Declares the controls of one Windows Forms page that inherits frmShzTreePageBase: numeric
' editors, one text editor, labels, transparent labels, panels and drawn lines, plus a
' write-control helper built with the form itself. The constructor's call to InitializeComponent
' creates these controls and assigns them to the WithEvents fields, so event handlers declared
' with Handles attach only from that point on. The only disposable state kept here is the
' designer's components container. Dispose releases that container before handing over to the base
' form, and does so only on the managed path.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>課税仕入れ区分の登録を行います</summary>
<ClassVersion("1.2.0")> Partial Public Class frmShzKazeiShire
	Inherits frmShzTreePageBase
	''' <summary>書き込み制御処理クラス</summary>
	Private shzOverWriteControler As New ShzOverWriteControler(Me)

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' VB runs field initializers after the implicit base constructor and before this body, so
    ''' ShzOverWriteControler receives Me while every control field below is still Nothing.
    ''' InitializeComponent must stay the first statement here; any setup that reads a control has
    ''' to come after it, or it meets a null reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

	''' <summary>Windows フォーム デザイナで必要です。</summary>
	Private components As System.ComponentModel.IContainer

    ''' <param name="disposing">アンマネージ リソースを解放する場合は true。
    ''' マネージ リソースだけを解放する場合は false。</param>
    ''' <remarks>
    ''' Dispose メソッドは、オーバーライドして
    ''' コンポーネントの一覧から後始末コードをクリーンアップする必要があります。
    ''' </remarks>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is true only on an explicit Dispose call, not on a finalizer call; only then
        ' may other managed objects still be touched, so the container is released on that path
        ' alone.
        If disposing Then
            ' components stays Nothing when the designer created no components that need the
            ' container, so skipping Nothing avoids a NullReferenceException on forms without any.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both the managed and the finalizer paths, after this form's own container is
        ' gone, so the base form's cleanup always happens exactly once per call and never before
        ' the local resources are released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <remarks>
    ''' Windows フォーム デザイナで必要です。
    ''' 変更するには、Windows フォーム デザイナ を使用して行ってください。
    ''' コード エディタを使用して変更しないでください。
    ''' </remarks>
    Friend WithEvents JalnorexLine39 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' These JalnorexLine fields are numbered 1 to 39 with gaps, since 31, 32 and 37 are absent.
    ''' The numbers are declaration names only and say nothing about order on screen, so code must
    ''' not loop over them by building names from a counter.
    ''' </summary>
    Friend WithEvents JalnorexLine38 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtSEigyo1 and txtSEigyo2 are JalnorexResultNumericEditor, while txtSEigyo3 is a plain
    ''' JalnorexNumericEditor. The same split holds for the farming fields 4, 5 and 6 and the
    ''' real-estate fields 7, 8 and 9. Any change to one of these types must match the type
    ''' constructed in InitializeComponent, or the assignment there no longer compiles.
    ''' </summary>
    Friend WithEvents txtSEigyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSEigyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSEigyo3 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSNougyo5 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSNougyo4 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSNougyo6 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtKaribarai belongs to none of the numbered Eigyo, Nougyo, Fudousan, Shotoku or Shisan
    ''' groups. Its value is not tied to any row label by a matching suffix, so its meaning has to
    ''' be read from the layout.
    ''' </summary>
    Friend WithEvents txtKaribarai As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSFudousan8 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSFudousan7 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Two editors end in 16, txtSKeisan16 and txtSTotal16, while one ends in 17. A row number in a
    ''' name therefore does not pick out a single editor, and lookups by suffix must expect
    ''' duplicates.
    ''' </summary>
    Friend WithEvents txtSKekka17 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSKeisan16 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSTotal16 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSShisan15 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSShisan14 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSShisan13 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The Shotoku editors 10 to 12 and the Shisan editors 13 to 15 are all plain
    ''' JalnorexNumericEditor, unlike the first and second editors of the Eigyo, Nougyo and Fudousan
    ''' groups. Code that handles both kinds must not cast one to the other.
    ''' </summary>
    Friend WithEvents txtSShotoku12 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSShotoku11 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSShotoku10 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSFudousan9 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtSShotoku is a JalnorexTextEditor, not a numeric editor, so any code that treats it like
    ''' its numbered neighbours has to read and write it as text.
    ''' </summary>
    Friend WithEvents txtSShotoku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Because of WithEvents, each of these fields is backed by a property. Assigning a new control
    ''' to one at run time detaches Handles handlers from the old instance and attaches them to the
    ''' new one.
    ''' </summary>
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' pnlHeader and pnlBody are the two JalnorexPanel containers. Whichever of them a control sits
    ''' in decides where it lies on the page, and moving a control between them changes its parent
    ''' but not its field.
    ''' </summary>
    Friend WithEvents pnlHeader As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlBody As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' lblMaru1 to lblMaru6 are the only JalnorexTransparentLabel fields. Changing one to a plain
    ''' JalnorexLabel means changing the type built in InitializeComponent as well.
    ''' </summary>
    Friend WithEvents lblMaru5 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblMaru6 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblMaru4 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblMaru3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblMaru2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblMaru1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNaiyo3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNaiyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' linWaru is a JalnorexLine like the numbered lines, but it has its own name so that code can
    ''' refer to it directly. Renaming it means updating every reference, including those in
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents linWaru As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lbl105 and lbl4 follow a different naming style from the lblNo, lblMeisai and lblNaiyo
    ''' series, so a search by name pattern will miss them.
    ''' </summary>
    Friend WithEvents lbl105 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisan1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl16Kingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblNaiyo and lblMeisai pairs run from 9 down to 1, but lblNaiyo2 and lblNaiyo3 appear
    ''' earlier and there is no lblMeisai paired with every lblNaiyo. Code must not assume each row
    ''' owns both labels.
    ''' </summary>
    Friend WithEvents lblNaiyo9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNaiyo8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNaiyo7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNaiyo6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNaiyo5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNaiyo4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNaiyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGyoumu2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGyoumu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotoku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudousan2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudousan1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblNo labels cover 1 to 17 and are declared out of numeric order, 17, 15 and 16 first.
    ''' Iterating by field order does not give row order.
    ''' </summary>
    Friend WithEvents lblNo17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShouhizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblTotal16 shares its suffix with txtSTotal16 and lbl16Kingaku. In names here, 16 marks a
    ''' group of related controls and not one control.
    ''' </summary>
    Friend WithEvents lblTotal16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNougyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblEigyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiiredaka As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisai2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblSetumei17 is the last declared control and the only lblSetumei field, sharing the 17
    ''' suffix with lblNo17 and txtSKekka17.
    ''' </summary>
    Friend WithEvents lblSetumei17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

#End Region


End Class
