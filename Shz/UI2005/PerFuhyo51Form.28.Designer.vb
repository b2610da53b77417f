Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Partial Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    Friend WithEvents lblFhyo5_1Kingaku26No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku26x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku26x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku26x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku26x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku26x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_1Kingaku30F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku30E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku30D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo5_1Kingaku30NoMaruKigo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo5_1Kingaku30No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku30x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku30x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku30x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku30x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku30x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_1Kingaku33F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku33E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku33D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo5_1Kingaku33NoMaruKigo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo5_1Kingaku33No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku33x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku33x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku33x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku33x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku33x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_1Kingaku35F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku35E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku35D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo5_1Kingaku35NoMaruKigo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo5_1Kingaku35No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku35x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku35x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku35x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku35x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku35x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_1Kingaku36F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku36E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku36D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo5_1Kingaku36NoMaruKigo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo5_1Kingaku36No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku36x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku36x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku36x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku36x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_1Kingaku36x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMinusComment_1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMinusComment_2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_1Kingaku1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo4_1Kingaku1_1X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo4_1Kingaku1_1F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine116 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo4_1Kingaku1X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku3X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku2X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku1X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo4_1Kingaku1_1x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_1Kingaku1_1x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_1Kingaku1_1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_1Kingaku12X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku11X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku10X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku9X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku8X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku7X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku6X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku19X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku18X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku17X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku16X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku15X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku14X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku20X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku36X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku35X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku34X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku33X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku32X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku31X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
End Class
