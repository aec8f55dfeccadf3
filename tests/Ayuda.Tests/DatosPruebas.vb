Imports Xunit

Public Class DatosPruebas

    ''' <summary>As the sales screen saves a sale: the header, then its lines, read back by till and ticket.</summary>
    <Fact>
    Public Sub UnTicketGuardadoSeLeeConSusLineas()
        Dim Cdatos As New Ayuda.Datos
        ' Clears till 9101 first, so the only ticket and line read back are the ones written here.
        Sql("DELETE FROM tickets WHERE TckCaj = 9101")
        Sql("DELETE FROM productosticket WHERE PtkCaj = 9101")

        Cdatos.InsertarTicket(7, 9101, "TARJETA")
        ' An empty productosticket table from the typed DataSet, so the new row has that DataSet's
        ' columns.
        Dim dt As DataTable = New ClassDatos.DsProductosTicket().Tables("productosticket")
        Dim r As DataRow = dt.NewRow
        r("PtkNum") = 7 : r("PtkCaj") = 9101 : r("PtkPro") = "DAT1" : r("PtkDes") = "ZUMO DATOS"
        r("PtkCan") = 3 : r("PtkPre") = 1.25 : r("PtkDto") = 0 : r("PtkIva") = 10
        dt.Rows.Add(r)
        Cdatos.InsertarProductosTicket(dt)

        ' Rows(0) is the ticket 7 header written above.
        Assert.Equal("TARJETA", Cdatos.GetTicketsCaja(9101).Rows(0)("TckPag"))
        Dim lineas As DataTable = Cdatos.GetProdTicket(9101, 7).Tables("productosticket")
        Assert.Equal(1, lineas.Rows.Count)
        Assert.Equal("ZUMO DATOS", lineas.Rows(0)("PtkDes"))
        ' The amount is units times price: 3 × 1.25 = 3.75.
        Assert.Equal(3.75D, CDec(lineas.Rows(0)("PtkCan") * lineas.Rows(0)("PtkPre")))
    End Sub

End Class
