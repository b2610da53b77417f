Partial Class frmShz8PerFuhyo5
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents txtFhyo5Sanshutsu26 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5Sanshutsu25 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5Sanshutsu24 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5Sanshutsu23 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5Sanshutsu22 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5Sanshutsu21 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5Sanshutsu20 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo5KazeiUriage10x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage10x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage10x1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5UriageRate9 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5Shouhizei12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo5KazeiUriage9x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage8x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage7x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Shouhizei16x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage9x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage8x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage7x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage9x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage8x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage7x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu19x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu19x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu19x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Shouhizei12Unit As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage11x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5KazeiUriage11x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu30Select2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu30Select1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu18x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu18x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu29x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu28x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu27x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu26x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu25x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu24x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu23x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu22x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu21x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu20x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Sanshutsu20x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5UriageRate7Unit As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5Kingaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango29MaruKigo1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango29x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango29x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents lblKingaku As Framework.UI.JalnorexLabel
#End Region

End Class
