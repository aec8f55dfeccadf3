Partial Class DSPRUEBA
    Partial Public Class empresaDataTable

    End Class

End Class
