Partial Class AgriculturalTaxForm
    Inherits frmShz8PerTreePageBase

End Class
