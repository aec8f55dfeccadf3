Imports Xunit

''' <summary>Cobro de un ticket (Cobros), cobro con factura (CobrosFac2) y cambio (Cambio).</summary>
Public Class GestionCobrosTests
    Implements IDisposable

    ''' <summary>
    ''' Box and client numbers that key the seeded rows, so Limpiar deletes only this class's data.
    ''' </summary>
    Private Const Caja As Integer = 9101
    Private Const Cli As Integer = 99101
    ''' <summary>
    ''' Current year without its first two digits. It is stored in tickets.Anyo and used to find the
    ''' invoice through FacAno and PFaAno.
    ''' </summary>
    Private ReadOnly Anyo As String = Now.Year.ToString.Substring(2)

    ''' <summary>
    ''' xUnit creates a new instance for each test, so the client and ticket 1 of the box are
    ''' recreated before every test, after Limpiar clears any leftovers.
    ''' </summary>
    Public Sub New()
        Limpiar()
        Sql("insert into cliente (CliNum, CliNom) values (@p0, 'CLIENTE COBROS')", Cli)
        ' Ticket 1 starts with cliente 0, and the card test expects it to take the typed client.
        Sql("insert into tickets (TckNum, TckCaj, TckPag, Fecha, Anyo, cliente) values (1, @p0, 'EFECTIVO', now(), @p1, 0)", Caja, Anyo)
    End Sub

    Private Sub Limpiar()
        ' Invoice lines are found by reference '1' and the 'COBROS ' prefix that LineasTicket
        ' gives its lines. Then go the client's invoices, the box's lines and tickets, and last
        ' the client.
        Sql("delete from productosfacturalav where PFaRef = '1' and PFaCon like 'COBROS %'")
        Sql("delete from facturaslav where FacCli = @p0", Cli)
        Sql("delete from productosticket where PtkCaj = @p0", Caja)
        Sql("delete from tickets where TckCaj = @p0", Caja)
        Sql("delete from cliente where CliNum = @p0", Cli)
    End Sub

    <Fact>
    Public Sub CobroEnEfectivoDaElCambio()
        ' Total 12,35. P20 and PM50 hand over 20 and 0,50, so entrega is 20,50 and the change is
        ' 20,50 − 12,35 = 8,15.
        Using f As New Cobros With {.TotalTicket = 12.35D, .Numcaja = Caja, .Numt = "1"}
            f.Show()
            Pulsar(f.P20)
            Pulsar(f.PM50)
            Assert.Equal(Format(8.15, "###0.00"), f.TxtCambio.Text)
            f.RbEfectivo.Checked = True
            f.BtnAceptar.PerformClick()
            Assert.True(f.ret)
            Assert.Equal(20.5D, f.entrega)
            Assert.Equal("Efectivo", f.FPago)
        End Using
    End Sub

    <Fact>
    Public Sub CobroConTarjetaAUnClienteTecleado()
        Using f As New Cobros With {.TotalTicket = 10D, .Numcaja = Caja, .Numt = "1"}
            f.Show()
            f.TxtNumCli.Text = CStr(Cli)
            ' Invokes OnLeave on the box, as leaving the field would, which is what fills
            ' TxtNomCli with the client's name.
            Lanzar(f.TxtNumCli, "OnLeave")
            Assert.Equal("CLIENTE COBROS", f.TxtNomCli.Text)
            f.Rbtarjeta.Checked = True
            f.BtnAceptar.PerformClick()
            Assert.Equal("Tarjeta", f.FPago)
        End Using
        ' After the dialog closes, ticket 1 must carry the typed client.
        Assert.Equal(Cli, CInt(Sql("select cliente from tickets where TckCaj = @p0 and TckNum = 1", Caja)))
    End Sub

    ''' <summary>
    ''' Seeds two lines for ticket 1, 2 × 121 with 21 % IVA and 1 × 121 with no IVA type. That is
    ''' 363 in all, the TotalTicket the invoice tests pass in. It then reads them back through the
    ''' data service as the table given to DtPt.
    ''' </summary>
    Private Function LineasTicket() As ClassDatos.DsProductosTicket.productosticketDataTable
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) values (1, @p0, 'P1', 2, 121, 0, 'COBROS CON IVA', 21)", Caja)
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) values (1, @p0, 'P2', 1, 121, 0, 'COBROS SIN IVA', null)", Caja)
        Return New ClassDatos.Service().GetProductosTicket(CStr(Caja), "1").productosticket
    End Function

    <Fact>
    Public Sub CobroConFacturaGrabaLaFacturaYSusLineas()
        Dim numfac As Integer
        Using f As New CobrosFac2 With {.TotalTicket = 363D, .NumTicket = 1, .Numt = "1", .NumCaja = Caja, .DtPt = LineasTicket()}
            f.Show()
            ' The number shown when the form opens is the one expected in facturaslav after
            ' Aceptar.
            numfac = CInt(f.TxtNumFac.Text)
            f.TxtNumCli.Text = CStr(Cli)
            Lanzar(f.TxtNumCli, "OnLeave")
            Assert.Equal("CLIENTE COBROS", f.TxtNomCli.Text)
            Using dlg As New Dialogos()
                f.BtnAceptar.PerformClick()
                Assert.Empty(dlg.Inesperadas)
            End Using
            ' A successful Aceptar hides the form, while the no-client case leaves it visible.
            Assert.False(f.Visible)
        End Using
        Assert.Equal(Cli, CInt(Sql("select FacCli from facturaslav where FacNum = @p0 and FacSer = 'F' and FacAno = @p1", numfac, Anyo)))
        ' Sin tipo de IVA la línea se desglosa al 21 %, como la que lo lleva: 121 / 1,21 = 100.
        Assert.Equal(100.0, CDbl(Sql("select PFaVen from productosfacturalav where PFaNum = @p0 and PFaSer = 'F' and PFaAno = @p1 and PFaCon = 'COBROS CON IVA'", numfac, Anyo)), 2)
        Assert.Equal(100.0, CDbl(Sql("select PFaVen from productosfacturalav where PFaNum = @p0 and PFaSer = 'F' and PFaAno = @p1 and PFaCon = 'COBROS SIN IVA'", numfac, Anyo)), 2)
        ' The ticket is linked to the new invoice through TckFac.
        Assert.Equal(numfac, CInt(Sql("select TckFac from tickets where TckCaj = @p0 and TckNum = 1", Caja)))
    End Sub

    <Fact>
    Public Sub CobroConFacturaSinClienteNoGrabaNada()
        ' The handler answers the expected message with OK, and Respondidas then proves that the
        ' message appeared.
        Using dlg As New Dialogos(Sub(m) m.DialogResult = DialogResult.OK)
            Using f As New CobrosFac2 With {.TotalTicket = 363D, .NumTicket = 1, .Numt = "1", .NumCaja = Caja, .DtPt = LineasTicket()}
                f.Show()
                f.BtnAceptar.PerformClick()
                Assert.True(dlg.Respondidas)
                ' Aceptar without a client must leave the form open. No invoice for the client and
                ' a ticket still without an invoice are checked after it closes.
                Assert.True(f.Visible)
            End Using
        End Using
        Assert.Equal(0L, CLng(Sql("select count(*) from facturaslav where FacCli = @p0", Cli)))
        Assert.Equal(0, CInt(Sql("select TckFac from tickets where TckCaj = @p0 and TckNum = 1", Caja)))
    End Sub

    ''' <summary>Intro con una entrega que no es un número avisa y deja el cobro abierto.</summary>
    <Fact>
    Public Sub IntroConEntregaMalTecleadaAvisaYNoCobra()
        Using dlg As New Dialogos(Sub(m) m.DialogResult = DialogResult.OK)
            Using f As New Cobros With {.TotalTicket = 10D, .Numcaja = Caja, .Numt = "1"}
                f.Show()
                f.TxtEntrega.Text = "abc"
                ' Calls the form's OnKeyDown with Enter, as a key press would; ret staying false
                ' shows nothing was charged.
                Lanzar(f, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.True(dlg.Respondidas)
                Assert.False(f.ret)
                Assert.True(f.Visible)
            End Using
        End Using
    End Sub

    ''' <summary>Intro con un código de cliente que no es un número avisa y deja el cobro abierto.</summary>
    <Fact>
    Public Sub IntroConClienteMalTecleadoAvisaYNoCobra()
        Using dlg As New Dialogos(Sub(m) m.DialogResult = DialogResult.OK)
            Using f As New CobrosFac2 With {.TotalTicket = 363D, .NumTicket = 1, .Numt = "1", .NumCaja = Caja, .DtPt = LineasTicket()}
                f.Show()
                f.TxtNumCli.Text = "abc"
                Lanzar(f, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.True(dlg.Respondidas)
                Assert.False(f.ret)
                Assert.True(f.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PonerCambioSumaLoEntregadoAlCambioActual()
        ' Starts from a float of 100. P50 and PM2 hand in 50 and 2, so a = 52 and Acumulado = 100
        ' + 52 = 152.
        Using f As New Cambio With {.p_accion = "PONER", .CambioActual = 100}
            f.Show()
            Pulsar(f.P50)
            Pulsar(f.PM2)
            f.BtnAceptar.PerformClick()
            Assert.True(f.ret)
            Assert.Equal(52.0, f.a)
            Assert.Equal(152.0, f.Acumulado)
        End Using
    End Sub

    <Fact>
    Public Sub SacarCambioTecleadoSumaALoRetirado()
        ' Keypad entry 1, 2, decimal, 5 confirmed with BtnOK gives 12,5. That is added to the 30
        ' already taken out, giving 42,5.
        Using f As New Cambio With {.p_accion = "SACAR", .Acumulado = 30}
            f.Show()
            f.Num1.PerformClick()
            f.Num2.PerformClick()
            f.BtnDec.PerformClick()
            f.Num5.PerformClick()
            f.BtnOK.PerformClick()
            Assert.Equal(Format(12.5, "##,##0.00"), f.TxtTotalCambio.Text)
            f.BtnAceptar.PerformClick()
            Assert.Equal(12.5, f.SalidaActual)
            Assert.Equal(42.5, f.Acumulado)
        End Using
    End Sub

    ''' <summary>Un atajo de billete sobre una salida que no es un número avisa y deja la retirada abierta.</summary>
    <Fact>
    Public Sub AtajoConSalidaMalTecleadaAvisa()
        Using dlg As New Dialogos(Sub(m) m.DialogResult = DialogResult.OK)
            Using f As New Retirada With {.Acumulado = 30}
                f.Show()
                f.TxtSalida.Text = "abc"
                ' Ctrl+C is the shortcut tried. With "abc" in TxtSalida the form must warn and
                ' stay open.
                Lanzar(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.C))
                Assert.True(dlg.Respondidas)
                Assert.True(f.Visible)
            End Using
        End Using
    End Sub

    ''' <summary>Un número mal tecleado (dos comas) se rechaza y el siguiente empieza de cero.</summary>
    <Fact>
    Public Sub CambioMalTecleadoSePuedeTeclearDeNuevo()
        ' Two handlers, so two messages can be answered with OK.
        Using dlg As New Dialogos(Sub(m) m.DialogResult = DialogResult.OK, Sub(m) m.DialogResult = DialogResult.OK)
            Using f As New Cambio With {.p_accion = "SACAR", .Acumulado = 30}
                f.Show()
                f.Num1.PerformClick()
                f.BtnDec.PerformClick()
                f.BtnDec.PerformClick()
                ' The second decimal point makes the entry invalid and BtnOK rejects it. The next
                ' digit, 5, starts a new number instead of extending the old one, so the total is
                ' 5.
                f.BtnOK.PerformClick()
                f.Num5.PerformClick()
                f.BtnOK.PerformClick()
                Assert.Equal(Format(5, "##,##0.00"), f.TxtTotalCambio.Text)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' xUnit calls this after every test, clearing the rows seeded for Caja and Cli.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub
End Class
