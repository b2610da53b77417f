Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class ConsumptionTaxSchedule52Form
    Inherits frmShz8PerTreePageBase

End Class
