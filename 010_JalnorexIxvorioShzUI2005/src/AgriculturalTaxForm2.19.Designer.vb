Partial Class AgriculturalTaxForm2
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

End Class
