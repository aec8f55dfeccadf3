Imports Xunit

''' <summary>
''' The start: the main window and the screens its buttons open.
''' </summary>
Public Class InicioTests

    ''' <summary>
    ''' Each of the fifteen pairs ties a main-window button to the form type that must become the
    ''' active MDI child. For each one, the loop also checks that TableLayoutPanel1 hides while the
    ''' child is open and shows again once it closes.
    ''' </summary>
    <Fact>
    Public Sub CadaBotonAbreSuPantallaComoHija()
        DatosVenta()
        ' Customer 9001 is deleted before it is inserted, so a row left by an earlier run cannot
        ' clash with the insert. Its name is the text the Buscar answer searches for.
        Sql("DELETE FROM cliente WHERE CliNum = 9001")
        Sql("INSERT INTO cliente (CliNum, CliNom) VALUES (9001, 'CLIENTE PRUEBA')")
        ' Iniciar clears the queued answers and Mensajes, so the AlAbrir calls below have to come
        ' after it.
        Dim mdi As MDIParent1 = Iniciar()
        Try
            Dim pantallas As New List(Of KeyValuePair(Of Button, Type)) From {
                New KeyValuePair(Of Button, Type)(mdi.BtnVentas, GetType(Fprincipal7)),
                New KeyValuePair(Of Button, Type)(mdi.BtnControlCajas, GetType(FrmControlTickets)),
                New KeyValuePair(Of Button, Type)(mdi.BtnFamilias, GetType(Familias)),
                New KeyValuePair(Of Button, Type)(mdi.BtnProductos, GetType(ProdFamilias)),
                New KeyValuePair(Of Button, Type)(mdi.BtnClientes, GetType(Clientes.FrmClientesnew)),
                New KeyValuePair(Of Button, Type)(mdi.BtnTicketsCliente, GetType(Clientes.FrmTicketsCliente)),
                New KeyValuePair(Of Button, Type)(mdi.BtnFacturasLav, GetType(Facturacion.FrmFacturasLav)),
                New KeyValuePair(Of Button, Type)(mdi.BtnFacturas, GetType(Facturacion.FrmFacturas)),
                New KeyValuePair(Of Button, Type)(mdi.BtnCompras, GetType(Facturacion.FrmFacturasProv)),
                New KeyValuePair(Of Button, Type)(mdi.BtnProveedores, GetType(Proveedores.FrmProveedores)),
                New KeyValuePair(Of Button, Type)(mdi.BtnEmpresa, GetType(Empresa.Empresa)),
                New KeyValuePair(Of Button, Type)(mdi.BtnPresupuestos, GetType(Presupuestos.FrmPresupuestos)),
                New KeyValuePair(Of Button, Type)(mdi.BtnListadoCajas, GetType(Form1)),
                New KeyValuePair(Of Button, Type)(mdi.BtnVentasCompras, GetType(FrmVentasCompras)),
                New KeyValuePair(Of Button, Type)(mdi.BtnImagenes, GetType(Ayuda.ficheros))}
            ' The customer whose tickets are listed is picked first; the till listing asks its dates.
            AlAbrir(Of Ayuda.Buscar)(Sub(b)
                                         b.Txtvalor.Text = "CLIENTE PRUEBA"
                                         b.BtnBuscar.PerformClick()
                                         ' The first row of the search result is accepted; the
                                         ' Numcli check in the loop expects that row to be
                                         ' customer 9001.
                                         b.UltraGrid1.ActiveRow = b.UltraGrid1.Rows(0)
                                         b.BtnAceptar.PerformClick()
                                     End Sub)
            ' Reloj_Tick removes an answer once it has used it, so each of these two covers a
            ' single opening of its dialog during the loop.
            AlAbrir(Of Facturacion.Dialog1)(Sub(d) d.OK_Button.PerformClick())
            For Each p In pantallas
                p.Key.PerformClick()
                ' DoEvents processes pending window messages, so the child opened by the click is
                ' settled before ActiveMdiChild is read.
                Application.DoEvents()
                Assert.IsType(p.Value, mdi.ActiveMdiChild)
                Assert.False(mdi.TableLayoutPanel1.Visible)
                If p.Value Is GetType(Clientes.FrmTicketsCliente) Then
                    Assert.Equal(9001, CType(mdi.ActiveMdiChild, Clientes.FrmTicketsCliente).Numcli)
                End If
                mdi.ActiveMdiChild.Close()
                Application.DoEvents()
                ' The type name is the assertion message, so a failure names the screen that left
                ' the panel hidden.
                Assert.True(mdi.TableLayoutPanel1.Visible, p.Value.Name)
            Next
            ' Every message box the timer closed during the loop left its text in Mensajes, so an
            ' empty list means no screen showed one.
            Assert.Empty(Mensajes)
            mdi.BtnSalir.PerformClick()
            ' Salir has to dispose the main window; Cerrar then skips Close on the disposed window
            ' but still stops the timer.
            Assert.True(mdi.IsDisposed)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' Ventas opens today's till, with its change row, only when there is none yet.
    ''' </summary>
    <Fact>
    Public Sub VentasAbreLaCajaDeHoyUnaSolaVez()
        DatosVenta()
        ' AbrirVentas sets mdi through its ByRef parameter; Cerrar accepts Nothing.
        Dim mdi As MDIParent1 = Nothing
        Dim v As Fprincipal7 = AbrirVentas(mdi)
        Try
            ' DatosVenta deleted today's till, so the row found here is the one the Ventas button
            ' opened.
            Dim caja As Integer = CInt(Sql("SELECT CajNum FROM cajas WHERE CajDat = CURDATE()"))
            Assert.Equal(caja.ToString, v.TxtNumCaja.Text)
            Assert.Equal(Now.ToShortDateString, v.TxtFecha.Text)
            v.BtnSalir.PerformClick()
            ' Ventas opens a second time on the same day; both counts below must still be 1, so
            ' this opening writes neither a new till nor a new change row.
            mdi.BtnVentas.PerformClick()
            Assert.Equal(1, CInt(Sql("SELECT count(*) FROM cajas WHERE CajDat = CURDATE()")))
            Assert.Equal(1, CInt(Sql("SELECT count(*) FROM cambio WHERE CamCaj = @p0", caja)))
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub
End Class
