Partial Class frmShz6ShuShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents pnlMain As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents txtSeiriCode As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtYohi As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShokan As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRangaiUpper2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRangaiUpper1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRangaiLower2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRangaiLower1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtNozeichiTel As Jalnorex.Ixvorio.Framework.UI.JalnorexResultMaskedEdit
    Friend WithEvents txtNozeichiAddress2 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKeiriTantoshaName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtDaihyoshaName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtDaihyoshaNameFrigana As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtYago As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtYagoFurigana As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtNozeichiAddress1 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtZeimuShochoName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
End Class
