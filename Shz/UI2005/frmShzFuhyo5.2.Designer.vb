Partial Class frmShzFuhyo5
    Inherits frmShzTreePageBase


    Friend WithEvents lblNo25 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaisyoSiireShohizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblUriageWariai As Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over11 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over10 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl1Shurui75Over3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTani As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo29_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKbnbetuGokeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoKbnbetuGokeigaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexTransparentLabel6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel11 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel10 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel9 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel8 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel7 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexTransparentLabel1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtUriagetaikaShohizeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As System.Windows.Forms.Label
    Friend WithEvents txtlGensokukeisanTekiyo As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents txtSentaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
End Class
