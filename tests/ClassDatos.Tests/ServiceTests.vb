''' <summary>
''' The data jobs that Service does for the screens, run against the tpvman database on rows each
''' test writes.
''' </summary>
Public Class ServiceTests
    ''' <summary>
    ''' xUnit builds a new ServiceTests for each test, so every test gets its own Service.
    ''' </summary>
    Private ReadOnly Ws As New ClassDatos.Service

    <Fact>
    Public Sub AbrirCaja_QuedaComoCajaDeHoy()
        ' Clears today's tills so that the one saved below is the only till dated today.
        Sql("DELETE FROM cajas WHERE CajDat = @p0", Now.Date)
        ' One past the highest till number is a number no existing row uses.
        Dim num As Integer = Ws.GetMaxNumCaja() + 1

        Ws.Savecajas(num, Now.Date)

        Assert.Equal(num, Ws.GetCajaActual())
    End Sub

    <Fact>
    Public Sub Cambio_ConCentimosGuardaLosCentimos()
        Dim caja As Integer = Ws.GetMaxNumCaja() + 1
        Ws.AsignarCambio(100, caja)

        ' The amount is passed as text with a dot. The assert checks it is kept as 42.5, not
        ' rounded to 42 or read as 425.
        Ws.ModificarCambio("42.5", caja)

        Assert.Equal(42.5, Ws.GetCambio(caja), 6)
    End Sub

    <Fact>
    Public Sub Ticket_GuardaSusLineasYLasDevuelve()
        Dim caja As Integer = Ws.GetMaxNumCaja() + 1
        ' The result is used as the ticket number without adding 1. The hour test below reads a
        ' tickets row back for exactly this number.
        Dim ticket As Integer = Ws.GetMaxNumTicket(caja)
        Dim ds As New ClassDatos.DsProductosTicket
        Dim r As DataRow = ds.Tables("productosticket").NewRow
        r("PtkNum") = ticket : r("PtkCaj") = caja : r("PtkPro") = "CAF" : r("PtkDes") = "CAFE"
        r("PtkCan") = 2 : r("PtkPre") = 1.5 : r("PtkDto") = 10 : r("PtkIva") = 10
        ds.Tables("productosticket").Rows.Add(r)

        Ws.SaveProductosTicket(ds)
        Dim leido As DataTable = Ws.GetProductosTicket(caja, ticket).Tables("productosticket")

        Assert.Equal(1, leido.Rows.Count)
        Assert.Equal("CAFE", leido.Rows(0)("PtkDes"))
        ' Importe is 2 × 1.50 = 3.00, less the 10% discount, giving 2.70. The 10% in PtkIva is not
        ' added on top.
        Assert.Equal(2.7, CDbl(leido.Rows(0)("Importe")), 6)
    End Sub

    <Fact>
    Public Sub GetMaxNumTicket_GuardaLaHoraEnFormatoDe24Horas()
        ' The test runs with a local time of 15:xx, whatever the hour of the machine.
        Dim tz As String = Environment.GetEnvironmentVariable("TZ")
        ' Picks a UTC offset that makes the local hour 15, past noon, where 12-hour and 24-hour
        ' formats differ. At 09 UTC the offset is (15 − 9 + 24) mod 24 = 6. At 20 UTC it is 19,
        ' and since that is over 14 it becomes −5. The result always stays within −9…14.
        Dim desfase As Integer = (15 - DateTime.UtcNow.Hour + 24) Mod 24
        If desfase > 14 Then desfase -= 24
        ' Etc zone names use the opposite sign, so an offset of +6 is written Etc/GMT-6.
        Environment.SetEnvironmentVariable("TZ", "Etc/GMT" & If(desfase > 0, "-", "+") & Math.Abs(desfase))
        ' TimeZoneInfo caches the local zone, so the cache must be cleared before Now follows the
        ' new TZ. The Finally block restores the old value and clears the cache again.
        TimeZoneInfo.ClearCachedData()
        Try
            Dim caja As Integer = Ws.GetMaxNumCaja() + 1
            Dim antes As Date = Now

            Dim ticket As Integer = Ws.GetMaxNumTicket(caja)

            Dim fecha As Date = CDate(Sql("SELECT Fecha FROM tickets WHERE TckCaj = @p0 AND TckNum = @p1", caja, ticket))
            ' Comparing hour and date, rather than the full time, tolerates the seconds that pass
            ' between Now and the call.
            Assert.Equal(antes.Hour, fecha.Hour)
            Assert.Equal(antes.Date, fecha.Date)
        Finally
            Environment.SetEnvironmentVariable("TZ", tz)
            TimeZoneInfo.ClearCachedData()
        End Try
    End Sub

    <Fact>
    Public Sub Cliente_SeGuardaSeModificaYSeLee()
        Dim num As Integer = CInt(Sql("SELECT ifnull(max(CliNum), 0) + 1 FROM cliente"))
        ' A client number that does not exist yet returns the typed dataset with no rows. The new
        ' row is added to it.
        Dim ds As ClassDatos.DsClientes2 = Ws.GetClientes(num, "Null", "", "Null")
        Dim r As DataRow = ds.Tables("cliente").NewRow
        r("CliNUm") = num : r("CliNom") = "ANA RUIZ" : r("CliNif") = "12345678Z" : r("CliLoc") = "SORIA"
        ds.Tables("cliente").Rows.Add(r)
        Ws.SaveClientes(ds)
        ' AcceptChanges marks the row as unchanged. The second SaveClientes then sends the name
        ' change as an update instead of inserting the row again.
        ds.AcceptChanges()

        ds.Tables("cliente").Rows(0)("CliNom") = "ANA RUIZ GIL"
        Ws.SaveClientes(ds)
        Dim leido As DataTable = Ws.GetClientes(num, "Null", "", "Null").Tables("cliente")

        Assert.Equal(1, leido.Rows.Count)
        Assert.Equal("ANA RUIZ GIL", leido.Rows(0)("CliNom"))
        ' An unchanged CliLoc shows that the update touched only the edited column.
        Assert.Equal("SORIA", leido.Rows(0)("CliLoc"))
    End Sub

    <Fact>
    Public Sub Factura_SeGuardaConSusLineasYSeLeeConSusTotales()
        ' Year "T1" keeps the invoice numbering apart from that of real years.
        Dim ano As String = "T1"
        Dim num As Integer = Ws.GetNumMaxFacturalav("F", ano) + 1
        Dim ds As New ClassDatos.Dsfacturaslav
        Dim f As DataRow = ds.Tables("facturaslav").NewRow
        f("FacSer") = "F" : f("FacAno") = ano : f("FacNum") = num : f("FacCli") = 1
        f("FacDat") = Now.Date : f("FacIva") = 21 : f("FacRet") = 0 : f("FacEst") = "PC"
        ds.Tables("facturaslav").Rows.Add(f)
        ' The two lines are A1, 3 units × 10 at 21%, and B2, 1 unit × 50 at 10%. The last value of
        ' each line goes into PFaBen.
        For Each linea In {New Object() {"A1", 3, 10.0, 21.0}, New Object() {"B2", 1, 50.0, 10.0}}
            Dim l As DataRow = ds.Tables("productosfacturalav").NewRow
            l("PFaSer") = "F" : l("PFaAno") = ano : l("PFaNum") = num : l("PFaCod") = linea(0)
            l("PFaUnd") = linea(1) : l("PFaVen") = linea(2) : l("PFaBen") = linea(3) : l("PFaDto") = 0
            ds.Tables("productosfacturalav").Rows.Add(l)
        Next

        Ws.SaveAllFacturaslav(ds)
        Dim leido As ClassDatos.Dsfacturaslav = Ws.GetFacturalav(num, "F", ano)

        Dim cab As DataRow = leido.Tables("facturaslav").Rows(0)
        ' Base 30 + 50 = 80, IVA 6.30 + 5.00 = 11.30, and total EXPR2 80 + 11.30 = 91.30.
        Assert.Equal(80.0, CDbl(cab("EXPR1")), 6)
        Assert.Equal(6.3 + 5.0, CDbl(cab("impiva")), 6)
        Assert.Equal(91.3, CDbl(cab("EXPR2")), 6)
        Assert.Equal(2, leido.Tables("productosfacturalav").Rows.Count)
        ' Both line tables of the dataset are filled with the same two lines.
        Assert.Equal(2, leido.Tables("productosfacturalav1").Rows.Count)
    End Sub

    <Fact>
    Public Sub FacturasDeUnCliente_TotalesConElDescuentoDeLaLinea()
        Dim num As Integer = Ws.GetNumMaxFacturalav("F", "T3") + 1
        ' The invoice is written straight through SQL. Only GetFacturaslavCli's reading and
        ' totalling are under test.
        Sql("INSERT INTO facturaslav (FacSer, FacAno, FacNum, FacCli, FacDat, FacIva, FacRet, FacEst) VALUES ('F', 'T3', @p0, 8501, CURDATE(), 21, 0, 'PC')", num)
        Sql("INSERT INTO productosfacturalav (PFaSer, PFaAno, PFaNum, PFaCod, PFaUnd, PFaVen, PFaBen, PFaDto) VALUES ('F', 'T3', @p0, 'A1', 3, 20, 21, 10)", num)

        Dim cab As DataRow = Ws.GetFacturaslavCli("8501").Tables("facturaslav").Rows(0)

        ' 3 × 20 = 60, less 10%, gives 54. With 21% added that is 65.34.
        Assert.Equal(54.0, CDbl(cab("EXPR1")), 6)
        Assert.Equal(65.34, CDbl(cab("EXPR2")), 6)
    End Sub

    <Fact>
    Public Sub Factura_NoSumaLasLineasDelMismoNumeroDeOtroAno()
        ' Two invoices share series and number and differ only in year.
        Sql("INSERT INTO facturas (FacSer, FacAno, FacNum, FacCli, FacDat, FacIva, FacRet, FacEst) VALUES ('F', 'T4', 985001, 1, CURDATE(), 21, 0, 'PC'), ('F', 'T5', 985001, 1, CURDATE(), 21, 0, 'PC')")
        Sql("INSERT INTO productosfactura (PFaSer, PFaAno, PFaNum, PFaCod, PFaUnd, PFaVen, PFaIva) VALUES ('F', 'T4', 985001, 'A1', 1, 10, 21), ('F', 'T5', 985001, 'B2', 2, 50, 21)")

        Dim cab As DataRow = Ws.GetFactura(985001, "F", "T4", 1).Tables("facturas").Rows(0)

        ' Only T4's line counts: 1 × 10 = 10. Adding T5's 2 × 50 would give 110.
        Assert.Equal(10.0, CDbl(cab("EXPR1")), 6)
    End Sub

    <Fact>
    Public Sub ImportesPorCliente_SoloLasFacturasDelPeriodo()
        Sql("INSERT INTO facturas (FacSer, FacAno, FacNum, FacCli, FacDat, FacIva, FacRet, FacEst) VALUES ('F', 'T6', 986001, 8601, '2019-03-10', 21, 0, 'PC'), ('F', 'T6', 986002, 8602, '2019-05-10', 21, 0, 'PC')")
        Sql("INSERT INTO productosfactura (PFaSer, PFaAno, PFaNum, PFaCod, PFaUnd, PFaVen, PFaDto) VALUES ('F', 'T6', 986001, 'A1', 2, 100, 0), ('F', 'T6', 986002, 'A1', 2, 100, 0)")

        Dim dt As DataTable = New ClassDatos.FacturasimporteTableAdapters.facturasTableAdapter().GetData(New Date(2019, 3, 1), New Date(2019, 3, 31))

        ' The March invoice gives 2 × 100 = 200 plus 21% = 242. The May invoice, client 8602, is
        ' outside 1–31 March and gives no row.
        Assert.Equal(242.0, CDbl(dt.Select("FacCli = 8601")(0)("EXPR2")), 6)
        Assert.Empty(dt.Select("FacCli = 8602"))
    End Sub

    <Fact>
    Public Sub GetImpFacturaprov_DevuelveElPedidoConLineasProveedorYEmpresa()
        Dim prv As Integer = CInt(Sql("SELECT ifnull(max(ProNum), 0) + 1 FROM proveedores"))
        Dim num As Integer = Ws.GetNumMaxFacturaProv("F", "T2") + 1
        Sql("INSERT INTO proveedores (ProNum, ProNom) VALUES (@p0, 'HARINAS SL')", prv)
        Sql("DELETE FROM productos WHERE CodPro = 98701")
        ' The product key is numeric here, while the invoice line stores its code as text '98701'.
        Sql("INSERT INTO productos (CodPro, DesPro) VALUES (98701, 'HARINA')")
        Sql("INSERT INTO facturasprov (FacSer, FacAno, FacNum, FacPrv, FacDat, FacIva, FacRet) VALUES ('F', 'T2', @p0, @p1, CURDATE(), 21, 0)", num, prv)
        Sql("INSERT INTO productosfacturaprov (PFaSer, PFaAno, PFaNum, PFaCod, PFaUnd, PFaCos, PFaDto) VALUES ('F', 'T2', @p0, '98701', 2, 3, 10)", num)

        Dim ds As ClassDatos.DsFacturasProv = Ws.GetImpFacturaprov(num, "F", "T2", prv)

        Assert.Equal(1, ds.Tables("facturasprov").Rows.Count)
        ' 2 units × 3 = 6, less 10%, gives 5.40.
        Assert.Equal(5.4, CDbl(ds.Tables("productosfacturaprov").Rows(0)("Importe")), 6)
        Assert.Equal("HARINAS SL", ds.Tables("proveedores").Rows(0)("ProNom"))
        ' Exactly one provider row, the invoice's, is loaded. The empresa table must also have
        ' rows.
        Assert.Equal(1, ds.Tables("proveedores").Rows.Count)
        Assert.NotEqual(0, ds.Tables("empresa").Rows.Count)
    End Sub
End Class
