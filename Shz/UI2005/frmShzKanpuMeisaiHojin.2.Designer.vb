Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzKanpuMeisaiHojin
    Inherits frmShzTreePageBase

    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents txtKessangaku5 As JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireIgai5 As JalnorexNumericEditor
    Friend WithEvents txtKessangaku9 As JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireIgai9 As JalnorexNumericEditor
    Friend WithEvents uclKanpuShisanMeisai2 As uclShzKanpuShisanMeisai
    Friend WithEvents lblMaruI2 As JalnorexTransparentLabel
    Friend WithEvents lblHidarinouchi1 As JalnorexLabel
    Friend WithEvents uclKanpuShisanMeisai1 As uclShzKanpuShisanMeisai
    Friend WithEvents lblShiireZei As JalnorexLabel
    Friend WithEvents cboShiireZei As JalnorexResultComboEditor
    Friend WithEvents cboTanaShisanZei As JalnorexResultComboEditor
    Friend WithEvents lblTanaShisanZei As JalnorexLabel
    Friend WithEvents cboKoteiShisanZei As JalnorexResultComboEditor
    Friend WithEvents lblKoteiShisanZei As JalnorexLabel
    Friend WithEvents lblCaution2 As JalnorexLabel
    Friend WithEvents lblCaution4 As JalnorexLabel
    Friend WithEvents lblCaution3 As JalnorexLabel
    Friend WithEvents JalnorexLine2 As JalnorexLine
End Class
