Imports Xunit
Imports Facturacion

''' <summary>FrmFacturasLav: las facturas de clientes sobre facturaslav.</summary>
Public Class FacturasLavPruebas
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test and disposes it when the test ends, so CerrarTodo
    ''' runs after every test here and the next test starts with no forms from this one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub NuevaFacturaConLineasPorCodigoYPorBarras()
        ' Product 98101 is priced 12.1 at rate 21. The assertions below show the form turns that
        ' into 10 per unit before VAT. For the same reason, 98102 at 24.2 gives 20.
        Cliente(8101, "CLIENTE FACTURA NUEVA")
        Producto("98101", "LAVADO CAMISA", 12.1D, 3D, 21, "8400000081011")
        Producto("98102", "PLANCHADO TRAJE", 24.2D, 5D, 21, "8400000081028")
        Dim f As New FrmFacturasLav
        f.Show()
        Dim g = f.UltraGrid1
        ' Dialogos collects the message boxes shown inside the block. Asserting that Inesperadas
        ' is empty checks that the flow showed no message the test did not arrange an answer for.
        Using d As New Dialogos()
            ' Una cabecera con fecha (y número) pero sin cliente, que al guardar se descarta.
            Dim vacia = g.DisplayLayout.Bands(0).AddNew()
            Escribir(g, vacia, "FacDat", Today)
            Escribir(g, vacia, "FacObs", "SIN CLIENTE 8101")
            ' This is the real header. Once the client and date are entered, it already has FacNum
            ' and FacAno, and the number is kept so the saved rows can be queried later.
            Dim cab = g.DisplayLayout.Bands(0).AddNew()
            Escribir(g, cab, "FacCli", 8101)
            Escribir(g, cab, "FacDat", Today)
            Dim num As Integer = CInt(cab.Cells("FacNum").Value)
            Assert.Equal(Ano(Today), cab.Cells("FacAno").Value)

            Dim l1 = g.DisplayLayout.Bands(1).AddNew()
            Escribir(g, l1, "PFaCod", "98101")
            Assert.Equal("LAVADO CAMISA", l1.Cells("PFaCon").Value)
            ' Three units at 10 net make Importe 30. VAT is 30 × 0.21 = 6.3, so the total is 36.3.
            Escribir(g, l1, "PFaUnd", 3)
            Assert.Equal(30.0, CDbl(l1.Cells("Importe").Value), 3)
            Assert.Equal(6.3, CDbl(l1.Cells("impiva").Value), 3)
            Assert.Equal(36.3, CDbl(l1.Cells("total").Value), 3)

            ' The second line has to hang under the same header, so the header is made active
            ' again before AddNew on band 1.
            g.ActiveRow = cab
            Dim l2 = g.DisplayLayout.Bands(1).AddNew()
            ' A barcode is typed instead of a code. The form puts the product code 98102 back in
            ' the cell. The units are left at their default, and the total of 24.2 equals one unit
            ' of 20 plus 4.2 VAT.
            Escribir(g, l2, "PFaCod", "8400000081028")
            Assert.Equal("98102", l2.Cells("PFaCod").Value)
            Assert.Equal(24.2, CDbl(l2.Cells("total").Value), 3)

            ' A single save handles both headers. The one without a client is not stored, which
            ' the last query checks.
            f.ToolStripButton7.PerformClick()
            Assert.Empty(d.Inesperadas)

            Assert.Equal(8101, CInt(Sql("SELECT FacCli FROM facturaslav WHERE FacSer = 'F' AND FacAno = @p0 AND FacNum = @p1", Ano(Today), num)))
            ' The sum of units × price on rate-21 lines is 3 × 10 + 1 × 20 = 50. The lines appear
            ' to store the net price.
            Assert.Equal(50.0, CDbl(Sql("SELECT SUM(PFaUnd * PFaVen) FROM productosfacturalav WHERE PFaSer = 'F' AND PFaAno = @p0 AND PFaNum = @p1 AND PFaBen = 21", Ano(Today), num)), 3)
            Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM facturaslav WHERE FacObs = 'SIN CLIENTE 8101'")))
        End Using
    End Sub

    <Fact>
    Public Sub CargarPorNumeroPorFechaPorClienteYPorAmbos()
        Cliente(8102, "CLIENTE CONSULTAS")
        Cliente(8103, "OTRO CLIENTE CONSULTAS")
        FacturaLav("F", 981021, 8102, Today.AddDays(-3), New Object() {"98101", "LAVADO", 1, 10, 21})
        FacturaLav("F", 981022, 8102, Today, New Object() {"98101", "LAVADO", 2, 10, 21}, New Object() {"98102", "PLANCHADO", 1, 20, 21})
        FacturaLav("F", 981023, 8103, Today, New Object() {"98102", "PLANCHADO", 1, 20, 21})
        Dim f As New FrmFacturasLav
        f.Show()
        Dim g = f.UltraGrid1
        Using d As New Dialogos()
            ' Button4 searches by number. It brings one header, and the header has both of its
            ' lines.
            f.TxtNUmfac.Text = "981022"
            f.Button4.PerformClick()
            Assert.Equal(1, g.Rows.Count)
            Assert.Equal(2, g.Rows(0).ChildBands(0).Rows.Count)

            f.DateTimePicker1.Value = Today
            ' Button2 filters by date only. Both of today's invoices appear, and the one from
            ' three days ago does not.
            f.Button2.PerformClick()
            Assert.NotNull(Fila(g, 981022))
            Assert.NotNull(Fila(g, 981023))
            Assert.Null(Fila(g, 981021))

            f.UltraCombo1.Value = 8102
            ' Button3 filters by client only. It shows both invoices of 8102, whatever their
            ' dates, and none of 8103's.
            f.Button3.PerformClick()
            Assert.NotNull(Fila(g, 981021))
            Assert.NotNull(Fila(g, 981022))
            Assert.Null(Fila(g, 981023))

            f.DateTimePicker1.Value = Today.AddDays(-1)
            ' Button1 combines date and client. Yesterday's date still shows today's invoice
            ' 981022, so the date acts as a lower bound. 981021 stays out for being older, and
            ' 981023 stays out for its client.
            f.Button1.PerformClick()
            Assert.NotNull(Fila(g, 981022))
            Assert.Null(Fila(g, 981021))
            Assert.Null(Fila(g, 981023))
            Assert.Empty(d.Inesperadas)
        End Using
    End Sub

    <Fact>
    Public Sub EliminarFactura()
        Cliente(8104, "CLIENTE ELIMINAR")
        FacturaLav("F", 981041, 8104, Today, New Object() {"98101", "LAVADO", 1, 10, 21})
        Dim f As New FrmFacturasLav
        f.Show()
        f.TxtNUmfac.Text = "981041"
        f.Button4.PerformClick()
        f.UltraGrid1.ActiveRow = Fila(f.UltraGrid1, 981041)
        ' Yes is the answer to the confirmation that ToolStripButton1 asks before deleting the
        ' active invoice.
        Using d As New Dialogos(Dialogos.Responder(DialogResult.Yes))
            f.ToolStripButton1.PerformClick()
            Assert.Empty(d.Inesperadas)
        End Using
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM facturaslav WHERE FacSer = 'F' AND FacAno = @p0 AND FacNum = 981041", Ano(Today))))
    End Sub

    <Fact>
    Public Sub ImprimirTicketYA4()
        Cliente(8105, "CLIENTE IMPRIMIR")
        FacturaLav("F", 981051, 8105, Today, New Object() {"98101", "LAVADO", 2, 10, 21}, New Object() {"98102", "PLANCHADO", 1, 20, 21})
        Dim f As New FrmFacturasLav
        f.Show()
        f.TxtNUmfac.Text = "981051"
        f.Button4.PerformClick()
        Using d As New Dialogos()
            ' Desde una línea: la factura es la de su fila padre.
            f.UltraGrid1.ActiveRow = Fila(f.UltraGrid1, 981051).ChildBands(0).Rows(0)
            ' The ticket report gets four data sources. Both lines of the parent invoice and the
            ' client's record reach it.
            f.ImprimirImpresoraTicketsToolStripMenuItem.PerformClick()
            Dim t = Abierto(Of ReporteTicket)()
            Assert.NotNull(t)
            Assert.Equal(4, t.ReportViewer1.LocalReport.DataSources.Count)
            Assert.Equal(2, t.ds.Tables("productosfacturalav").Rows.Count)
            Assert.Equal("CLIENTE IMPRIMIR", t.ds.Tables("cliente").Rows(0)("CliNom"))

            f.UltraGrid1.ActiveRow = Fila(f.UltraGrid1, 981051)
            ' Printing in A4 opens FrmPreview on CRFacturaAgrupadaNEW.rpt, filled with this
            ' invoice and one empresa row.
            f.ImpresoraA4ToolStripMenuItem.PerformClick()
            Dim p = Abierto(Of FrmPreview)()
            Dim rep = CType(p.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Assert.EndsWith("CRFacturaAgrupadaNEW.rpt", rep.FileName)
            Assert.Equal(981051, CInt(rep.DataSource.Tables("facturaslav").Rows(0)("FacNum")))
            Assert.Equal(1, rep.DataSource.Tables("empresa").Rows.Count)
            Assert.Empty(d.Inesperadas)
        End Using

        ' Sin ficha del cliente no se imprime, y se dice por qué.
        Sql("DELETE FROM cliente WHERE CliNum = 8105")
        ' The active row is still the header. This time the message is expected to appear among
        ' the unexpected dialogs, so its text is what gets checked.
        Using d As New Dialogos()
            f.ImprimirImpresoraTicketsToolStripMenuItem.PerformClick()
            Assert.Contains("No hay información del cliente", String.Join("|", d.Inesperadas))
        End Using
    End Sub
End Class
