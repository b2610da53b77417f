Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data

Partial Class frmShz8PerKazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    Friend WithEvents JalnorexLine13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblshunyuKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblNogyoKazei1x2 As JalnorexLabel
    Friend WithEvents JalnorexLine8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents JalnorexLine88 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine87 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine89 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine90 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblNogyoKazei1x1 As JalnorexLabel
    Friend WithEvents lblNogyoKazeiMisei As JalnorexLabel
    Friend WithEvents lblNogyoKazei2x2 As JalnorexLabel
    Friend WithEvents lblNogyoKazei2x3 As JalnorexLabel
    Friend WithEvents JalnorexLine91 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblNosanButsuTanaoroshidaka2 As JalnorexLabel
    Friend WithEvents lblNosanButsuTanaoroshidaka1 As JalnorexLabel
    Friend WithEvents JalnorexLine92 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei2KajiE As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei2KajiD As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei2KajiC As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei2JigyoA As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazeiMiseiE As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazeiMiseiD As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazeiMiseiC As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine21 As JalnorexLine
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents txtNogyoKazei2JigyoE As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei2JigyoD As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei2JigyoC As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei2JigyoB As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei4E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei4D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei4C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei4B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei6A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei10B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtNogyoKazei18E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei18D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei17B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei15E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei15D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei31E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei31D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei31B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei31A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNogyoKazei30x1 As JalnorexLabel
    Friend WithEvents lblNogyoKazei26x1 As JalnorexLabel
    Friend WithEvents lblNogyoKazei25x1 As JalnorexLabel
    Friend WithEvents JalnorexLine57 As JalnorexLine
    Friend WithEvents JalnorexLine56 As JalnorexLine
    Friend WithEvents JalnorexLine54 As JalnorexLine
    Friend WithEvents lblNogyoKazei34x4 As JalnorexTransparentLabel
    Friend WithEvents lblNogyoKazei34x3 As JalnorexLabel
    Friend WithEvents lblNogyoKazei33x3 As JalnorexTransparentLabel
    Friend WithEvents lblNogyoKazei33x2 As JalnorexLabel
    Friend WithEvents lblNogyoKazei32x3 As JalnorexTransparentLabel
    Friend WithEvents lblNogyoKazei32x2 As JalnorexLabel
    Friend WithEvents lblNogyoKazei33x1 As JalnorexLabel
    Friend WithEvents lblNogyoKazei32x1 As JalnorexLabel
    Friend WithEvents lblNosanButsuIgaiTanaoroshidaka2 As JalnorexLabel
    Friend WithEvents lblNosanButsuIgaiTanaoroshidaka1 As JalnorexLabel
    Friend WithEvents JalnorexLine59 As JalnorexLine
    Friend WithEvents JalnorexLine102 As JalnorexLine
    Friend WithEvents JalnorexLine101 As JalnorexLine
    Friend WithEvents JalnorexLine100 As JalnorexLine
    Friend WithEvents JalnorexLine99 As JalnorexLine
    Friend WithEvents JalnorexLine98 As JalnorexLine
    Friend WithEvents JalnorexLine97 As JalnorexLine
    Friend WithEvents JalnorexLine96 As JalnorexLine
    Friend WithEvents JalnorexLine95 As JalnorexLine
    Friend WithEvents JalnorexLine94 As JalnorexLine
    Friend WithEvents JalnorexLine93 As JalnorexLine
    Friend WithEvents JalnorexLine62 As JalnorexLine
    Friend WithEvents JalnorexLine61 As JalnorexLine
    Friend WithEvents txtNogyoKazei34A As JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei33A As JalnorexNumericEditor
    Friend WithEvents txtNogyoKazei32A As JalnorexNumericEditor
End Class
