Partial Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームはコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents ItemTitleLabel As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine119 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine120 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine121 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine122 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine123 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine124 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine125 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine126 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine127 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine128 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine129 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine130 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine131 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine132 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine133 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine134 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine135 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine136 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine137 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine138 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine139 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine141 As Framework.UI.JalnorexLine
    Friend WithEvents lblTitle1 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlMain As Framework.UI.JalnorexPanel
    Friend WithEvents pnlLabel As Framework.UI.JalnorexPanel
    Friend WithEvents pnlKingaku As Framework.UI.JalnorexPanel
    Friend WithEvents lblTitle2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku111 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku152 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku151 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku163 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku162 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku161 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku182 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku181 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku192 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku191 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku172 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku171 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku202 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku201 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku211 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku212 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiWari2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiWari1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriage2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku132 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku131 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku121 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku112 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku71 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku41 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku32 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku31 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku173 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku174 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku214 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo22Kingaku122 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku183 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku193 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku223 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo22Kingaku222 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku203 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku164 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku153 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku142 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku113 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku102 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku92 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku82 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku101 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku91 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku81 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku72 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku62 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku52 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku42 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku33 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku22 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku61 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo22Kingaku51 As Framework.UI.JalnorexLabel
End Class
