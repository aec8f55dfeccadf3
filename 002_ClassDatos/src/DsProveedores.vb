Partial Class DsProveedores

    Partial Class proveedoresDataTable

    End Class

End Class
