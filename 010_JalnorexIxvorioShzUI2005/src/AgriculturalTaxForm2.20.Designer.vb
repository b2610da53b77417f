Partial Class AgriculturalTaxForm2
    Inherits frmShz8PerTreePageBase

End Class
