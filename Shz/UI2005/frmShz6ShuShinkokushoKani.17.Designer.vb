Partial Class frmShz6ShuShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Friend WithEvents txtKaniKingaku18 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku17 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku5 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku23 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku20 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku22 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku25 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku14 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku16 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku21 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku9 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku1 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku24 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku19 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku15 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku13 As Framework.UI.JalnorexNumericEditor
End Class
