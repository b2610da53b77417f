' Partial form class deriving from frmShz8PerTreePageBase. This part only declares state: a
' components container, many WithEvents control fields, an overwrite controller built with the
' form itself during field initialization, a Boolean flag, one remembered radio button and two
' strings. Because the controls are WithEvents, any Handles clauses on them rebind automatically
' whenever a field is assigned. Every reference field here starts as Nothing until code assigns
' it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerShinkokushoIppan
	Inherits frmShz8PerTreePageBase

	''' <summary>
	''' Has no initializer, so it stays Nothing until assigned; code that adds to it or disposes it
	''' must allow for Nothing.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' As a WithEvents field, assigning a new editor here detaches handlers declared with Handles
	''' from the old instance and attaches them to the new one. Friend access lets other code in the
	''' same assembly reach it.
	''' </summary>
	Friend WithEvents txtZeirishiName As Framework.UI.JalnorexResultTextEditor
	Friend WithEvents txtJimushoName As Framework.UI.JalnorexResultTextEditor
	Friend WithEvents lblZeirishi1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblZeirishiTel1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblNozeichiTel2 As Framework.UI.JalnorexLabel
	Friend WithEvents lblZeirishiTel2 As Framework.UI.JalnorexLabel
	''' <summary>
	''' Line controls are also declared WithEvents, so they take part in the same automatic handler
	''' rebinding as the input controls.
	''' </summary>
	Friend WithEvents JalnorexLine105 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
	Friend WithEvents lblTitle1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblTitle2 As Framework.UI.JalnorexLabel
	Friend WithEvents txtIppanKingaku26 As Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents pnlZeirishiho As Framework.UI.JalnorexPanel
	Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
	Friend WithEvents lblZeirishiho33Jo2x1 As Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
	Friend WithEvents lblZeirishiho30Jo2 As Framework.UI.JalnorexLabel
	Friend WithEvents lblZeirishiho30Jo1 As Framework.UI.JalnorexLabel
	Friend WithEvents lblZeirishiho33Jo2x2 As Framework.UI.JalnorexLabel
	''' <summary>
	''' Like the other controls, these combo editors are Nothing until created and assigned, so
	''' reading them before that fails.
	''' </summary>
	Friend WithEvents txtZeirishiho33Jo2Kbn As Framework.UI.JalnorexResultComboEditor
	Friend WithEvents txtZeirishiho30JoKbn As Framework.UI.JalnorexResultComboEditor
	Friend WithEvents lblShidoDate2 As Framework.UI.JalnorexLabel
	Friend WithEvents pnlNobebaraiKijun As Framework.UI.JalnorexPanel
	Friend WithEvents pnlKappuKijun As Framework.UI.JalnorexPanel
	Friend WithEvents pnlTokurei As Framework.UI.JalnorexPanel
	Friend WithEvents pnlkGenkinShugi As Framework.UI.JalnorexPanel
	Friend WithEvents pnlKojiShinkoKijun As Framework.UI.JalnorexPanel
	Friend WithEvents DeductionTaxPanel As Framework.UI.JalnorexPanel
	Friend WithEvents chkNewCoronaKigenEnchoKbn As Framework.UI.JalnorexCheckEditor
	Friend WithEvents pnlShinkokushoYoshiki2Kbn As Framework.UI.JalnorexPanel
	Friend WithEvents optShinkokushoYoshiki2Kbn0 As Framework.UI.JalnorexRadioButton
	Friend WithEvents lblShinkokushoYoshiki2Kbn As Framework.UI.JalnorexLabel
	Friend WithEvents optShinkokushoYoshiki2Kbn1 As Framework.UI.JalnorexRadioButton
	Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
	Friend WithEvents chkFurikaeKeizokuKbn As Framework.UI.JalnorexCheckEditor
	Friend WithEvents AccountChangeCheck As Framework.UI.JalnorexCheckEditor
	Friend WithEvents pnlTsuchiKiboKbn As Framework.UI.JalnorexPanel
	Friend WithEvents lblTsuchiKiboKbn As Framework.UI.JalnorexLabel
	Friend WithEvents chkTsuchiKiboKbn As Framework.UI.JalnorexCheckEditor
	Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
	Friend WithEvents lblShuturyokuYoshiki As Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
	Friend WithEvents AccountChangeLabel As Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
	Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine

	''' <summary>上書き制御</summary>
	Private m_overWriteControler As New ShzOverWriteControler(Me)

	''' <summary>
	''' As a Boolean field, this starts as False when the form object is created and changes only
	''' when code assigns it.
	''' </summary>
	Private m_isFinishedLoading As Boolean

	''' <summary>
	''' This holds a single radio button reference and is Nothing until first assigned, so code that
	''' reads it must handle Nothing. Its declared type accepts any JalnorexRadioButton, not only
	''' the three optKoujoZeigakuCalc buttons.
	''' </summary>
	Private m_beforeSelectedKoujoZeigakuCalc As Framework.UI.JalnorexRadioButton

	''' <summary>
	''' Starts as Nothing rather than an empty string, so comparisons or string calls on it must
	''' handle Nothing.
	''' </summary>
	Private jimushoName As String

	''' <summary>
	''' Like jimushoName, this starts as Nothing until it is assigned.
	''' </summary>
	Private zeirishiName As String

End Class
