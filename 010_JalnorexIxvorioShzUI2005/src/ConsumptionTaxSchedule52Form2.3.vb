Partial Public Class ConsumptionTaxSchedule52Form2
    Inherits Shz.UI2005.frmShz8PerTreePageBase

End Class
