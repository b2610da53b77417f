Partial Public Class frmShzVR060KazeiNogyo
  Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

End Class
