Imports Infragistics.Win.UltraWinGrid
Imports Xunit

''' <summary>
''' The sales screen (Fprincipal7), opened from the main window and driven through its own buttons
''' on the rows DatosVenta writes.
''' </summary>
Public Class VentasTests

    ''' <summary>
    ''' Abrir sets mdi and v; xUnit creates a new instance for each test, so they never carry over
    ''' between tests.
    ''' </summary>
    Private mdi As MDIParent1
    Private v As Fprincipal7

    ''' <summary>
    ''' DatosVenta runs before the main window is shown, so the sales screen opens a new till on
    ''' fixed rows.
    ''' </summary>
    Private Sub Abrir()
        DatosVenta()
        v = AbrirVentas(mdi)
    End Sub

    Private ReadOnly Property Caja As Integer
        Get
            ' CInt throws if the till field is blank, for instance before the screen has loaded.
            Return CInt(v.TxtNumCaja.Text)
        End Get
    End Property

    ''' <summary>
    ''' Product codes of the ticket lines, in grid order.
    ''' </summary>
    Private Function Codigos() As String
        ' Concatenating with "" turns an empty cell into "", which is then dropped, so the
        ' new-line row adds nothing.
        Return String.Join(",", v.UltraGrid1.Rows.Select(Function(r) CStr(r.Cells("PtkPro").Value & "")).Where(Function(c) c <> ""))
    End Function

    ''' <summary>
    ''' The user taps the new-line row, types a code or barcode in its code cell (the editor of the
    ''' grid on screen) and leaves it.
    ''' </summary>
    Private Sub Teclear(ByVal codigo As String)
        ' The code cell of the Infragistics template add-row is made active and put into edit
        ' mode, as a tap on the new-line row would do.
        v.UltraGrid1.ActiveCell = v.UltraGrid1.Rows.TemplateAddRow.Cells("PtkPro")
        v.UltraGrid1.PerformAction(UltraGridAction.EnterEditMode)
        ' DoEvents lets the editor appear before its text is set.
        Application.DoEvents()
        ' The text goes into the editing control of the grid's first child control, and
        ' ExitEditMode then commits it like leaving the cell.
        CType(v.UltraGrid1.Controls(0), DataGridView).EditingControl.Text = codigo
        v.UltraGrid1.PerformAction(UltraGridAction.ExitEditMode)
    End Sub

    Private Function Stock(ByVal codpro As String) As Decimal
        Return CDec(Sql("SELECT StoPro FROM productos WHERE CodPro = @p0", codpro))
    End Function

    Private Function LineasGuardadas(ByVal ticket As Integer) As Integer
        ' The count is limited to the current till because ticket numbers repeat across tills.
        Return CInt(Sql("SELECT count(*) FROM productosticket WHERE PtkNum = @p0 AND PtkCaj = @p1", ticket, Caja))
    End Function

    ''' <summary>
    ''' Waits up to ten seconds for the drawer log to pass a count.
    ''' </summary>
    Private Function Esperar(ByVal cuenta As Func(Of Integer), ByVal pasar As Integer) As Integer
        ' The count is polled up to 100 times with 100 ms pauses, about ten seconds in all. The
        ' last value read is returned even on timeout, so a caller comparing it with pasar + 1
        ' fails both when nothing came and when two openings came.
        Dim n As Integer
        For i As Integer = 1 To 100
            n = cuenta()
            If n > pasar Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return n
    End Function

    Private Shared Function Aperturas() As Integer
        ' Each drawer opening is one line in opencajon.log under HOME; a missing file counts as 0
        ' openings.
        Dim log As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "opencajon.log")
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log).Length, 0)
    End Function

    <Fact>
    Public Sub BotonDeProductoAnadeLaLinea()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            ' Product 101 is PRODUCTO 1 at 1.50 in DatosVenta, so one press gives a single line
            ' and a total of 1,50.
            Assert.Equal("101", Codigos())
            Assert.Equal("PRODUCTO 1", v.UltraGrid1.Rows(0).Cells("PtkDes").Value)
            Assert.Equal("1,50", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' A code of up to 10 characters is the product code; a longer one is looked up as a barcode.
    ''' </summary>
    <Fact>
    Public Sub CodigoOCodigoDeBarrasTecleadoEnLaRejilla()
        Abrir()
        Try
            ' "103" has 3 characters, so it is read as a product code. "8400000000004" has 13
            ' characters, so it is read as the barcode DatosVenta gave product 104 ("84000000000"
            ' & "04").
            Teclear("103")
            Teclear("8400000000004")
            Assert.Equal("103,104", Codigos())
            Assert.Equal("PRODUCTO 4", v.UltraGrid1.Rows(1).Cells("PtkDes").Value)
            ' Both products cost 1.50: 1.50 + 1.50 = 3,00.
            Assert.Equal("3,00", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' The keypad sets the quantity of the chosen line; TECLADO asks it on a number pad.
    ''' </summary>
    <Fact>
    Public Sub TecladoDeCantidad()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            v.BtnProd2.PerformClick()
            v.UltraGrid1.ActiveRow = v.UltraGrid1.Rows(0)
            ' The keypad acts on the active row: row 0 becomes 3 units, so 3 × 1.50 + 1.50 = 6,00.
            v.Num3.PerformClick()
            Assert.Equal(3, CInt(v.UltraGrid1.Rows(0).Cells("PtkCan").Value))
            Assert.Equal("6,00", v.TxtTotal.Text)
            v.UltraGrid1.ActiveRow = v.UltraGrid1.Rows(1)
            ' The queued answer types 1 then 2 on the number pad, so row 1 becomes 12 units: 4.50
            ' + 12 × 1.50 = 22,50.
            AlAbrir(Of Frmcomensales)(Sub(f)
                                          f.Num1.PerformClick()
                                          f.Num2.PerformClick()
                                          f.BtnAceptar.PerformClick()
                                      End Sub)
            v.Button3.PerformClick()
            Assert.Equal(12, CInt(v.UltraGrid1.Rows(1).Cells("PtkCan").Value))
            Assert.Equal("22,50", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub BorrarArticuloQuitaLaLineaElegida()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            v.BtnProd2.PerformClick()
            v.UltraGrid1.ActiveRow = v.UltraGrid1.Rows(0)
            ' Button11 removes only the active row, 101, which leaves 102 at 1,50.
            v.Button11.PerformClick()
            Assert.Equal("102", Codigos())
            Assert.Equal("1,50", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub BorrarLaUnicaLineaDejaElTotalACero()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            v.UltraGrid1.ActiveRow = v.UltraGrid1.Rows(0)
            ' Removing the only line must still recompute the total, down to 0,00.
            v.Button11.PerformClick()
            Assert.Equal("", Codigos())
            Assert.Equal("0,00", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub BorrarVentaVaciaElTicket()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            v.BtnProd2.PerformClick()
            ' Button19 clears every line at once, with no row chosen.
            v.Button19.PerformClick()
            Assert.Equal("", Codigos())
            Assert.Equal("0,00", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub ArticuloManual()
        Abrir()
        Try
            ' The price is typed with a comma, "2,5", as the screen's culture reads it. The manual
            ' line gets product code "00" and the IVA typed.
            AlAbrir(Of Frmvarios)(Sub(f)
                                      f.TxtConcepto.Text = "PORTES"
                                      f.TxtPrecio.Text = "2,5"
                                      f.TxtIva.Text = "21"
                                      f.BtnAceptar.PerformClick()
                                  End Sub)
            v.Button12.PerformClick()
            Assert.Equal("00", Codigos())
            Assert.Equal("PORTES", v.UltraGrid1.Rows(0).Cells("PtkDes").Value)
            Assert.Equal(21, CInt(v.UltraGrid1.Rows(0).Cells("PtkIva").Value))
            Assert.Equal("2,50", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' Buscar Artículo adds the product chosen in the search; F4 in the grid puts it on the line.
    ''' </summary>
    <Fact>
    Public Sub BusquedaF4()
        Abrir()
        Try
            ' The F4 search form is answered by setting the chosen code and closing it; Button10
            ' then adds product 105 as a new line at 1,50.
            AlAbrir(Of Ayuda.F4)(Sub(f)
                                     f.Codpro = "105"
                                     f.Close()
                                 End Sub)
            v.Button10.PerformClick()
            Assert.Equal("105", Codigos())
            Assert.Equal("1,50", v.TxtTotal.Text)
            AlAbrir(Of Ayuda.F4)(Sub(f)
                                     f.Codpro = "106"
                                     f.DesPro = "PRODUCTO 6"
                                     f.Close()
                                 End Sub)
            ' OnKeyDown is protected on Control, so it is called through reflection to deliver F4
            ' to the grid as a key press would. The answer then fills the active row's code and
            ' description.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(v.UltraGrid1, {New KeyEventArgs(Keys.F4)})
            Assert.Equal("106", v.UltraGrid1.ActiveRow.Cells("PtkPro").Value)
            Assert.Equal("PRODUCTO 6", v.UltraGrid1.ActiveRow.Cells("PtkDes").Value)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' Cobro detalle: the ticket is saved with the form of payment chosen, its lines saved, the
    ''' stock lowered, the ticket printed and the drawer opened (configuracion.opencajon is 1).
    ''' </summary>
    <Fact>
    Public Sub CobroConDetalle()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            v.BtnProd2.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            ' The drawer log and the printed files persist between runs, so both are counted first
            ' and compared afterwards, not checked as absolute numbers.
            Dim cajon As Integer = Aperturas()
            Dim pdfs As Integer = Impresos()
            AlAbrir(Of Cobros)(Sub(f)
                                   ' The answer chooses card payment, presses P5 through Pulsar
                                   ' and accepts.
                                   f.Rbtarjeta.Checked = True
                                   Pulsar(f.P5)
                                   f.BtnAceptar.PerformClick()
                               End Sub)
            v.BtnCobrar.PerformClick()
            ' Only the letters of the payment form are compared, so its case does not matter.
            Assert.Equal("TARJETA", CStr(Sql("SELECT TckPag FROM tickets WHERE TckNum = @p0 AND TckCaj = @p1", ticket, Caja)), ignoreCase:=True)
            Assert.Equal(2, LineasGuardadas(ticket))
            ' 101 is sold once out of the stock of 100 from DatosVenta, leaving 99.
            Assert.Equal(99D, Stock("101"))
            Assert.Equal("", Codigos())
            ' After the charge, the screen must move on to a new ticket number.
            Assert.NotEqual(ticket.ToString, v.TxtNumTicket.Text)
            ' DatosVenta set opencajon to '1', so the charge must add exactly one line to the
            ' drawer log.
            Assert.Equal(cajon + 1, Esperar(AddressOf Aperturas, cajon))
            Assert.True(SeImprime(pdfs))
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub CobroRapido()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            ' BtnNuevo charges without asking; TckPag is expected to be the Pago value DatosVenta
            ' wrote to configuracion, EFECTIVO.
            v.BtnNuevo.PerformClick()
            Assert.Equal(1, LineasGuardadas(ticket))
            Assert.Equal("EFECTIVO", Sql("SELECT TckPag FROM tickets WHERE TckNum = @p0 AND TckCaj = @p1", ticket, Caja))
            Assert.Equal(99D, Stock("101"))
            Assert.Equal("", Codigos())
            Assert.Equal("0,00", v.TxtTotal.Text)
            Assert.NotEqual(ticket.ToString, v.TxtNumTicket.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub FacturarTicket()
        Abrir()
        ' Removing customer 9002 and its invoices first makes the invoice count below exactly 1
        ' for this run.
        Sql("DELETE FROM cliente WHERE CliNum = 9002")
        Sql("DELETE FROM facturaslav WHERE FacCli = 9002")
        Sql("INSERT INTO cliente (CliNum, CliNom) VALUES (9002, 'CLIENTE FACTURA')")
        Try
            v.BtnProd1.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            AlAbrir(Of CobrosFac2)(Sub(f)
                                       f.TxtNumCli.Text = "9002"
                                       f.BtnAceptar.PerformClick()
                                   End Sub)
            ' Button2 opens CobrosFac2, which the queued answer fills with customer 9002.
            v.Button2.PerformClick()
            Assert.Equal("FACTURA", Sql("SELECT TckPag FROM tickets WHERE TckNum = @p0 AND TckCaj = @p1", ticket, Caja))
            Assert.Equal(1, CInt(Sql("SELECT count(*) FROM facturaslav WHERE FacCli = 9002")))
            Assert.Equal(1, LineasGuardadas(ticket))
            Assert.Equal(99D, Stock("101"))
            Assert.Equal("", Codigos())
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub SuspenderYRecuperarVenta()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            v.BtnProd2.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            ' Suspending saves the two lines under the old ticket, clears the screen and starts a
            ' new ticket number.
            v.Button18.PerformClick()
            Assert.Equal("", Codigos())
            Assert.NotEqual(ticket.ToString, v.TxtNumTicket.Text)
            Assert.Equal(2, LineasGuardadas(ticket))
            ' Today's till is new, so the only suspended sale in it is this one, and accepting
            ' FrmSuspensos as it opens brings that ticket back.
            AlAbrir(Of FrmSuspensos)(Sub(f) f.BtnAceptar.PerformClick())
            v.Button20.PerformClick()
            Assert.Equal(ticket.ToString, v.TxtNumTicket.Text)
            Assert.Equal("101,102", Codigos())
            Assert.Equal("3,00", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' On a recovered sale a deleted line stays in the table as deleted; the next product goes to
    ''' a new line and leaves the others as they were.
    ''' </summary>
    <Fact>
    Public Sub RecuperarVentaBorrarLineaYAnadirOtra()
        Abrir()
        Try
            v.BtnProd1.PerformClick()
            v.BtnProd2.PerformClick()
            v.Button18.PerformClick()
            AlAbrir(Of FrmSuspensos)(Sub(f) f.BtnAceptar.PerformClick())
            v.Button20.PerformClick()
            v.UltraGrid1.ActiveRow = v.UltraGrid1.Rows(0)
            v.Button11.PerformClick()
            v.BtnProd3.PerformClick()
            Assert.Equal("102,103", Codigos())
            Assert.Equal("3,00", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' A suspended sale is kept when the sales screen closes and listed when it opens again on
    ''' the same till.
    ''' </summary>
    <Fact>
    Public Sub VentaSuspendidaSigueAlVolverAVentas()
        Abrir()
        Try
            v.BtnProd3.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            v.Button18.PerformClick()
            ' Closing stops the timer, and reopening clears the answers; today's till is still
            ' open, so the new sales screen works on the same till.
            Cerrar(mdi)
            v = AbrirVentas(mdi)
            Dim listados As New List(Of Integer)
            AlAbrir(Of FrmSuspensos)(Sub(f)
                                         ' The listed ticket numbers are copied and the list is
                                         ' cancelled, so nothing is recovered.
                                         listados = f.UltraGrid1.Rows.Select(Function(r) CInt(r.Cells("TckNum").Value)).ToList()
                                         f.BtnCancelar.PerformClick()
                                     End Sub)
            v.Button20.PerformClick()
            Assert.Equal({ticket}, listados)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' Elegir Mesa shows the tables in the panel; the one chosen is the sale's location and a
    ''' suspended sale stays on it; Ver Salón shows the salon; Cerrar Salón brings the families back.
    ''' </summary>
    <Fact>
    Public Sub MesaSalon()
        Abrir()
        Try
            ' Button1 puts the tables in the family panel: the place labels show codes and the
            ' buttons show descriptions.
            v.Button1.PerformClick()
            Assert.Equal("M1", v.LB0.Text)
            Assert.Equal("Mesa 1", v.btnfam1.Text)
            v.btnfam2.PerformClick()
            Assert.Equal("MESA", v.LbMesas.Text)
            ' Choosing M2 gives the number after the code's "M", and the panel returns to the
            ' families.
            Assert.Equal("2", v.TxtNumMesa.Text)
            Assert.Equal("FAMILIA 1", v.LB0.Text)
            v.BtnProd1.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            v.Button18.PerformClick()
            Assert.Equal(ticket, CInt(Sql("SELECT TckMes FROM salon WHERE CodMes = 'M2'")))
            Dim visto As New List(Of String)
            AlAbrir(Of Salon)(Sub(f)
                                  ' abiertossalon is copied while the Salon form is open, and the
                                  ' form is then closed.
                                  visto = f.abiertossalon.ToList()
                                  f.Close()
                              End Sub)
            v.Button6.PerformClick()
            Assert.Contains(ticket.ToString, visto)
            ' Button7 brings the families back to their first page.
            v.Button7.PerformClick()
            Assert.Equal("FAMILIA 1", v.LB0.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' A table numbered 100 is chosen like any other: the sale suspended stays on it, and charged
    ''' from Ver Salón its ticket prints the table's number.
    ''' </summary>
    <Fact>
    Public Sub MesaDeTresCifras()
        Abrir()
        ' The second table is renamed before Button1 reads the tables, so btnfam2 picks table 100.
        Sql("UPDATE salon SET CodMes = 'M100', DesMes = 'Mesa 100' WHERE CodMes = 'M2'")
        Try
            v.Button1.PerformClick()
            v.btnfam2.PerformClick()
            Assert.Equal("MESA", v.LbMesas.Text)
            Assert.Equal("100", v.TxtNumMesa.Text)
            v.BtnProd1.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            v.Button18.PerformClick()
            Assert.Equal(ticket, CInt(Sql("SELECT TckMes FROM salon WHERE CodMes = 'M100'")))
            Dim antes As Integer = Impresos()
            AlAbrir(Of Salon)(Sub(f)
                                  ' While the Salon answer runs, the Dialogos instance answers
                                  ' Cobros by accepting. The double click on DataGridView2 charges
                                  ' the suspended ticket, and the Using ends the answering before
                                  ' the form closes.
                                  Using New Dialogos().Y(Of Cobros)(Sub(c) c.BtnAceptar.PerformClick())
                                      DobleClic(f.DataGridView2)
                                  End Using
                                  f.Close()
                              End Sub)
            v.Button6.PerformClick()
            ' Only files printed since antes are searched for the table's number.
            Assert.Contains("MESA Nº: 100", TextoImpreso(antes))
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub BarraComoSalon()
        Abrir()
        Try
            ' Button13 lists the bar seats the way Button1 lists the tables; btnfam3 picks B3.
            v.Button13.PerformClick()
            Assert.Equal("B1", v.LB0.Text)
            Assert.Equal("Barra 1", v.btnfam1.Text)
            v.btnfam3.PerformClick()
            Assert.Equal("BARRA", v.LbMesas.Text)
            Assert.Equal("3", v.TxtNumMesa.Text)
            Assert.Equal("FAMILIA 1", v.LB0.Text)
            Dim caja As Integer = 0
            AlAbrir(Of Frmhab)(Sub(f)
                                   ' The till number Frmhab was opened with must be the one on the
                                   ' sales screen.
                                   caja = f.Numcaja
                                   f.Close()
                               End Sub)
            v.Button14.PerformClick()
            Assert.Equal(Me.Caja, caja)
            ' Button13 then Button15 opens the bar panel and closes it again, returning to the
            ' families.
            v.Button13.PerformClick()
            v.Button15.PerformClick()
            Assert.Equal("FAMILIA 1", v.LB0.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' When the families cannot be read (here their table is gone for a moment), Cerrar Salón
    ''' shows why once and leaves the family panel empty.
    ''' </summary>
    <Fact>
    Public Sub CerrarSalonSinFamiliasQueLeer()
        Abrir()
        ' Renaming the table makes every read of familias fail until the Finally renames it back.
        ' That rename has to run even when an assertion fails, or every later test loses the
        ' table.
        Sql("RENAME TABLE familias TO familias_fuera")
        Try
            v.Button7.PerformClick()
            ' The failed read must show exactly one message box and leave the first family button
            ' without a family in its Tag.
            Assert.Single(Mensajes)
            Assert.Equal("", v.btnfam1.Tag)
        Finally
            Sql("RENAME TABLE familias_fuera TO familias")
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub PonerYRetirarCambio()
        Abrir()
        Try
            AlAbrir(Of Cambio)(Sub(f)
                                   ' Through the Cambio answer, P10 puts 10 into the till as
                                   ' change and P5 takes out 5 later. Both figures are read from
                                   ' the till's row in cambio.
                                   Pulsar(f.P10)
                                   f.BtnAceptar.PerformClick()
                               End Sub)
            v.Btncambio.PerformClick()
            Assert.Equal(10.0, CDbl(Sql("SELECT CamImp FROM cambio WHERE CamCaj = @p0", Caja)))
            AlAbrir(Of Cambio)(Sub(f)
                                   Pulsar(f.P5)
                                   f.BtnAceptar.PerformClick()
                               End Sub)
            v.BtnRetirarCambio.PerformClick()
            Assert.Equal(5.0, CDbl(Sql("SELECT CamSal FROM cambio WHERE CamCaj = @p0", Caja)))
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub AbrirCajon()
        Abrir()
        Try
            Dim cajon As Integer = Aperturas()
            ' Opening the drawer by hand must add one line to the log, found by polling like after
            ' a charge.
            v.BtnAbrirCajon.PerformClick()
            Assert.Equal(cajon + 1, Esperar(AddressOf Aperturas, cajon))
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub CerrarCajaCierraLaCajaYVentas()
        Abrir()
        Try
            Dim caja As Integer = Me.Caja
            AlAbrir(Of CerrarCaja)(Sub(f)
                                       ' Counting 0 as the real cash and pressing BtnCerrar closes
                                       ' the till.
                                       f.TxtReal.Text = "0"
                                       f.BtnCerrar.PerformClick()
                                   End Sub)
            v.BtnCerrarCaja.PerformClick()
            ' DoEvents lets the sales screen finish closing before the main window is checked.
            Application.DoEvents()
            ' The till must be marked closed, no child may remain, and the buttons panel must be
            ' visible again.
            Assert.Equal(1, CInt(Sql("SELECT CajCer FROM cajas WHERE CajNum = @p0", caja)))
            Assert.Empty(mdi.MdiChildren)
            Assert.True(mdi.TableLayoutPanel1.Visible)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' The page arrows move through the families (7 a page), the products of the family (13 a
    ''' page, back from the last one to the one before) and the salon tables.
    ''' </summary>
    <Fact>
    Public Sub PaginasDeFamiliasProductosYMesas()
        Abrir()
        Try
            ' Seven families a page: the second page holds F08, F09 and then a blank place.
            Pulsar(v.PBflechasig)
            Assert.Equal({"FAMILIA 8", "FAMILIA 9", ""}, {v.LB0.Text, v.LB1.Text, v.LB2.Text})
            Pulsar(v.PBflechaant)
            Assert.Equal("FAMILIA 1", v.LB0.Text)
            ' Thirteen products a page from PRODUCTO 1: pages start at 1, 14 and 27 (27 = 2 × 13 +
            ' 1).
            v.btnfam1.PerformClick()
            Assert.Equal("PRODUCTO 1", v.LBP1.Text)
            Pulsar(v.PBPsig)
            Assert.Equal("PRODUCTO 14", v.LBP1.Text)
            Pulsar(v.PBPsig)
            ' The third press on the last page leaves it on 27, and going back from there shows
            ' the page before it, starting at 14.
            Pulsar(v.PBPsig)
            Assert.Equal("PRODUCTO 27", v.LBP1.Text)
            Pulsar(v.PBPant)
            Assert.Equal("PRODUCTO 14", v.LBP1.Text)
            ' The fifteen tables are also paged seven at a time: pages start at M1, M8 and M15.
            v.Button1.PerformClick()
            Pulsar(v.PBflechasig)
            Assert.Equal("M8", v.LB0.Text)
            Pulsar(v.PBflechasig)
            Assert.Equal("M15", v.LB0.Text)
            Pulsar(v.PBflechaant)
            Assert.Equal("M8", v.LB0.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub
End Class
