Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' Tickets and till closings go to the printer named in configuracion (the queue TPV, whose jobs
''' come out as PDFs); each test reads back the text of the PDF it printed.
''' </summary>
Public Class ImprimirPruebas

    ''' <summary>
    ''' xUnit runs this before every test. Row 1 of configuracion is pointed at port USB and the
    ''' queue TPV, and the products and customer 9201 used by the tickets are rewritten.
    ''' </summary>
    Public Sub New()
        Sql("UPDATE configuracion SET Puerto = 'USB', Impresora = 'TPV' WHERE Id = 1")
        Bd.Producto("99821", "CAFE IMPRESO", 1.5D, 10)
        Bd.Producto("99822", "TOSTADA IMPRESA", 2.42D, 21)
        Bd.Producto("99823", "ZUMO IMPRESO", 2D, 10)
        Bd.Cliente(9201, "BAR PEPE PRUEBA")
    End Sub

    <Fact>
    Public Sub ElTicketSaleConSusLineasDesgloseYTotal()
        ' Each line is code, description, units, price and VAT %. Prices include VAT: 3,00 at 10%
        ' holds 0,27 (3,00 − 3,00/1,10), and 2,42 at 21% holds 0,42 (2,42 − 2,00). That gives VAT
        ' 0,69, total 5,42 and base 5,42 − 0,69 = 4,73.
        Bd.Ticket(9201, 1, {"99821", "CAFE IMPRESO", 2, 1.5D, 10}, {"99822", "TOSTADA IMPRESA", 1, 2.42D, 21})
        Dim desde As Date = Now

        ' Quick sale from the sales screen: no table, no customer, no invoice number.
        Dim imp As New Ayuda.Imprimir
        imp.ImprimirTicketTinUSB(21, 1, Now, 9201, 0, 1, 0, 0, "S", "")

        Dim t As String = Bd.Pdf(desde, "CAJA Nº: 9201 TICKET Nº: 1")
        Assert.Contains("CAJA Nº: 9201 TICKET Nº: 1", t)
        ' Bd.Pdf collapses runs of spaces, so the columns of a line are matched here with single
        ' spaces, and amounts carry a decimal comma.
        Assert.Contains("CAFE IMPRESO 2 1,50 3,00", t)
        Assert.Contains("TOSTADA IMPRESA 1 2,42 2,42", t)
        Assert.Contains("BASE IMPONIBLE: 4,73", t)
        Assert.Contains("IVA...........: 0,69", t)
        Assert.Contains("TOTAL TICKET..: 5,42", t)
        Assert.Contains("10%: 0,27", t)
        Assert.Contains("21%: 0,42", t)
        Assert.DoesNotContain("MESA", t)
    End Sub

    <Fact>
    Public Sub UnaMesaSaleConSuNumero()
        Bd.Ticket(9201, 2, {"99823", "ZUMO IMPRESO", 1, 2D, 10})
        Dim desde As Date = Now

        Dim imp As New Ayuda.Imprimir
        ' "5" with "Mesa" prints the table number. The quick sale above passes "S" and "" and
        ' prints no MESA line.
        imp.ImprimirTicketTinUSB(10, 2, Now, 9201, 0, 1, 0, 0, "5", "Mesa")

        Assert.Contains("MESA Nº: 5", Bd.Pdf(desde, "TICKET Nº: 2"))
    End Sub

    ''' <summary>As the till control prints every ticket of a till through one Imprimir.</summary>
    <Fact>
    Public Sub CadaTicketLlevaSoloSusLineas()
        Bd.Ticket(9201, 3, {"99821", "CAFE IMPRESO", 1, 1.5D, 10})
        Bd.Ticket(9201, 4, {"99823", "ZUMO IMPRESO", 1, 2D, 10})
        Dim imp As New Ayuda.Imprimir
        imp.ImprimirTicketTinUSB(21, 3, Now, 9201, 0, 1, False, False, "S", "")
        ' desde is taken between the two prints, and Bd.Pdf also needs ticket 4's marca, so the
        ' file read is the second print. Its text must hold nothing of ticket 3, although the same
        ' Imprimir printed it.
        Dim desde As Date = Now

        imp.ImprimirTicketTinUSB(21, 4, Now, 9201, 0, 1, False, False, "S", "")

        Dim t As String = Bd.Pdf(desde, "TICKET Nº: 4")
        Assert.Contains("ZUMO IMPRESO", t)
        Assert.DoesNotContain("CAFE IMPRESO", t)
        Assert.DoesNotContain("TICKET Nº: 3", t)
    End Sub

    ''' <summary>
    ''' A page holds a copy and the start of the next one: the customer's banner is checked on a
    ''' ticket with a customer, the products' banner on one without.
    ''' </summary>
    <Fact>
    Public Sub CadaCopiaLlevaLasMismasCabeceras()
        Bd.Ticket(9201, 5, {"99823", "ZUMO IMPRESO", 1, 2D, 10})
        Dim imp As New Ayuda.Imprimir
        Dim desde As Date = Now
        ' Two copies for customer 9201. The lookarounds count a banner only with exactly 13 and 12
        ' asterisks around it, so 2 means one banner per copy.
        imp.ImprimirTicketTinUSB(10, 5, Now, 9201, 0, 2, 9201, 0, "S", "")
        Dim t As String = Bd.Pdf(desde, "Cliente: BAR PEPE PRUEBA")
        Assert.Equal(2, Regex.Matches(t, "(?<!\*)\*{13} DATOS CLIENTE \*{12}(?!\*)").Count)

        desde = Now
        ' The same ticket without a customer. Bd.Pdf never returns a file twice, so this reads the
        ' new PDF.
        imp.ImprimirTicketTinUSB(10, 5, Now, 9201, 0, 2, 0, 0, "S", "")
        t = Bd.Pdf(desde, "TICKET Nº: 5")
        Assert.Equal(2, Regex.Matches(t, "(?<!\*)\*{10} DETALLE PRODUCTOS \*{10}(?!\*)").Count)
    End Sub

    <Fact>
    Public Sub UnaLineaSinPrecioNoRepiteElDeLaAnterior()
        ' DBNull as the second line's price: that row must print with no price or amount, and the
        ' total holds only the coffee's 3,00.
        Bd.Ticket(9201, 7, {"99821", "CAFE IMPRESO", 2, 1.5D, 10}, {"99823", "ZUMO IMPRESO", 1, DBNull.Value, 10})
        Dim desde As Date = Now

        Dim imp As New Ayuda.Imprimir
        imp.ImprimirTicketTinUSB(21, 7, Now, 9201, 0, 1, 0, 0, "S", "")

        Dim t As String = Bd.Pdf(desde, "CAJA Nº: 9201 TICKET Nº: 7")
        Assert.Contains("CAFE IMPRESO 2 1,50 3,00", t)
        Assert.Matches("ZUMO IMPRESO 1 ?\r?\n", t)
        Assert.Contains("TOTAL TICKET..: 3,00", t)
    End Sub

    <Fact>
    Public Sub UnaLineaConDescuentoSaleConSuImporteRebajado()
        Bd.Ticket(9201, 8, {"99821", "CAFE IMPRESO", 4, 2.5D, 10})
        ' A 10% discount on 4 × 2,50 = 10,00 gives 9,00. The 10% VAT inside it is 9,00 − 9,00/1,10
        ' = 0,82.
        Sql("UPDATE productosticket SET PtkDto = 10 WHERE PtkCaj = 9201 AND PtkNum = 8")
        Dim desde As Date = Now

        Dim imp As New Ayuda.Imprimir
        imp.ImprimirTicketTinUSB(21, 8, Now, 9201, 0, 1, 0, 0, "S", "")

        Dim t As String = Bd.Pdf(desde, "CAJA Nº: 9201 TICKET Nº: 8")
        Assert.Contains("CAFE IMPRESO 4 2,50 9,00", t)
        Assert.Contains("TOTAL TICKET..: 9,00", t)
        Assert.Contains("10%: 0,82", t)
    End Sub

    <Fact>
    Public Sub ElCierreDeCajaSaleConSusImportes()
        Dim desde As Date = Now

        Dim imp As New Ayuda.Imprimir
        ' The amounts go in as formatted text. The asserts tie 320,50 to cash, 80,00 to card,
        ' 150,00 to the opening change, 542,50 to the total, 14 to the ticket count and -2,00 to
        ' the mismatch.
        imp.ImprimirDatosCaja("9202", "15/03/2024", "320,50", "80,00", "12,00", "150,00", "20,00", "450,50", "542,50", 14, "412,50", "448,50", "-2,00")

        Dim t As String = Bd.Pdf(desde, "CAJA Nº......: 9202")
        Assert.Contains("FECHA CAJA...: 15/03/2024", t)
        Assert.Contains("CAMBIO INICIAL: .... 150,00", t)
        Assert.Contains("COBRO EFECTIVO: .... 320,50", t)
        Assert.Contains("COBRO TARJETA: ..... 80,00", t)
        Assert.Contains("IMPORTE TOTAL: ..... 542,50", t)
        Assert.Contains("DESCUADRE...: ...... -2,00", t)
        Assert.Contains("Nº TICKETS: ........ 14", t)
    End Sub

    ''' <summary>With the port USB the ticket goes through libticket in the configured font.</summary>
    <Fact>
    Public Sub ElTicketUsbSaleConSusLineasYTotal()
        Bd.Ticket(9201, 6, {"99821", "CAFE IMPRESO", 2, 1.5D, 10}, {"99823", "ZUMO IMPRESO", 1, 2D, 10})
        Dim desde As Date = Now

        Dim imp As New Ayuda.Imprimir
        ' Customer 9201 is passed, so the name set in the constructor is printed. The total 5,00
        ' is 3,00 + 2,00.
        imp.ImprimirTicketUSB(6, Now, 9201, 10, 1, 9201, 0, "")

        Dim t As String = Bd.Pdf(desde, "N Caja: 9201 N Ticket: 6")
        Assert.Contains("Cliente: BAR PEPE PRUEBA", t)
        Assert.Contains("CAFE IMPRESO 2 1,50 3,00", t)
        Assert.Contains("ZUMO IMPRESO 1 2,00 2,00", t)
        Assert.Contains("Total(21% IVA incluido): 5,00", t)
        Assert.Contains("Devuelto: 5,00", t)
    End Sub

End Class
