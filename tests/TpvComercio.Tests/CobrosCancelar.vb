Imports Xunit

''' <summary>
''' Cancelar after a refused Aceptar, in both charge dialogs of the sales screen (Cobro detalle:
''' Cobros; Facturar Ticket: CobrosFac2): the sale stays on screen and nothing is charged.
''' </summary>
Public Class CobrosCancelarTests

    ''' <summary>
    ''' Aceptar, whose message box VentasApoyo answers, then Cancelar; posted, so that the answer
    ''' comes from a later tick than the one that opened the dialog.
    ''' </summary>
    Private Sub Rechazar(ByVal f As Form, ByVal aceptar As Button, ByVal cancelar As Button)
        f.BeginInvoke(Sub()
                          aceptar.PerformClick()
                          cancelar.PerformClick()
                      End Sub)
    End Sub

    <Fact>
    Public Sub CancelarTrasAceptarRechazadoNoCobra()
        Dim mdi As MDIParent1 = Nothing
        DatosVenta()
        Dim v As Fprincipal7 = AbrirVentas(mdi)
        Try
            v.BtnProd1.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            Dim facturas As Long = CLng(Sql("SELECT count(*) FROM facturaslav"))
            AlAbrir(Of Cobros)(Sub(f)
                                   f.TxtEntrega.Text = "abc"
                                   Rechazar(f, f.BtnAceptar, f.BtnCancelar)
                               End Sub)
            v.BtnCobrar.PerformClick()
            AlAbrir(Of CobrosFac2)(Sub(f) Rechazar(f, f.BtnAceptar, f.BtnCancelar))
            v.Button2.PerformClick()
            Assert.Equal(2, Mensajes.Count)
            Assert.Equal("Falta asignar el cliente", Mensajes(1))
            Assert.Equal(0L, CLng(Sql("SELECT count(*) FROM productosticket WHERE PtkNum = @p0 AND PtkCaj = @p1", ticket, CInt(v.TxtNumCaja.Text))))
            Assert.Equal(0L, CLng(Sql("SELECT count(*) FROM tickets WHERE TckNum = @p0 AND TckCaj = @p1 AND TckPag = 'FACTURA'", ticket, CInt(v.TxtNumCaja.Text))))
            Assert.Equal(100D, CDec(Sql("SELECT StoPro FROM productos WHERE CodPro = 101")))
            Assert.Equal(facturas, CLng(Sql("SELECT count(*) FROM facturaslav")))
            Assert.Equal(ticket.ToString, v.TxtNumTicket.Text)
        Finally
            Cerrar(mdi)
        End Try
    End Sub
End Class
