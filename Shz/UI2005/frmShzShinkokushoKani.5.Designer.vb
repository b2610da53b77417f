Partial Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    Friend WithEvents txtShokan As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblSeiriCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblYohi As Framework.UI.JalnorexLabel
    Friend WithEvents lblShokan As Framework.UI.JalnorexLabel
    Friend WithEvents lblIchirenCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeimushoShoriran As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents txtItaru2 As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtJi2 As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtItaru1 As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtJi1 As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents JalnorexLabel9 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel11 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel12 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel16 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel17 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel18 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel21 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel22 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlNozeichiAddressInyoMoto As Framework.UI.JalnorexPanel
    Friend WithEvents optJigyoAddress As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNozeiAddress As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblNozeichiAddressInyoMoto As Framework.UI.JalnorexLabel
    Friend WithEvents txtTelNo2 As Framework.UI.JalnorexResultMaskedEdit
    Friend WithEvents JalnorexLine63 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Framework.UI.JalnorexLine
    Friend WithEvents pnlSofu As Framework.UI.JalnorexPanel
    Friend WithEvents lblYokunenSofu As Framework.UI.JalnorexLabel
    Friend WithEvents optSofuFuyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSofuYo As Framework.UI.JalnorexRadioButton
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents lblSofuYohiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexPanel12 As Framework.UI.JalnorexLine
    Friend WithEvents lblSofuYo As Framework.UI.JalnorexLabel
    Friend WithEvents lblSofuFuyo As Framework.UI.JalnorexLabel
    Friend WithEvents cboYokin As Framework.UI.JalnorexComboEditor
    Friend WithEvents JalnorexLabel24 As Framework.UI.JalnorexLabel
End Class
