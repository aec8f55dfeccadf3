Partial Public Class FacturasProvImporte
End Class
