Partial Class frmShzV272KazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblKazeiTorihikiN = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNogyoSyotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine192 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine191 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine190 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine189 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiTorihiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessanGakuJogai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessanGaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessanGakuJogai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessanGaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiTorihiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblSasihikiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSasihikiKingakuNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei36A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine152 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine151 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei17B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.AgriTaxBusinessField2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine159 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine155 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine156 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine157 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine195 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine194 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHanbaiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine187 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine186 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine185 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine184 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine183 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine182 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine181 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine180 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine179 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine178 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine177 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine176 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine175 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine174 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine173 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine172 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine171 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine170 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine169 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine168 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine167 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine166 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine165 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazeiName27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtNogyoKazeiName28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtNogyoKazeiName29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine164 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine163 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine162 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazeiMiseiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.ExpenseLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.ExpenseLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShunyuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine153 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine154 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei35A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine158 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine160 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine136 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine138 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine139 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine140 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei34A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei33A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei32A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine142 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine143 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine144 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine145 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine146 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine147 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine148 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine149 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine150 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei31C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei31B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei31A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine135 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei30C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine127 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei30B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine128 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei30A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine129 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei29C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine130 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei29B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine131 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei29A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine132 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei28C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine121 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei28B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine122 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei28A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine123 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei27C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine124 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei27B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine125 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei27A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine126 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine117 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine118 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei26B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine119 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei26A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine120 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei25C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine114 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei25B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine115 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei25A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine116 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei24C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine111 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei24B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine112 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei24A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine113 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine107 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine108 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei23B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine109 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei23A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine110 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei22C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei22B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei22A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei21C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine104 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei21B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine105 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei21A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine106 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine100 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei20B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei20A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine103 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine98 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine99 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei19B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine97 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei19A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine96 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine92 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine93 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei18C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine94 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei18A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine95 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei17C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine90 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei17A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine85 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei16C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine86 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei16A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine87 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei15C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei15A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine76 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine77 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine78 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei14A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine79 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine74 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine75 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine73 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei13A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei12A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei11B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei11A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei10B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei10A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei8C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKeihiTotalNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKajuGyumaIkuseihiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKeihiTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKajuGyumaIkuseihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNosanTanaIgaiKimatuNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblNosanTanaIgaiKishuNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKeihiSyokeiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNosanTanaIgaiKimatu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNosanTanaIgaiKishu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNosanTanaIgai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeihiSyokei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTidaiTinsyakuryoNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblZappiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblZappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNogyoKazeiName29No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblNogyoKazeiName28No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblNogyoKazeiName27No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKasidaorekinNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKasidaorekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTotikairyohiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblTotikairyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTidaiTinsyakuryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblRisiWaribikiryoNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblRisiWaribikiryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinhiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKojinhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNidukuriuntinTesuryoNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblGenkasyokyakuhiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNidukuriuntinTesuryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNogyoKyosaiKakekinNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGenkasyokyakuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNogyoKyosaiKakekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSagyoiryohiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDoryokukonetuhiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSagyoiryohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShuzenhiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDoryokukonetuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSyozairyohiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShuzenhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSyozairyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNoyakuEiseihiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNoguhiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNoyakuEiseihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSiryohiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.AgriLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSiryohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHiryohiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMototikuhiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHiryohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShubyohiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMototikuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSozeikokaNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.CategoryLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSozeikoka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNogyoKazei7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.AgriTaxBusiness2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.AgriTaxBusiness2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.AgriTaxHousehold2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.AgriTaxHousehold2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNogyoKazei1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.AgriTaxLabel1CYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.AgriTaxLabel1BYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.AgriTaxLabel1AYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShunyuTotalNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNosanTanaKimatsuNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNosanTanaKishuNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShunyuShoKeiNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZatsushunyuNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKajiJigyoSyohiKingakuNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHanbaiKingakuNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShunyuTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNosanTanaKimatsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNosanTanaKishu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNosanTana = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShunyuShoKei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMiSeijyukuKajyuShunyu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZatsushunyu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKajiJigyoSyohiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoSyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKajiSyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine88 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.pnlHeader.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtNogyoKazei36A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei17B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgriTaxBusinessField2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazeiName27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazeiName28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazeiName29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazeiMiseiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei35A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei34A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei33A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei32A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei31C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei31B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei31A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei30C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei30B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei30A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei29C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei29B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei29A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei28C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei28B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei28A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei27C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei27B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei27A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei26B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei26A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei25C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei25B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei25A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei24C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei24B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei24A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei23B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei23A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei22C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei22B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei22A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei21C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei21B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei21A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei20B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei20A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei19B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei19A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei18C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei18A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei17C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei17A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei16C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei16A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei15C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei15A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei14A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei13A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei12A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei11A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei10C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei10B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei10A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei8C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgriTaxBusiness2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgriTaxBusiness2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgriTaxHousehold2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgriTaxHousehold2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKazei1A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(726, 544)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 116
        '
        'lblKazeiTorihikiN
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiTorihikiN.Appearance = Appearance1
        Me.lblKazeiTorihikiN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiN.JustifyFull = True
        Me.lblKazeiTorihikiN.JustifyPaddingLeft = 5
        Me.lblKazeiTorihikiN.JustifyPaddingRight = 5
        Me.lblKazeiTorihikiN.Location = New System.Drawing.Point(321, 32)
        Me.lblKazeiTorihikiN.Name = "lblKazeiTorihikiN"
        Me.lblKazeiTorihikiN.Size = New System.Drawing.Size(208, 24)
        Me.lblKazeiTorihikiN.TabIndex = 69
        Me.lblKazeiTorihikiN.Text = "課税取引金額計算表"
        '
        'lblNogyoSyotoku
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblNogyoSyotoku.Appearance = Appearance2
        Me.lblNogyoSyotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoSyotoku.Location = New System.Drawing.Point(648, 51)
        Me.lblNogyoSyotoku.Name = "lblNogyoSyotoku"
        Me.lblNogyoSyotoku.Size = New System.Drawing.Size(104, 24)
        Me.lblNogyoSyotoku.TabIndex = 72
        Me.lblNogyoSyotoku.Text = "(農業所得用)"
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.JalnorexLine192)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine191)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine190)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine189)
        Me.pnlHeader.Controls.Add(Me.lblKazeiTorihiki2)
        Me.pnlHeader.Controls.Add(Me.lblKessanGakuJogai2)
        Me.pnlHeader.Controls.Add(Me.lblKessanGaku2)
        Me.pnlHeader.Controls.Add(Me.lblKessanGakuJogai1)
        Me.pnlHeader.Controls.Add(Me.lblKessanGaku1)
        Me.pnlHeader.Controls.Add(Me.lblKamoku)
        Me.pnlHeader.Controls.Add(Me.lblKazeiTorihiki1)
        Me.pnlHeader.Location = New System.Drawing.Point(48, 78)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(708, 50)
        Me.pnlHeader.TabIndex = 1
        '
        'JalnorexLine192
        '
        Me.JalnorexLine192.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine192.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine192.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine192.LineWidth = 2
        Me.JalnorexLine192.Location = New System.Drawing.Point(706, 2)
        Me.JalnorexLine192.Name = "JalnorexLine192"
        Me.JalnorexLine192.Size = New System.Drawing.Size(2, 51)
        Me.JalnorexLine192.TabIndex = 1242
        Me.JalnorexLine192.TabStop = False
        '
        'JalnorexLine191
        '
        Me.JalnorexLine191.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine191.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine191.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine191.LineWidth = 2
        Me.JalnorexLine191.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine191.Name = "JalnorexLine191"
        Me.JalnorexLine191.Size = New System.Drawing.Size(2, 51)
        Me.JalnorexLine191.TabIndex = 1241
        Me.JalnorexLine191.TabStop = False
        '
        'JalnorexLine190
        '
        Me.JalnorexLine190.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine190.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine190.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine190.LineWidth = 2
        Me.JalnorexLine190.Location = New System.Drawing.Point(0, 48)
        Me.JalnorexLine190.Name = "JalnorexLine190"
        Me.JalnorexLine190.Size = New System.Drawing.Size(712, 2)
        Me.JalnorexLine190.TabIndex = 1240
        Me.JalnorexLine190.TabStop = False
        '
        'JalnorexLine189
        '
        Me.JalnorexLine189.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine189.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine189.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine189.LineWidth = 2
        Me.JalnorexLine189.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine189.Name = "JalnorexLine189"
        Me.JalnorexLine189.Size = New System.Drawing.Size(710, 2)
        Me.JalnorexLine189.TabIndex = 1239
        Me.JalnorexLine189.TabStop = False
        '
        'lblKazeiTorihiki2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblKazeiTorihiki2.Appearance = Appearance3
        Me.lblKazeiTorihiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTorihiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihiki2.Location = New System.Drawing.Point(572, 25)
        Me.lblKazeiTorihiki2.Name = "lblKazeiTorihiki2"
        Me.lblKazeiTorihiki2.Size = New System.Drawing.Size(104, 24)
        Me.lblKazeiTorihiki2.TabIndex = 871
        Me.lblKazeiTorihiki2.Text = "課税取引金額"
        '
        'lblKessanGakuJogai2
        '
        Appearance4.TextVAlignAsString = "Top"
        Me.lblKessanGakuJogai2.Appearance = Appearance4
        Me.lblKessanGakuJogai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessanGakuJogai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanGakuJogai2.Location = New System.Drawing.Point(400, 21)
        Me.lblKessanGakuJogai2.Name = "lblKessanGakuJogai2"
        Me.lblKessanGakuJogai2.Size = New System.Drawing.Size(128, 25)
        Me.lblKessanGakuJogai2.TabIndex = 870
        Me.lblKessanGakuJogai2.Text = "Ａのうち課税取引にならないもの"
        '
        'lblKessanGaku2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblKessanGaku2.Appearance = Appearance5
        Me.lblKessanGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessanGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanGaku2.Location = New System.Drawing.Point(243, 26)
        Me.lblKessanGaku2.Name = "lblKessanGaku2"
        Me.lblKessanGaku2.Size = New System.Drawing.Size(104, 22)
        Me.lblKessanGaku2.TabIndex = 869
        Me.lblKessanGaku2.Text = "決　算　額"
        '
        'lblKessanGakuJogai1
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Top"
        Me.lblKessanGakuJogai1.Appearance = Appearance6
        Me.lblKessanGakuJogai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessanGakuJogai1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKessanGakuJogai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanGakuJogai1.Location = New System.Drawing.Point(380, 0)
        Me.lblKessanGakuJogai1.Name = "lblKessanGakuJogai1"
        Me.lblKessanGakuJogai1.Size = New System.Drawing.Size(164, 51)
        Me.lblKessanGakuJogai1.TabIndex = 867
        Me.lblKessanGakuJogai1.Text = "Ｂ"
        '
        'lblKessanGaku1
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblKessanGaku1.Appearance = Appearance7
        Me.lblKessanGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessanGaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKessanGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanGaku1.Location = New System.Drawing.Point(217, 1)
        Me.lblKessanGaku1.Name = "lblKessanGaku1"
        Me.lblKessanGaku1.Size = New System.Drawing.Size(164, 48)
        Me.lblKessanGaku1.TabIndex = 866
        Me.lblKessanGaku1.Text = "Ａ"
        '
        'lblKamoku
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = Appearance11
        Me.lblKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.Location = New System.Drawing.Point(0, 1)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(218, 51)
        Me.lblKamoku.TabIndex = 865
        Me.lblKamoku.Text = "科　　　　目"
        '
        'lblKazeiTorihiki1
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Top"
        Me.lblKazeiTorihiki1.Appearance = Appearance12
        Me.lblKazeiTorihiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTorihiki1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiTorihiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihiki1.Location = New System.Drawing.Point(543, 0)
        Me.lblKazeiTorihiki1.Name = "lblKazeiTorihiki1"
        Me.lblKazeiTorihiki1.Size = New System.Drawing.Size(167, 51)
        Me.lblKazeiTorihiki1.TabIndex = 868
        Me.lblKazeiTorihiki1.Text = "Ｃ（Ａ－Ｂ）"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.lblSasihikiKingaku)
        Me.pnlMain.Controls.Add(Me.lblSasihikiKingakuNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei36A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine152)
        Me.pnlMain.Controls.Add(Me.JalnorexLine151)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei17B)
        Me.pnlMain.Controls.Add(Me.AgriTaxBusinessField2C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine159)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine155)
        Me.pnlMain.Controls.Add(Me.JalnorexLine156)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.JalnorexLine157)
        Me.pnlMain.Controls.Add(Me.JalnorexLine195)
        Me.pnlMain.Controls.Add(Me.JalnorexLine194)
        Me.pnlMain.Controls.Add(Me.lblHanbaiKingaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine187)
        Me.pnlMain.Controls.Add(Me.JalnorexLine186)
        Me.pnlMain.Controls.Add(Me.JalnorexLine185)
        Me.pnlMain.Controls.Add(Me.JalnorexLine184)
        Me.pnlMain.Controls.Add(Me.JalnorexLine183)
        Me.pnlMain.Controls.Add(Me.JalnorexLine182)
        Me.pnlMain.Controls.Add(Me.JalnorexLine181)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
        Call Me.InitializeComponentPart10()
        Call Me.InitializeComponentPart11()
        Call Me.InitializeComponentPart12()
        Call Me.InitializeComponentPart13()
        Call Me.InitializeComponentPart14()
    End Sub

    Friend WithEvents lblKazeiTorihikiN As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoSyotoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlHeader As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine192 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine191 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine190 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine189 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKazeiTorihiki2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanGakuJogai2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanGaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanGakuJogai1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanGaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiTorihiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlMain As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblSasihikiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSasihikiKingakuNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei36A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine152 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine151 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei17B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents AgriTaxBusinessField2C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine159 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine155 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine156 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine157 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine195 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine194 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblHanbaiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine187 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine186 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine185 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine184 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine183 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine182 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine181 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine180 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine179 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine178 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine177 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine176 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine175 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine174 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine173 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine172 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine171 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine170 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine169 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine168 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine167 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine166 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine165 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazeiName27 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtNogyoKazeiName28 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtNogyoKazeiName29 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine164 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine163 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine162 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazeiMiseiC As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents ExpenseLabel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents ExpenseLabel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine153 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine154 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei35A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine158 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine160 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine136 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine138 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine139 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine141 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei34A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei33A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei32A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine142 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine143 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine144 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine145 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine146 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine147 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine148 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine149 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine150 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei31C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine133 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei31B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine134 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei31A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine135 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei30C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine127 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei30B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine128 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei30A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine129 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei29C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine130 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei29B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine131 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei29A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine132 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei28C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine121 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei28B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine122 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei28A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine123 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei27C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine124 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei27B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine125 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei27A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine126 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine117 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei26B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine119 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei26A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine120 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei25C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine114 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei25B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine115 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei25A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine116 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei24C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine111 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei24B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine112 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei24A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine113 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine107 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine108 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei23B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine109 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei23A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine110 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei22C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei22B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei22A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei21C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine104 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei21B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine105 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei21A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine106 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine100 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei20B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine102 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei20A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine103 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine99 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei19B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine97 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei19A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine96 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine93 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei18C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine94 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei18A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine95 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine89 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei17C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine90 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei17A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine91 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei16C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine86 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei16A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine87 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei15C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine82 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei15A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine83 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei14C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine78 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei14A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine79 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei13C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine73 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei13A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine72 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei12C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine69 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei12B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine70 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei12A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine71 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei11C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine66 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei11B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine67 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei11A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine68 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei10C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine65 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei10B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine64 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei10A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine63 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei9C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei9B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei9A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine60 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei8C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei8B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei8A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine59 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKeihiTotalNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKajuGyumaIkuseihiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine55 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKeihiTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKajuGyumaIkuseihi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNosanTanaIgaiKimatuNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNosanTanaIgaiKishuNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeihiSyokeiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine51 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblNosanTanaIgaiKimatu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNosanTanaIgaiKishu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNosanTanaIgai As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeihiSyokei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTidaiTinsyakuryoNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZappiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZappi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoKazeiName29No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNogyoKazeiName28No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNogyoKazeiName27No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKasidaorekinNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKasidaorekin As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTotikairyohiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotikairyohi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTidaiTinsyakuryo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblRisiWaribikiryoNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRisiWaribikiryo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojinhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKojinhi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNidukuriuntinTesuryoNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblGenkasyokyakuhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNidukuriuntinTesuryo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoKyosaiKakekinNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkasyokyakuhi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoKyosaiKakekin As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSagyoiryohiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDoryokukonetuhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSagyoiryohi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDoryokukonetuhi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSyozairyohiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenhi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSyozairyohi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNoyakuEiseihiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNoguhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNoyakuEiseihi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSiryohiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents AgriLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSiryohi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHiryohiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMototikuhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHiryohi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShubyohiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMototikuhi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSozeikokaNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents CategoryLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSozeikoka As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeihi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine38 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei7A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei6A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei5A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei4C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei4B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei4A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei3B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei3A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei3C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents AgriTaxBusiness2B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents AgriTaxBusiness2A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents AgriTaxHousehold2C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents AgriTaxHousehold2A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei1C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei1B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei1A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents AgriTaxLabel1CYen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents AgriTaxLabel1BYen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents AgriTaxLabel1AYen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuTotalNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNosanTanaKimatsuNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNosanTanaKishuNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuShoKeiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZatsushunyuNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKajiJigyoSyohiKingakuNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHanbaiKingakuNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNosanTanaKimatsu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNosanTanaKishu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNosanTana As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuShoKei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMiSeijyukuKajyuShunyu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZatsushunyu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKajiJigyoSyohiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoSyohi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKajiSyohi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine50 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine88 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide

End Class
