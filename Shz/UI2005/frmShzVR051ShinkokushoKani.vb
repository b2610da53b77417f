' Declares the form's controls as Friend WithEvents fields and holds its private state, so
' handlers elsewhere in the class can bind to these controls through Handles clauses. The private
' state is an overwrite controller, two flags and two name strings. One flag records whether the
' form has finished showing and the other whether it was started in overwrite mode. The overwrite
' controller is built in a field initializer that passes Me, so it receives the form before any
' constructor code after the base call has run.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR051ShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Line controls are WithEvents fields like the editors, so assigning a new instance to one
    ''' moves any Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents JalnorexLine105 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' These two fields use the txt prefix but are declared as JalnorexResultComboEditor. Code must
    ''' treat them as combo editors, not text editors.
    ''' </summary>
    Friend WithEvents txtZeirishiho30JoKbn As Framework.UI.JalnorexResultComboEditor
    ''' <summary>
    ''' This field is the second of the two combo editors described above and follows the same rule.
    ''' </summary>
    Friend WithEvents txtZeirishiho33Jo2Kbn As Framework.UI.JalnorexResultComboEditor
    Friend WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    Friend WithEvents pnlKojiShinkoKijun As Framework.UI.JalnorexPanel
    Friend WithEvents pnlTokurei As Framework.UI.JalnorexPanel
    Friend WithEvents pnlGenkinShugi As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' This is the only numeric editor among these fields, so its value reaches code as a number,
    ''' while the neighbouring check, combo and text editors give other kinds of value.
    ''' </summary>
    Friend WithEvents txtKaniKingaku15 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents pnlTsuchiKiboKbn As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents lblKozaDoiKbn As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The check editor and pnlTsuchiKiboKbn share a name suffix but are separate controls, so
    ''' enabling or showing one does not by itself change the other.
    ''' </summary>
    Friend WithEvents chkTsuchiKiboKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKozaDoiKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents chkNiwaritokureiKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine87 As Framework.UI.JalnorexLine
    Friend WithEvents lblZipCodeKigo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine89 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The declaration order of the two furigana editors, 2 before 1, has no effect on tab order or
    ''' layout, which come from the controls' own properties.
    ''' </summary>
    Friend WithEvents txtNozeichiAddressFurigana2 As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtNozeichiAddressFurigana1 As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents JalnorexLine90 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihoShohizeiKeisan As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine88 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine99 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Framework.UI.JalnorexLine
    Friend WithEvents lblNozeichiAddressFurigana As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Unlike the other text fields this is a masked editor, so what the user can type is limited
    ''' by its mask rather than accepted as free text.
    ''' </summary>
    Friend WithEvents txtNozeichiYubin As Framework.UI.JalnorexResultMaskedEdit
    Friend WithEvents JalnorexLine100 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine104 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine107 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine108 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine109 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine110 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine111 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine106 As Framework.UI.JalnorexLine
    Friend WithEvents lblDaihyoshaName3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYago3 As Framework.UI.JalnorexLabel

#Region "プライベート変数"

    '上書き制御クラス
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    'Formが表示し終わっているか否か
    Private m_isFinishedLoading As Boolean
    '上書きモードで起動していた物かどうか
    Private m_isUseOverWrite As Boolean

    '事務所名
    Private jimushoName As String
    '税理士名
    Private zeirishiName As String

#End Region

End Class
