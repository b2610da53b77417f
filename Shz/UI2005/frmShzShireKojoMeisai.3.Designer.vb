Partial Class frmShzShireKojoMeisai
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    Friend WithEvents lblNo6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtTorihikisakiSimei4 As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtTorihikisakiSimei3 As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtTorihikisakiSimei2 As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtTorihikisakiSimei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents gpbKoteiGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As System.Windows.Forms.Label
    Friend WithEvents lblI As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblICalc As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRoCalc As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblCalc As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeiriHoushiki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtShutokuNengappi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtShutokuNengappi3 As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtShutokuNengappi4 As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtShutokuNengappi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblShinChuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
