Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Common.Base

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzV272ShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field below is Friend WithEvents. WithEvents lets a Handles clause in any part
    ''' of this partial class bind to the control's events, and assigning a new instance to the
    ''' field moves those bindings to it automatically. Each field is Nothing until it is assigned,
    ''' so reaching one before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents lblBango7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtKaniKingaku8, txtKaniKingaku7 and txtKaniKingaku26 are the only numeric editors in this
    ''' block. Everything else up to lblKojinNumberStatus is a label, a line, a panel or a fix
    ''' guide.
    ''' </summary>
    Friend WithEvents txtKaniKingaku8 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKaniKingaku8x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku8x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKaniKingaku7 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKaniKingaku7x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku7x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku6x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku6x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku5x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents DeductionTaxLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku4x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku4x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku3x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku2x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku2x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKaniKingaku1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku1x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShohizeiKeisan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents pnlLeft2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' lblKaniKingaku26x2 is the only transparent label here. It is declared as
    ''' JalnorexTransparentLabel while its partner lblKaniKingaku26x1 is a plain JalnorexLabel, so
    ''' code that handles the pair through one label type must allow for the difference.
    ''' </summary>
    Friend WithEvents lblKaniKingaku26x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblBango25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKaniKingaku26 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKaniKingaku26x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine66 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblKakuninShiyorui1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninShiyorui2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninShiyorui22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninShiyorui23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninShiyorui21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojinHojinNumber1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojinHojinNumber12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojinHojinNumber11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojinHojinNumber2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtHojinNumber, lblKojinNumberStatus and lblHojinKojinNumberFuyou are passed together to
    ''' ShzUICommon.HojinKojinNumberDisply from txtFromKazeiKikan_Validated, with the user context,
    ''' CommonDS.ShzKomonsakiInfoData and the taxable-period start value. Their display is therefore
    ''' refreshed each time that date passes validation, and renaming or removing any of the three
    ''' breaks that call.
    ''' </summary>
    Friend WithEvents txtHojinNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' That call passes this label third, after txtHojinNumber and lblKojinNumberStatus, although
    ''' it is declared before lblKojinNumberStatus here. Declaration order has no effect on the
    ''' argument order.
    ''' </summary>
    Friend WithEvents lblHojinKojinNumberFuyou As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This label is the second argument of HojinKojinNumberDisply, between txtHojinNumber and
    ''' lblHojinKojinNumberFuyou.
    ''' </summary>
    Friend WithEvents lblKojinNumberStatus As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlZeirishiOin As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' txtZeirishiName and txtJimushoName are result text editors. The String fields zeirishiName
    ''' and jimushoName declared further down are separate members, start as Nothing and do not
    ''' follow these controls' text by themselves.
    ''' </summary>
    Friend WithEvents txtZeirishiName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtJimushoName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblZeirishiTel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine105 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtZeirishiTel As Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
    Friend WithEvents lblZeirishi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtNozeichiTel As Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
    Friend WithEvents lblNozeichiTel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishiTel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the last WithEvents control. The fields after it are plain private fields, so no
    ''' Handles clause can bind to them. m_overWriteControler is created with Me when the form is
    ''' constructed and is shared by the address overwrite handler through its ChangeOverWrite call,
    ''' while m_isFinishedLoading stays False until set, which keeps the bank selection handler from
    ''' filling the branch, deposit type and account number.
    ''' </summary>
    Friend WithEvents JalnorexLine81 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine

    ''' <summary>上書き制御クラス。</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>
    ''' Like every Boolean field, this starts as False until code in this class sets it.
    ''' </summary>
    Private m_isFinishedLoading As Boolean
    ''' <summary>様式区分</summary>
    Private m_fuhyoYoshikiKbn As String
    ''' <summary>上書き対象項目であるか否か</summary>
    Private m_isUseOverWriteKomoku1 As Boolean
    ''' <summary>上書き対象項目であるか否か</summary>
    Private m_isUseOverWriteKomoku15 As Boolean
    ''' <summary>
    ''' This starts as Nothing, not as an empty string. VB's = and &lt;&gt; treat Nothing and "" as
    ''' equal, but calling a String method on it directly throws NullReferenceException.
    ''' </summary>
    Private jimushoName As String
    ''' <summary>
    ''' The same Nothing default applies here as to jimushoName.
    ''' </summary>
    Private zeirishiName As String

End Class
