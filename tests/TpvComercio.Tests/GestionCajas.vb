Imports Xunit

''' <summary>
''' Control de cajas y tickets (FrmControlTickets): listar entre fechas, editar y guardar, imprimir
''' un ticket, su detalle (FrmDetalleTicket) y la Z de caja; el cierre de caja (CerrarCaja).
''' </summary>
Public Class GestionCajasTests
    Implements IDisposable

    ''' <summary>
    ''' Cash box number that keys every seeded row (cajas, cambio, tickets, lines). It lets Limpiar
    ''' remove only this class's data and lets the other-date test use the next number, Caja + 1.
    ''' </summary>
    Private Const Caja As Integer = 9401
    ''' <summary>
    ''' Day of the box. Tickets are stamped at hours within it, so a query from Dia to Dia finds
    ''' both of them.
    ''' </summary>
    Private ReadOnly Dia As New Date(2001, 4, 1)

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this seeds fresh data before every test.
    ''' Limpiar runs first to drop rows left by a run that ended before Dispose.
    ''' </summary>
    Public Sub New()
        Limpiar()
        Sql("insert into cajas (CajNum, CajDat, CajCer) values (@p0, @p1, 0)", Caja, Dia)
        ' Float of 100 with 10 taken out. The close adds the first and subtracts the second, as
        ' the comment in the close test shows.
        Sql("insert into cambio (CamImp, CamSal, CamCaj) values (100, 10, @p0)", Caja)
        ' Ticket 1 is paid in cash and ticket 2 by card, which splits their sales between
        ' TxtImporteCaja and TxtImporteTar in the close test.
        Sql("insert into tickets (TckNum, TckCaj, TckPag, TckFac, Fecha, cliente, NumCon, Anyo, mesa) values (1, @p0, 'EFECTIVO', 0, @p1, 0, 1, '01', 'M3')", Caja, Dia.AddHours(10))
        Sql("insert into tickets (TckNum, TckCaj, TckPag, TckFac, Fecha, cliente, NumCon, Anyo, mesa) values (2, @p0, 'TARJETA', 0, @p1, 0, 2, '01', 'B1')", Caja, Dia.AddHours(11))
        ' Ticket 1 gets one line of 2 × 10 = 20; the next insert gives ticket 2 one line of 1 × 30
        ' = 30.
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) values (1, @p0, '99401', 2, 10, 0, 'MENU', 10)", Caja)
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) values (2, @p0, '99401', 1, 30, 0, 'MENU', 10)", Caja)
        Sql("insert into productos (CodPro, DesPro, PreCom, PrePro, FamPro) values ('99401', 'MENU', 4, 10, '')")
    End Sub

    ''' <summary>
    ''' Lines and tickets are deleted before the box they belong to. Dispose calls this too, so each
    ''' test ends with no rows for Caja.
    ''' </summary>
    Private Sub Limpiar()
        Sql("delete from productosticket where PtkCaj = @p0", Caja)
        Sql("delete from tickets where TckCaj = @p0", Caja)
        Sql("delete from cambio where CamCaj = @p0", Caja)
        Sql("delete from cajas where CajNum = @p0", Caja)
        Sql("delete from productos where CodPro = '99401'")
    End Sub

    ''' <summary>La pantalla con las cajas del día de prueba ya consultadas.</summary>
    Private Function Abrir() As FrmControlTickets
        Dim f As New FrmControlTickets
        f.Show()
        f.dtini.Value = Dia
        f.dtfin.Value = Dia
        ' The dates must be set before this click, which runs the query between dtini and dtfin.
        f.AbrirToolStripButton.PerformClick()
        Return f
    End Function

    Private Function Datos(ByVal f As FrmControlTickets) As ClassDatos.DsControlTickets
        ' The grid is bound through a BindingSource to the typed dataset, so tests can read its
        ' tables, such as Tickets, directly.
        Return CType(CType(f.UltraGrid1.DataSource, BindingSource).DataSource, ClassDatos.DsControlTickets)
    End Function

    <Fact>
    Public Sub ListaLasCajasYSusTicketsEntreFechas()
        Using f As FrmControlTickets = Abrir()
            Dim c = FilaDe(f.UltraGrid1, "CajNum", Caja)
            ' Expr1 holds the sales of the box: 20 from ticket 1 plus 30 from ticket 2 = 50.
            Assert.Equal(50D, CDec(c.Cells("Expr1").Value))
            ' Select with TckNum as the sort returns the tickets of the box in order, so the
            ' comparison does not depend on load order.
            Assert.Equal({1, 2}, Datos(f).Tickets.Select("TckCaj = " & Caja, "TckNum").Select(Function(t) CInt(t.Item("TckNum"))).ToArray())
        End Using
    End Sub

    ''' <summary>Una consulta sin cajas tras otra con filas deja la lista vacía, no la anterior.</summary>
    <Fact>
    Public Sub ConsultaSinCajasTrasOtraConFilasVaciaLaLista()
        Using f As FrmControlTickets = Abrir()
            ' A day that holds none of the seeded boxes. The second query must replace the first
            ' query's rows, leaving the grid empty.
            f.dtini.Value = New Date(1990, 1, 1)
            f.dtfin.Value = New Date(1990, 1, 1)
            f.AbrirToolStripButton.PerformClick()
            Assert.Equal(0, f.UltraGrid1.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TicketEditadoSeGuarda()
        Using f As FrmControlTickets = Abrir()
            ' The change is made in the grid only; the database changes only when Guardar writes
            ' it.
            FilaDe(f.UltraGrid1, "TckNum", 2).Cells("cliente").Value = 5
            f.GuardarToolStripButton.PerformClick()
        End Using
        ' Checked after the form is disposed, so Guardar must already have stored the value.
        Assert.Equal(5, CInt(Sql("select cliente from tickets where TckCaj = @p0 and TckNum = 2", Caja)))
    End Sub

    <Fact>
    Public Sub ImprimeElTicketElegido()
        ' Taken before printing and passed to SeImprime, so only output produced by this test is
        ' checked.
        Dim antes As Integer = Impresos()
        Using f As FrmControlTickets = Abrir()
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "TckNum", 1)
            ' Printing must raise nothing listed in dlg.Inesperadas.
            Using dlg As New Dialogos()
                f.ToolStripButton2.PerformClick()
                Assert.Empty(dlg.Inesperadas)
            End Using
        End Using
        Assert.True(SeImprime(antes))
    End Sub

    ''' <summary>Un ticket nuevo de la venta (sin mesa) se reimprime con sus líneas y sin mesa ni barra.</summary>
    <Fact>
    Public Sub TicketDeMostradorSeReimprimeSinMesa()
        ' Ticket number from the data service for this box. The update moves that ticket into the
        ' queried day, and the insert gives it one line of 4 × 10.
        Dim num As Integer = New ClassDatos.Service().GetMaxNumTicket(Caja)
        Sql("update tickets set Fecha = @p1 where TckCaj = @p0 and TckNum = @p2", Caja, Dia.AddHours(12), num)
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) values (@p1, @p0, '99401', 4, 10, 0, 'MENU', 10)", Caja, num)
        Dim antes As Integer = Impresos()
        Using f As FrmControlTickets = Abrir()
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "TckNum", num)
            Using dlg As New Dialogos()
                f.ToolStripButton2.PerformClick()
                Assert.Empty(dlg.Inesperadas)
            End Using
        End Using
        Dim t As String = TextoImpreso(antes)
        Assert.Contains("TICKET Nº: " & num, t)
        ' Quantity, price and total of that line, 4 × 10,00 = 40,00, written with decimal commas.
        Assert.Contains("MENU 4 10,00 40,00", t)
        Assert.DoesNotContain("MESA", t)
        Assert.DoesNotContain("BARRA", t)
    End Sub

    ''' <summary>El ticket de la mesa M12 se reimprime con la mesa 12, no la 1.</summary>
    <Fact>
    Public Sub TicketDeMesaDeDosCifrasSeReimprimeConSuNumero()
        Sql("update tickets set mesa = 'M12' where TckCaj = @p0 and TckNum = 1", Caja)
        Dim antes As Integer = Impresos()
        Using f As FrmControlTickets = Abrir()
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "TckNum", 1)
            Using dlg As New Dialogos()
                f.ToolStripButton2.PerformClick()
                Assert.Empty(dlg.Inesperadas)
            End Using
        End Using
        Assert.Contains("MESA Nº: 12", TextoImpreso(antes))
    End Sub

    <Fact>
    Public Sub DetalleDelTicketEditadoSeGuarda()
        Dim vistas As Integer
        Using f As FrmControlTickets = Abrir()
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "TckNum", 1)
            ' Ticket 1 was seeded with a single line, so vistas must come out as 1. The quantity
            ' is saved inside the dialog before it closes, so the database check after the Using
            ' sees 5.
            Using dlg As New Dialogos(Sub(d)
                                          Dim det As FrmDetalleTicket = CType(d, FrmDetalleTicket)
                                          Dim lineas As DataTable = CType(det.DataGridView1.DataSource, DataTable)
                                          vistas = lineas.Rows.Count
                                          lineas.Rows(0).Item("PtkCan") = 5
                                          det.GuardarToolStripButton.PerformClick()
                                          det.Close()
                                      End Sub)
                f.ToolStripButton4.PerformClick()
                ' Shows that ToolStripButton4 really opened the detail dialog and the handler ran.
                Assert.True(dlg.Respondidas)
                Assert.Empty(dlg.Inesperadas)
            End Using
        End Using
        Assert.Equal(1, vistas)
        Assert.Equal(5, CInt(Sql("select PtkCan from productosticket where PtkCaj = @p0 and PtkNum = 1", Caja)))
    End Sub

    ''' <summary>Tras Recargar, la línea borrada con el navegador se borra al guardar.</summary>
    <Fact>
    Public Sub DetalleRecargadoBorraLaLineaAlGuardar()
        Using f As FrmControlTickets = Abrir()
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "TckNum", 1)
            Using dlg As New Dialogos(Sub(d)
                                          Dim det As FrmDetalleTicket = CType(d, FrmDetalleTicket)
                                          ' Reloads the lines before the navigator deletes the
                                          ' current one; the save must still remove it.
                                          det.AbrirToolStripButton.PerformClick()
                                          det.BindingNavigatorDeleteItem.PerformClick()
                                          det.GuardarToolStripButton.PerformClick()
                                          det.Close()
                                      End Sub)
                f.ToolStripButton4.PerformClick()
                Assert.Empty(dlg.Inesperadas)
            End Using
        End Using
        ' Ticket 1 had only one line, so none may remain for it.
        Assert.Equal(0, CInt(Sql("select count(*) from productosticket where PtkCaj = @p0 and PtkNum = 1", Caja)))
    End Sub

    <Fact>
    Public Sub ZDeCajaCierraLaCajaElegida()
        Using f As FrmControlTickets = Abrir()
            ' The box row, found by CajNum, is made active before ToolStripButton1 opens the close
            ' dialog for it.
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "CajNum", Caja)
            Using dlg As New Dialogos(Sub(d)
                                          Dim c As CerrarCaja = CType(d, CerrarCaja)
                                          ' The counted amount is set equal to the computed total,
                                          ' so the difference (counted minus total) is zero.
                                          c.TxtReal.Text = c.TxtTotal.Text
                                          c.BtnCerrar.PerformClick()
                                      End Sub)
                f.ToolStripButton1.PerformClick()
                Assert.True(dlg.Respondidas)
                Assert.Empty(dlg.Inesperadas)
            End Using
        End Using
        Assert.Equal(1, CInt(Sql("select CajCer from cajas where CajNum = @p0", Caja)))
    End Sub

    <Fact>
    Public Sub CierreDeCajaTotalizaCierraEImprime()
        Dim antes As Integer = Impresos()
        ' Box number and date are set before Show; the totals below come from the rows seeded for
        ' that box.
        Using f As New CerrarCaja With {.v_Numcaja = Caja, .v_fechaCaja = Dia}
            f.Show()
            Assert.Equal(CStr(Caja), f.txtNumCaja.Text)
            ' Cash sales are ticket 1, 2 × 10 = 20, and card sales are ticket 2, 1 × 30 = 30. The
            ' expected text uses the same format string the fields show.
            Assert.Equal(Format(20.0, "##,##0.00"), f.TxtImporteCaja.Text)
            Assert.Equal(Format(30.0, "##,##0.00"), f.TxtImporteTar.Text)
            ' Efectivo 20 + cambio 100 - salida 10 = 110 en el cajón; con la tarjeta, 140.
            Assert.Equal(Format(110.0, "##,##0.00"), f.TxtTotal.Text)
            Assert.Equal(Format(140.0, "##,##0.00"), f.TxtNewTotal.Text)
            f.TxtReal.Text = "105"
            ' The difference is counted minus drawer total: 105 − 110 = −5.
            Assert.Equal(Format(-5.0, "##,##0.00"), f.txtDescuadre.Text)
            f.BtnCerrar.PerformClick()
            Assert.Equal("CERRAR", f.Evt)
        End Using
        Assert.Equal(1, CInt(Sql("select CajCer from cajas where CajNum = @p0", Caja)))
        ' The amount typed in TxtReal is stored in CajRea.
        Assert.Equal(105D, CDec(Sql("select CajRea from cajas where CajNum = @p0", Caja)))
        Assert.True(SeImprime(antes))
    End Sub

    <Fact>
    Public Sub CierreDeCajaDeOtraFechaCierraLaCajaMostrada()
        ' A second open box on the next day, with a float of 50 and nothing taken out.
        Sql("insert into cajas (CajNum, CajDat, CajCer) values (@p0, @p1, 0)", Caja + 1, Dia.AddDays(1))
        Sql("insert into cambio (CamImp, CamSal, CamCaj) values (50, 0, @p0)", Caja + 1)
        Try
            Using f As New CerrarCaja With {.v_Numcaja = Caja, .v_fechaCaja = Dia}
                f.Show()
                f.TxtReal.Text = "105"
                ' A new date followed by Button2 switches the form to that day's box. The close
                ' must then affect Caja + 1 and leave Caja open.
                f.DateTimePicker1.Value = Dia.AddDays(1)
                f.Button2.PerformClick()
                f.BtnCerrar.PerformClick()
            End Using
            Assert.Equal(0, CInt(Sql("select CajCer from cajas where CajNum = @p0", Caja)))
            Assert.Equal(1, CInt(Sql("select CajCer from cajas where CajNum = @p0", Caja + 1)))
            ' That box has no tickets, so its total is 50 + 0 − 0 = 50, and CajDes is 105 − 50 =
            ' 55.
            Assert.Equal(55D, CDec(Sql("select CajDes from cajas where CajNum = @p0", Caja + 1)))
        Finally
            ' Rows for Caja + 1 fall outside Limpiar, so they are removed here even when an
            ' assertion fails.
            Sql("delete from cambio where CamCaj = @p0", Caja + 1)
            Sql("delete from cajas where CajNum = @p0", Caja + 1)
        End Try
    End Sub

    ''' <summary>
    ''' xUnit calls this after every test, so no rows for Caja survive it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub
End Class
