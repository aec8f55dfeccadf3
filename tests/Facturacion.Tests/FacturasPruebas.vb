Imports Xunit
Imports Facturacion
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>FrmFacturas: las facturas sobre facturas.</summary>
Public Class FacturasPruebas
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test and closes the forms it opened.
        CerrarTodo()
    End Sub

    ''' <summary>
    ''' Shows the form and processes pending messages before the test starts pressing buttons.
    ''' </summary>
    Private Function Abrir() As FrmFacturas
        Dim f As New FrmFacturas
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub ListarYBuscarPorNumero()
        Cliente(8201, "CLIENTE FACTURAS")
        ' Each line array gives code, concept, units, price and VAT rate.
        FacturaVenta("F", 982011, 8201, Today, New Object() {"98101", "LAVADO", 1, 10, 21})
        FacturaVenta("F", 982012, 8201, Today, New Object() {"98102", "PLANCHADO", 2, 20, 21})
        Dim f = Abrir()
        Using d As New Dialogos()
            ' ToolStripButton8 lists the invoices, and both new ones must be among them.
            f.ToolStripButton8.PerformClick()
            Assert.NotNull(Fila(f.UltraGrid1, 982011))
            Assert.NotNull(Fila(f.UltraGrid1, 982012))

            f.tBuscar.Text = "982012"
            ' ToolStripButton10 searches the number in tBuscar, which leaves a single header. Its
            ' line shows the 2 units of invoice 982012.
            f.ToolStripButton10.PerformClick()
            Assert.Equal(1, f.UltraGrid1.Rows.Count)
            Assert.Equal(2.0, CDbl(f.UltraGrid1.Rows(0).ChildBands(0).Rows(0).Cells("PFaUnd").Value))
            Assert.Empty(d.Inesperadas)
        End Using
    End Sub

    <Fact>
    Public Sub EditarLineaCalculaImporteEIvaYGuardar()
        Cliente(8202, "CLIENTE LINEAS")
        FacturaVenta("F", 982021, 8202, Today, New Object() {"98101", "LAVADO", 1, 10, 21})
        Dim f = Abrir()
        Dim g = f.UltraGrid1
        Using d As New Dialogos()
            f.ToolStripButton8.PerformClick()
            Dim linea = Fila(g, 982021).ChildBands(0).Rows(0)
            ' On these lines PFaVen is the net price. With one unit, Importe equals the price,
            ' 12.5.
            Escribir(g, linea, "PFaVen", 12.5)
            Assert.Equal(12.5, CDbl(linea.Cells("Importe").Value), 3)
            ' Four units at 12.5 make 50 net. Iva is 50 × 0.21 = 10.5.
            Escribir(g, linea, "PFaUnd", 4)
            Assert.Equal(50.0, CDbl(linea.Cells("Importe").Value), 3)
            Assert.Equal(10.5, CDbl(linea.Cells("Iva").Value), 3)
            ' Saving has to write the edited line. The query after the block reads units × price
            ' straight from productosfactura.
            f.ToolStripButton7.PerformClick()
            Assert.Empty(d.Inesperadas)
        End Using
        Assert.Equal(50.0, CDbl(Sql("SELECT PFaUnd * PFaVen FROM productosfactura WHERE PFaSer = 'F' AND PFaAno = @p0 AND PFaNum = 982021", Ano(Today))), 3)
    End Sub

    <Fact>
    Public Sub GuardarUnaFacturaBuscadaPorNumero()
        Cliente(8205, "CLIENTE UNA FACTURA")
        FacturaVenta("F", 982051, 8205, Today, New Object() {"98101", "LAVADO", 1, 10, 21})
        Dim f = Abrir()
        Dim g = f.UltraGrid1
        Using d As New Dialogos()
            f.tBuscar.Text = "982051"
            ' Checks that saving also works when the grid was loaded by a number search and not by
            ' the full listing.
            f.ToolStripButton10.PerformClick()
            Escribir(g, Fila(g, 982051).ChildBands(0).Rows(0), "PFaUnd", 3)
            f.ToolStripButton7.PerformClick()
            Assert.Empty(d.Inesperadas)
        End Using
        Assert.Equal(3.0, CDbl(Sql("SELECT PFaUnd FROM productosfactura WHERE PFaSer = 'F' AND PFaAno = @p0 AND PFaNum = 982051", Ano(Today))), 3)
    End Sub

    <Fact>
    Public Sub CerrarConCambiosTrasGuardarPreguntaYLosGuarda()
        Cliente(8206, "CLIENTE CIERRE")
        FacturaVenta("F", 982061, 8206, Today, New Object() {"98101", "LAVADO", 1, 10, 21})
        Dim f = Abrir()
        Dim g = f.UltraGrid1
        f.ToolStripButton8.PerformClick()
        Dim linea = Fila(g, 982061).ChildBands(0).Rows(0)
        ' This first edit is saved. The second edit then has to be noticed as a new pending
        ' change.
        Escribir(g, linea, "PFaUnd", 2)
        f.ToolStripButton7.PerformClick()
        Escribir(g, linea, "PFaUnd", 5)
        Using d As New Dialogos(Dialogos.Responder(DialogResult.Yes))
            ' Closing with unsaved edits asks about the modificaciones pendientes. Yes saves them,
            ' so the database ends up with 5 and not the 2 saved earlier.
            f.Close()
            Assert.Contains("modificaciones pendientes", String.Join("|", d.Textos))
        End Using
        Assert.Equal(5.0, CDbl(Sql("SELECT PFaUnd FROM productosfactura WHERE PFaSer = 'F' AND PFaAno = @p0 AND PFaNum = 982061", Ano(Today))), 3)
    End Sub

    <Fact>
    Public Sub CorregirLaFechaDeUnaFacturaGuardadaConservaSuNumero()
        Cliente(8207, "CLIENTE FECHA")
        FacturaVenta("F", 982071, 8207, Today, New Object() {"98101", "LAVADO", 1, 10, 21})
        Dim f = Abrir()
        Using d As New Dialogos()
            f.ToolStripButton8.PerformClick()
            Dim cab = Fila(f.UltraGrid1, 982071)
            ' A saved invoice moved to yesterday must keep its number, even though the date takes
            ' part in numbering new invoices.
            Escribir(f.UltraGrid1, cab, "FacDat", Today.AddDays(-1))
            Assert.Equal(982071, CInt(cab.Cells("FacNum").Value))
            Assert.Empty(d.Inesperadas)
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirFacturaYNota()
        Cliente(8203, "CLIENTE NOTA")
        FacturaVenta("F", 982031, 8203, Today, New Object() {"98101", "LAVADO", 3, 10, 21})
        Dim f = Abrir()
        Using d As New Dialogos()
            f.ToolStripButton8.PerformClick()
            f.UltraGrid1.ActiveRow = Fila(f.UltraGrid1, 982031)
            ' Imprimir prints the active header with CRFac.rpt. The report has the client, its
            ' single line and one empresa row.
            f.Imprimir.PerformClick()
            Dim rep = CType(Abierto(Of FrmPreview)().CrystalReportViewer1.ReportSource, ReportDocument)
            Assert.EndsWith("CRFac.rpt", rep.FileName)
            Assert.Equal("CLIENTE NOTA", rep.DataSource.Tables("cliente").Rows(0)("CliNom"))
            Assert.Equal(1, rep.DataSource.Tables("productosfactura").Rows.Count)
            Assert.Equal(1, rep.DataSource.Tables("empresa").Rows.Count)
            ' The first preview is closed so that the next lookup reaches the preview of the note.
            Abierto(Of FrmPreview)().Close()

            ' A line is active here. The note is printed with CRNotas.rpt and still carries the
            ' number of the parent invoice.
            f.UltraGrid1.ActiveRow = Fila(f.UltraGrid1, 982031).ChildBands(0).Rows(0)
            f.ToolStripButton11.PerformClick()
            rep = CType(Abierto(Of FrmPreview)().CrystalReportViewer1.ReportSource, ReportDocument)
            Assert.EndsWith("CRNotas.rpt", rep.FileName)
            Assert.Equal(982031, CInt(rep.DataSource.Tables("facturas").Rows(0)("FacNum")))
            Assert.Empty(d.Inesperadas)
        End Using
    End Sub

    <Fact>
    Public Sub CopiarFactura()
        Cliente(8204, "CLIENTE COPIA")
        Dim fecha As New Date(Today.Year, 3, 15)
        ' Series C is emptied in facturas, productosfactura and facturaslav. With that, the copy
        ' gets number 1, as the message and the queries expect.
        Sql("DELETE FROM facturas WHERE FacSer = 'C'")
        Sql("DELETE FROM productosfactura WHERE PFaSer = 'C'")
        Sql("DELETE FROM facturaslav WHERE FacSer = 'C'")
        FacturaVenta("C", 982041, 8204, fecha, New Object() {"98101", "LAVADO", 2, 10, 21}, New Object() {"98102", "PLANCHADO", 1, 20, 21})
        Dim f = Abrir()
        f.ToolStripButton8.PerformClick()
        f.UltraGrid1.ActiveRow = Fila(f.UltraGrid1, 982041)
        ' ToolStripButton9 opens FrmCopiaFac for the active invoice. The date set in its picker is
        ' the day after the original, in the same year.
        f.ToolStripButton9.PerformClick()
        Dim c = Abierto(Of FrmCopiaFac)()
        c.DateTimePicker1.Value = fecha.AddDays(1)
        Using d As New Dialogos(Dialogos.Responder(DialogResult.OK))
            ' OK answers the notice that gives the new number.
            c.OK_Button.PerformClick()
            Assert.Contains("número 1", String.Join("|", d.Textos))
        End Using
        ' The copy keeps the client, takes the new date and the PC state, and is stored under the
        ' year of the date.
        Assert.Equal(8204, CInt(Sql("SELECT FacCli FROM facturas WHERE FacSer = 'C' AND FacAno = @p0 AND FacNum = 1 AND FacDat = @p1 AND FacEst = 'PC'", Ano(fecha), fecha.AddDays(1))))
        ' The copy repeats both lines: 2 × 10 + 1 × 20 = 40.
        Assert.Equal(40.0, CDbl(Sql("SELECT SUM(PFaUnd * PFaVen) FROM productosfactura WHERE PFaSer = 'C' AND PFaAno = @p0 AND PFaNum = 1", Ano(fecha))), 3)
        ' El original sigue igual.
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM productosfactura WHERE PFaSer = 'C' AND PFaNum = 982041")))
    End Sub
End Class
