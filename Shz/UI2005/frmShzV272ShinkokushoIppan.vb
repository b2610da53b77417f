' Declares the controls of a tax-form page as fields, along with the private state the page keeps.
' The page is a designer-generated partial class built on frmShz8PerTreePageBase. The controls are
' labels, line shapes, panels, check editors, numeric, text and phone editors, and result text
' editors. The state is an overwrite controller bound to this form, an array of result numeric
' editors that starts empty, a loading flag, a form-style string, a remembered radio button and
' two strings under the data-binding region.
Imports Common.Notify
Imports Common.UI
Imports Common.UI.ServiceGateway
Imports Common.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.FunctionCommon
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UiServiceGateway2005
Imports Common.UiServiceGateway.CommonFunction
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.BLService
Imports Jalnorex.Ixvorio.Framework.Report.Engine.ReportElement
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Container of the designer pattern; no line here assigns it, so it is Nothing until something
    ''' sets it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is Friend WithEvents, so other code in the assembly can reach it and handlers
    ''' can attach through Handles clauses; assigning a new control to one of these fields detaches
    ''' those handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents lblSenYen1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiwakeKbn3P As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiwakeKbn4P1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl12Uchiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSankoJiko As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkinShugi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojiShinkoKijun2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNobebaraiKijun2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFukijiko As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokurei3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkinShugi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojiShinkoKijun1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNobebaraiKijun1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKappuKijun1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblYubinkyokuName2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents chkKappuKijunMuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKappuKijunYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblKappuKijun2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents pnlLeft2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Typed as a transparent label, unlike the ordinary labels around it, so code treating all
    ''' labels alike must allow for this type.
    ''' </summary>
    Friend WithEvents lblIppanKingaku26No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblBango25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Declared with the plain numeric editor type rather than the result numeric editor type, so
    ''' it cannot be placed in m_shudoResultNumericEditors.
    ''' </summary>
    Friend WithEvents txtIppanKingaku26 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblIppanKingaku26x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKakuninShiyorui1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents chkTokuKazeiBepyoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblMimotoKakunin12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHojinKojinNumberFuyou As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojinNumberStatus As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Phone input uses the dedicated phone editor type, as does txtZeirishiTel, not the generic
    ''' text editor used for txtHojinNumber.
    ''' </summary>
    Friend WithEvents txtNozeichiTel As Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
    Friend WithEvents pnlZeirishiOin As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblZeirishi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtZeirishiTel As Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
    ''' <summary>
    ''' These two fields use the result text editor type, which differs from the plain text editor
    ''' used elsewhere in this form.
    ''' </summary>
    Friend WithEvents txtZeirishiName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtJimushoName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblZeirishi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishiTel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeichiTel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishiTel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine105 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine

#Region "プロパティ"

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>
    ''' The element type is JalnorexResultNumericEditor, so only fields of that type can be stored
    ''' here. Among the amount editors these are txtIppanKingaku1–6 and 15–18, and the 3P, 4P and
    ''' 6.3P breakdown fields. The plain JalnorexNumericEditor fields cannot be stored here.
    ''' </summary>
    Private m_shudoResultNumericEditors() As JalnorexResultNumericEditor = {}

    ''' <summary>
    ''' Defaults to False; no line here sets it, so it stays False until assigned.
    ''' </summary>
    Private m_isFinishedLoading As Boolean

    Private m_fuhyoYoshikiKbn As String '「帳票_表式区分」Inputタグの値

    ''' <summary>
    ''' Holds a radio button reference that is Nothing until assigned; as a plain field, not
    ''' WithEvents, it attaches no event handlers to the button it refers to.
    ''' </summary>
    Private m_beforeSelectedKoujoZeigakuCalc As JalnorexRadioButton
#End Region

#Region "データバインドを制御するプロパティ"
    ''' <summary>
    ''' These two strings default to Nothing and are kept apart from the controls' own text.
    ''' </summary>
    Private jimushoName As String
    Private zeirishiName As String
#End Region


End Class
