Partial Public Class frmShzShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

#Region " Windows フォーム デザイナで必要です。 "

    Friend WithEvents txtDaihyoSimei As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtDaihyoSimeiFrigana As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtMeisho As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtMeishoFrigana As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtNozeiti1 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtZeimusyotyoName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblKeiriTantoSimei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblDaihyoSimei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblMeisho1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTelNo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeiti1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeimusyotyoName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents pnlNengappi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents cboSinkoku As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents chkShohizeigakukeisanTokureiMuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkShohizeigakukeisanTokureiYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkGenkinshugiKaikeiMuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkGenkinshugiKaikeiYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKojisinkoKijunMuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKojisinkoKijunYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkNobebaraiKijunMuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkNobebaraiKijunYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKappuKijunYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLabel41 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel49 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel51 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents chkTokureikeisanMuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTokureikeisanYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLabel52 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel54 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblRangaiLower1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine31 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtRangaiLower1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiLower2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine50 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtRangaiLower2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine51 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtRangaiUpper2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiUpper2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtRangaiUpper1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiUpper1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexPanel5 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel6 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblBango36 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango33 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango31 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl3Persent2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl4Persent2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango19 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango18 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

#End Region

End Class
