Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Partial Public Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFhyo22Kingaku133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemTitleLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageRate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku92 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku113 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku111 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku112 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku122 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku121 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku132 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku131 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKobetsuTaiou = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku142 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku153 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku152 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku151 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku164 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku163 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku162 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku161 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku174 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku172 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku171 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku173 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKojogakuThosei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKojogakuThosei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo22Kingaku183 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku182 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku181 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku193 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku192 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku191 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.LabelSubtraction = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku203 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku202 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku201 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku211 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku212 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku214 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo22Kingaku213 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo22Kingaku223 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblFhyo22Kingaku222 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo22Kingaku221 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiWari2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiWari1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriage2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriage1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtFhyo22Kingaku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblZeiritsuA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo22Kingaku1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine139 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine138 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine137 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine136 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine135 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiUriageRate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiUriageRate3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine132 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine131 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine130 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine129 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine128 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine127 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine126 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine125 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine124 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine123 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine122 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine121 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine120 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine119 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo22Kingaku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine140 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo22Kingaku22D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku21D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku20D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku19D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku18D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku17D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku16D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku15D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku14D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku13D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku12D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku11D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku10D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku9D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku8D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku6D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku22C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku21C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku20C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku19C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku18C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku17C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku16C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku15C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku22B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku21B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku20B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku19B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku18B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku17B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku16B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku15B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku14B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku13B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku11B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku10B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblTotalD1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTotalD2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo22Kingaku21A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku20A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku22A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku19A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku18A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku15A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku14A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku11A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku10A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku17A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku16A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku12A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo22Kingaku13A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.txtFhyo22Kingaku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo22Kingaku8C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.pnlMain.SuspendLayout()
        Me.pnlLabel.SuspendLayout()
        Me.pnlKingaku.SuspendLayout()
        CType(Me.txtFhyo22Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku22D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku21D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku20D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku19D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku18D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku17D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku16D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku15D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku14D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku13D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku12D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku11D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku22C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku21C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku20C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku19C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku18C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku17C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku16C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku15C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku10C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku22B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku21B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku20B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku19B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku18B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku17B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku16B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku15B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku14B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku10B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku21A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku20A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku22A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku19A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku18A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku15A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku14A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku11A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku10A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku17A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku16A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku12A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku13A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo22Kingaku8C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 74
        '
        'lblTitle1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance1
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(456, 16)
        Me.lblTitle1.TabIndex = 61
        Me.lblTitle1.Text = "付表２－(２) 課税売上割合・控除対象仕入税額等の計算表"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.pnlLabel)
        Me.pnlMain.Controls.Add(Me.pnlKingaku)
        Me.pnlMain.Location = New System.Drawing.Point(2, 48)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(846, 456)
        Me.pnlMain.TabIndex = 0
        '
        'pnlLabel
        '
        Me.pnlLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku133)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine64)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku12)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku11)
        Me.pnlLabel.Controls.Add(Me.ItemTitleLabel)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine63)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku22)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku21)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine62)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku33)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku32)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku31)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku41)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine61)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine59)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine58)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku42)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku52)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku51)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku62)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku61)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine57)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku72)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku71)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine3)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriageRate2)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriageRate1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine55)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku82)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku81)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine12)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku92)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku91)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine54)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku102)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku101)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine53)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku113)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku111)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku112)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine38)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku122)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku121)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine19)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku134)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku132)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku131)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine47)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku141)
        Me.pnlLabel.Controls.Add(Me.lblKobetsuTaiou)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine52)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku142)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku153)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku152)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku151)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine48)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine46)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku164)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku163)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku162)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku161)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine45)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku174)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku172)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku171)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku173)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine43)
        Me.pnlLabel.Controls.Add(Me.lblKojogakuThosei2)
        Me.pnlLabel.Controls.Add(Me.lblKojogakuThosei1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku183)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku182)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku181)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine36)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku193)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku192)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku191)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine25)
        Me.pnlLabel.Controls.Add(Me.LabelSubtraction)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine35)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku203)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku202)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku201)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine34)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku211)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku212)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku214)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku213)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine26)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku223)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku222)
        Me.pnlLabel.Controls.Add(Me.lblFhyo22Kingaku221)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine39)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine42)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine50)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine51)
        Me.pnlLabel.Controls.Add(Me.lblKazeiWari2)
        Me.pnlLabel.Controls.Add(Me.lblKazeiWari1)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriage2)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriage1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine40)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine60)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine65)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine44)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine37)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine41)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine56)
        Me.pnlLabel.Location = New System.Drawing.Point(1, 1)
        Me.pnlLabel.Name = "pnlLabel"
        Me.pnlLabel.Size = New System.Drawing.Size(368, 987)
        Me.pnlLabel.TabIndex = 1
        '
        'lblFhyo22Kingaku133
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku133.Appearance = Appearance10
        Me.lblFhyo22Kingaku133.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku133.Location = New System.Drawing.Point(261, 596)
        Me.lblFhyo22Kingaku133.Name = "lblFhyo22Kingaku133"
        Me.lblFhyo22Kingaku133.Size = New System.Drawing.Size(86, 20)
        Me.lblFhyo22Kingaku133.TabIndex = 931
        Me.lblFhyo22Kingaku133.Text = "（⑫の金額）"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 167)
        Me.JalnorexLine64.TabIndex = 929
        Me.JalnorexLine64.TabStop = False
        '
        'lblFhyo22Kingaku12
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku12.Appearance = Appearance11
        Me.lblFhyo22Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku12.Location = New System.Drawing.Point(348, 43)
        Me.lblFhyo22Kingaku12.Name = "lblFhyo22Kingaku12"
        Me.lblFhyo22Kingaku12.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku12.TabIndex = 46
        Me.lblFhyo22Kingaku12.Text = "①"
        '
        'lblFhyo22Kingaku11
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku11.Appearance = Appearance12
        Me.lblFhyo22Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku11.JustifyFull = True
        Me.lblFhyo22Kingaku11.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku11.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku11.Location = New System.Drawing.Point(65, 42)
        Me.lblFhyo22Kingaku11.Name = "lblFhyo22Kingaku11"
        Me.lblFhyo22Kingaku11.Size = New System.Drawing.Size(282, 41)
        Me.lblFhyo22Kingaku11.TabIndex = 49
        Me.lblFhyo22Kingaku11.Text = "課税売上額（税抜き）"
        '
        'ItemTitleLabel
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.ItemTitleLabel.Appearance = Appearance13
        Me.ItemTitleLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemTitleLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemTitleLabel.JustifyFull = True
        Me.ItemTitleLabel.JustifyPaddingLeft = 120
        Me.ItemTitleLabel.JustifyPaddingRight = 120
        Me.ItemTitleLabel.Location = New System.Drawing.Point(2, 2)
        Me.ItemTitleLabel.Name = "lblKomoku"
        Me.ItemTitleLabel.Size = New System.Drawing.Size(365, 38)
        Me.ItemTitleLabel.TabIndex = 629
        Me.ItemTitleLabel.Text = "項目"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 40)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine63.TabIndex = 928
        Me.JalnorexLine63.TabStop = False
        '
        'lblFhyo22Kingaku22
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku22.Appearance = Appearance14
        Me.lblFhyo22Kingaku22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku22.Location = New System.Drawing.Point(348, 84)
        Me.lblFhyo22Kingaku22.Name = "lblFhyo22Kingaku22"
        Me.lblFhyo22Kingaku22.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku22.TabIndex = 58
        Me.lblFhyo22Kingaku22.Text = "②"
        '
        'lblFhyo22Kingaku21
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku21.Appearance = Appearance15
        Me.lblFhyo22Kingaku21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku21.JustifyFull = True
        Me.lblFhyo22Kingaku21.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku21.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku21.Location = New System.Drawing.Point(65, 84)
        Me.lblFhyo22Kingaku21.Name = "lblFhyo22Kingaku21"
        Me.lblFhyo22Kingaku21.Size = New System.Drawing.Size(282, 40)
        Me.lblFhyo22Kingaku21.TabIndex = 50
        Me.lblFhyo22Kingaku21.Text = "免税売上額"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(64, 83)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine62.TabIndex = 927
        Me.JalnorexLine62.TabStop = False
        '
        'lblFhyo22Kingaku33
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku33.Appearance = Appearance16
        Me.lblFhyo22Kingaku33.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku33.Location = New System.Drawing.Point(348, 125)
        Me.lblFhyo22Kingaku33.Name = "lblFhyo22Kingaku33"
        Me.lblFhyo22Kingaku33.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku33.TabIndex = 59
        Me.lblFhyo22Kingaku33.Text = "③"
        '
        'lblFhyo22Kingaku32
        '
        Appearance17.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku32.Appearance = Appearance17
        Me.lblFhyo22Kingaku32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku32.JustifyFull = True
        Me.lblFhyo22Kingaku32.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku32.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku32.Location = New System.Drawing.Point(65, 145)
        Me.lblFhyo22Kingaku32.Name = "lblFhyo22Kingaku32"
        Me.lblFhyo22Kingaku32.Size = New System.Drawing.Size(282, 20)
        Me.lblFhyo22Kingaku32.TabIndex = 631
        Me.lblFhyo22Kingaku32.Text = "海外支店等へ移送した資産の価額"
        '
        'lblFhyo22Kingaku31
        '
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblFhyo22Kingaku31.Appearance = Appearance2
        Me.lblFhyo22Kingaku31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku31.JustifyFull = True
        Me.lblFhyo22Kingaku31.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku31.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku31.Location = New System.Drawing.Point(65, 125)
        Me.lblFhyo22Kingaku31.Name = "lblFhyo22Kingaku31"
        Me.lblFhyo22Kingaku31.Size = New System.Drawing.Size(282, 20)
        Me.lblFhyo22Kingaku31.TabIndex = 51
        Me.lblFhyo22Kingaku31.Text = "非課税資産の輸出等の金額、"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(64, 124)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(303, 1)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

End Class
