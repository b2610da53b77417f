Partial Public Class AgriculturalTaxForm2
  Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

End Class
