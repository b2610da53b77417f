Partial Class CShzShohizeigakuData
End Class

Partial Class CShzShohizeigakuData
    Partial Class C_ShzShohizeigakuDataTable
    End Class
End Class
