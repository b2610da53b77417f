Imports Jalnorex.Ixvorio.Framework


Partial Public Class frmShzVR051Fuhyo21
    Inherits frmShz8PerTreePageBase

#Region "^xÂ`ì¬·é t©çÌ¬"

    Friend WithEvents lblTitle2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle1 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlMain As Framework.UI.JalnorexPanel
    Friend WithEvents pnlLabel As Framework.UI.JalnorexPanel

    Friend WithEvents lblFhyo2_1Kingaku18x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku1No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine63 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku3No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku3x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku3x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku4 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku4No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku5No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku5 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku6No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku6 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku7No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku7 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents lblKazeiUriageRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku9No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku9 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku10No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku10 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku13No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku15 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku14No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku16x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku16x2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku15No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku17x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku16No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku18x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku18x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku19 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuTaiou As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku17No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku18No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku20x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku20x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku19No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku21x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku21x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku21x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku20No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku22x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku22x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku22x3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents lblKojogakuThosei2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKojogakuThosei1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku21No1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku23x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku23x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku22No1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents lblSasihiki As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku24No1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
#End Region
End Class
