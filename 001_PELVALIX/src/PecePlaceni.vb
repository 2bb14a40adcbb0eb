Partial Public Class PECE

End Class

Partial Public Class PLACENI
End Class
