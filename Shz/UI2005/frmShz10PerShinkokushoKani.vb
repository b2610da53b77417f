Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win.UltraWinGrid
Imports Jalnorex.Ixvorio.Framework.Library.StringLibrary
Imports Jalnorex.Ixvorio.Common.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.SvcExporter

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field in this part is Friend, so any code in the assembly can read it or put a
    ''' different control into it. Assigning to a WithEvents field moves the handlers bound by
    ''' Handles clauses from the old control to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents lblBango31 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents lblKazeiUriage1Kingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblUriageWariai As Framework.UI.JalnorexLabel
    Friend WithEvents lblBangoSpace1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTani As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriagedaka As Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKbn As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents lblKozaBango As Framework.UI.JalnorexLabel
    Friend WithEvents lblSankoJiko As Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkinShugi2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFukijiko As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango30 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango29 As Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkinShugi1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango28 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojiShinkoKijun1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango27 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNobebaraiKijun1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango26 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKappuKijun1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokinNo2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' frmShz6ShuShinkokushoKani declares Private fields with these same names. The two forms are
    ''' separate classes, so a Handles clause in that class binds only to that class's controls and
    ''' never fires for the check editors declared here.
    ''' </summary>
    Friend WithEvents chkKappuKijunMuko As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKappuKijunYuko As Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblKappuKijun2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokurei3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' A Yuko/Muko pair is kept exclusive only by CheckedChanged handlers in the class that owns
    ''' the fields. Moving or renaming one of these two fields therefore needs a matching change in
    ''' any handler of this class that names it.
    ''' </summary>
    Friend WithEvents chkTokureitekiyoMuko As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTokureitekiyoYuko As Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblTokureitekiyo2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents pnlLeft1 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The kani amounts numbered 1 to 6, 15, 17, 18 and 26 are JalnorexResultNumericEditor, and the
    ''' other numbered amounts are JalnorexNumericEditor. Code that loops over these amounts by
    ''' number has to handle both classes.
    ''' </summary>
    Friend WithEvents txtKaniKingaku6 As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Some row captions are JalnorexTransparentLabel and others are JalnorexLabel. Code that
    ''' locates labels by type will not find both kinds with a single type test.
    ''' </summary>
    Friend WithEvents lblKaniKingaku22x3 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The caption parts for amount 22 mix types: the x3 part is transparent, while the x1 and x2
    ''' parts are plain labels. Restyling one part does not restyle the others.
    ''' </summary>
    Friend WithEvents lblKaniKingaku22x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku23x3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKaniKingaku23x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku23x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine69 As Framework.UI.JalnorexLine
    Friend WithEvents lblKaniKingaku22x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Friend WithEvents lblKaniKingaku5x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku5x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine67 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The editors are declared out of numeric order (18, 17, 5, 23, 20, 22, 25, 14, ...). Search
    ''' by name when adding or removing an amount, rather than taking the declaration list as a
    ''' guide to which numbers exist.
    ''' </summary>
    Friend WithEvents txtKaniKingaku18 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku17 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku5 As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' txtKaniKingaku23 is a plain JalnorexNumericEditor even though its caption part
    ''' lblKaniKingaku23x3 is transparent. The editor class and the caption class are chosen
    ''' separately for each row.
    ''' </summary>
    Friend WithEvents txtKaniKingaku23 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku20 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku22 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku25 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku14 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku16 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKaniKingaku16x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku15x1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKaniKingaku21 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku9 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents txtKaniKingaku1 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The lblIppanKingaku…No fields are also split between JalnorexTransparentLabel and
    ''' JalnorexLabel.
    ''' </summary>
    Friend WithEvents lblIppanKingaku25No As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The 22No to 25No captions are all transparent labels, while the lblBango number labels
    ''' beside them are plain JalnorexLabel. The number label and the caption of one row therefore
    ''' do not share a type.
    ''' </summary>
    Friend WithEvents lblIppanKingaku24No As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblBango24 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku25x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKaniKingaku24x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango23 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Amounts 24 and 25 are both plain JalnorexNumericEditor. A change made through the
    ''' JalnorexResultNumericEditor type does not reach them.
    ''' </summary>
    Friend WithEvents txtKaniKingaku24 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShuseiShinkoku2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents lblIppanKingaku23No As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblBango22 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents lblIppanKingaku22No As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblBango21 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine

#Region "フィールド"

    ''' <summary>上書き制御クラス</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' Like any Boolean field this starts False, and it stays False until code sets it.
    ''' </summary>
    Private m_isFinishedLoading As Boolean
    ''' <summary>
    ''' This also starts False until set.
    ''' </summary>
    Private m_isUseOverWrite As Boolean

    ''' <summary>事務所名</summary>
    Private jimushoName As String

    ''' <summary>税理士名</summary>
    Private zeirishiName As String
#End Region

End Class
