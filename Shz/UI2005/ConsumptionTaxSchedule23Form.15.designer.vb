Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShzVR051Fuhyo23
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Friend WithEvents txtFhyo2_3Kingaku26B As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku24B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku23B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku22B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku21B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku20B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku19B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku18B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku17B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku16B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku15B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku10B As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku28A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku27A As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku26A As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku24A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku23A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku22A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku21A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku20A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku19A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku18A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku17A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku16A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku15A As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku10A As JalnorexResultNumericEditor
    Friend WithEvents lblTotalC1 As JalnorexLabel
    Friend WithEvents lblTotalC2 As JalnorexLabel
    Friend WithEvents lblZeiritsuB1 As JalnorexLabel
    Friend WithEvents lblZeiritsuB2 As JalnorexLabel
    Friend WithEvents lblZeiritsuA1 As JalnorexLabel
    Friend WithEvents JalnorexLine31 As JalnorexLine
    Friend WithEvents JalnorexLine32 As JalnorexLine
    Friend WithEvents lblFhyo2_3Kingaku24No2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku22No2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku26x3 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x10x1 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku26x10x2 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x3 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x10x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku27x10x1 As JalnorexLabel
    Friend WithEvents uclFixGuide As JalnorexFixGuide
    Friend WithEvents JalnorexLine67 As JalnorexLine
    Friend WithEvents JalnorexLine66 As JalnorexLine
    Friend WithEvents JalnorexLine69 As JalnorexLine
    Friend WithEvents JalnorexLine68 As JalnorexLine
    Friend WithEvents lblFhyo2_3Kingaku13 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku14 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku12No As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku11No As JalnorexLabel
    Friend WithEvents JalnorexLine73 As JalnorexLine
    Friend WithEvents JalnorexLine72 As JalnorexLine
    Friend WithEvents txtFhyo2_3Kingaku14B As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku13B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku14C As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku13C As JalnorexNumericEditor
    Friend WithEvents lblKazeiUriageRateNo As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku21No2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku27x12x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku27x12x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x11 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x12x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku26x12x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x11 As JalnorexLabel
    Friend WithEvents txtFhyo2_3Kingaku1B As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku1A As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku9B As JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku9A As JalnorexResultNumericEditor
    Friend WithEvents lblFhyo2_3Kingaku25x2 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku25x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku23No2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku23No1 As JalnorexLabel
    Friend WithEvents JalnorexLine59 As JalnorexLine
    Friend WithEvents lblFhyo2_3Kingaku27x14x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku26x14x2 As JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku27x14x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x14x1 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x13 As JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x13 As JalnorexLabel
    Friend WithEvents txtFhyo2_3Kingaku25C As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku25B As JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku25A As JalnorexNumericEditor
End Class
