Partial Public Class frmShzKazeiShire
    Inherits frmShzTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'コードの変更には Windows フォーム デザイナを使用して下さい。  

#End Region

End Class
