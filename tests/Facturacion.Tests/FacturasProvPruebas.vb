Imports Xunit
Imports Facturacion
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>FrmFacturasProv: las compras (pedidos) a proveedores.</summary>
Public Class FacturasProvPruebas
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test and closes what the test opened.
        CerrarTodo()
    End Sub

    ''' <summary>
    ''' Shows the form and processes pending window messages, so whatever the form does while being
    ''' shown has finished before the test drives it.
    ''' </summary>
    Private Function Abrir() As FrmFacturasProv
        Dim f As New FrmFacturasProv
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Searches by number through ToolStripButton10 and then activates the found header. The delete
    ''' and print buttons act on the active row.
    ''' </summary>
    Private Sub Buscar(ByVal f As FrmFacturasProv, ByVal num As String)
        f.tBuscar.Text = num
        f.ToolStripButton10.PerformClick()
        f.UltraGrid1.ActiveRow = Fila(f.UltraGrid1, num)
    End Sub

    <Fact>
    Public Sub ListarDesdeFechaYBuscarPorNumero()
        Proveedor(8301, "PROVEEDOR LISTA")
        ' Order 983011 is ten days old and 983012 is from today. Each line array gives code,
        ' concept, units and cost.
        Pedido("F", "983011", 8301, Today.AddDays(-10), New Object() {"98101", "DETERGENTE", 2, 3})
        Pedido("F", "983012", 8301, Today, New Object() {"98101", "DETERGENTE", 4, 3}, New Object() {"98102", "SUAVIZANTE", 1, 5})
        Dim f = Abrir()
        Using d As New Dialogos()
            ' ToolStripButton8 lists orders from the chosen date onwards. Yesterday keeps today's
            ' order and leaves out the older one.
            f.UltraCalendarCombo1.Value = Today.AddDays(-1)
            f.ToolStripButton8.PerformClick()
            Assert.NotNull(Fila(f.UltraGrid1, "983012"))
            Assert.Null(Fila(f.UltraGrid1, "983011"))

            ' The number search finds the old order whatever the listing date was. EXPR1 holds its
            ' amount: 2 units × 3 = 6.
            Buscar(f, "983011")
            Assert.Equal(1, f.UltraGrid1.Rows.Count)
            Assert.Equal(6.0, CDbl(f.UltraGrid1.Rows(0).Cells("EXPR1").Value), 3)
            Assert.Empty(d.Inesperadas)
        End Using
    End Sub

    <Fact>
    Public Sub NuevoPedidoConLineasYGuardar()
        Proveedor(8302, "PROVEEDOR NUEVO")
        Producto("98101", "LAVADO CAMISA", 12.1D, 3D, 21, "8400000081011")
        Dim f = Abrir()
        Dim g = f.UltraGrid1
        Using d As New Dialogos()
            Dim cab = g.DisplayLayout.Bands(0).AddNew()
            ' The supplier is written as text, and the final query compares it as text too.
            Escribir(g, cab, "FacPrv", "8302")
            Escribir(g, cab, "FacDat", Today)
            ' Entering supplier and date numbers the header right away. The number is read as a
            ' string because FacNum is compared as text in the queries.
            Dim num As String = cab.Cells("FacNum").Value.ToString
            Assert.NotEqual("", num)
            Dim l = g.DisplayLayout.Bands(1).AddNew()
            Escribir(g, l, "PFaCod", "98101")
            Assert.Equal("LAVADO CAMISA", l.Cells("PFaCon").Value)
            ' The code fills in the concept and the cost from the product, whose cost is 3. Five
            ' units therefore give an amount of 15.
            Assert.Equal(3.0, CDbl(l.Cells("PFaCos").Value), 3)
            Escribir(g, l, "PFaUnd", 5)
            Assert.Equal(15.0, CDbl(l.Cells("Importe").Value), 3)
            f.ToolStripButton7.PerformClick()
            Assert.Empty(d.Inesperadas)
            Assert.Equal(15.0, CDbl(Sql("SELECT SUM(PFaUnd * PFaCos) FROM productosfacturaprov WHERE PFaSer = 'F' AND PFaAno = @p0 AND PFaNum = @p1", Ano(Today), num)), 3)
            Assert.Equal("8302", Sql("SELECT FacPrv FROM facturasprov WHERE FacSer = 'F' AND FacAno = @p0 AND FacNum = @p1", Ano(Today), num))
        End Using
    End Sub

    <Fact>
    Public Sub CorregirLaFechaDeUnPedidoGuardadoConservaSuNumero()
        Proveedor(8303, "PROVEEDOR FECHA")
        Pedido("F", "983031", 8303, Today, New Object() {"98101", "DETERGENTE", 2, 3})
        Dim f = Abrir()
        Using d As New Dialogos()
            Buscar(f, "983031")
            Dim cab = f.UltraGrid1.ActiveRow
            ' Moving a saved order to yesterday must not renumber it. The number is checked right
            ' after the edit, before any save.
            Escribir(f.UltraGrid1, cab, "FacDat", Today.AddDays(-1))
            Assert.Equal("983031", cab.Cells("FacNum").Value.ToString)
            Assert.Empty(d.Inesperadas)
        End Using
    End Sub

    <Fact>
    Public Sub EliminarPedidoSoloSinDetalle()
        Proveedor(8303, "PROVEEDOR ELIMINAR")
        ' 983031 has no lines and 983032 has one. Only the first one may be deleted.
        Pedido("F", "983031", 8303, Today)
        Pedido("F", "983032", 8303, Today, New Object() {"98101", "DETERGENTE", 1, 3})
        Dim f = Abrir()
        Buscar(f, "983032")
        Using d As New Dialogos()
            ' An order with lines is refused with a message, no confirmation is given, and the row
            ' stays in the database.
            f.ToolStripButton1.PerformClick()
            Assert.Contains("Antes de eliminar el pedido debe borrar su detalle", String.Join("|", d.Inesperadas))
        End Using
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM facturasprov WHERE FacSer = 'F' AND FacAno = @p0 AND FacNum = '983032'", Ano(Today))))

        Buscar(f, "983031")
        ' Two answers are prepared: Yes to the deletion question, then OK to the notice that
        ' follows.
        Using d As New Dialogos(Dialogos.Responder(DialogResult.Yes), Dialogos.Responder(DialogResult.OK))
            f.ToolStripButton1.PerformClick()
            ' The notice was answered, so it is looked for in Textos and not in Inesperadas.
            Assert.Contains("PEDIDO ELIMINADO", String.Join("|", d.Textos))
            Assert.Empty(d.Inesperadas)
        End Using
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM facturasprov WHERE FacSer = 'F' AND FacAno = @p0 AND FacNum = '983031'", Ano(Today))))
    End Sub

    <Fact>
    Public Sub ImprimirPedido()
        Proveedor(8304, "PROVEEDOR IMPRIMIR")
        Pedido("F", "983041", 8304, Today, New Object() {"98101", "DETERGENTE", 2, 3}, New Object() {"98102", "SUAVIZANTE", 1, 5})
        Dim f = Abrir()
        Buscar(f, "983041")
        Using d As New Dialogos()
            ' ToolStripMenuItem1 prints the active order into FrmPreview with Crcompra.rpt. The
            ' report has both lines, the supplier's record and one empresa row.
            f.ToolStripMenuItem1.PerformClick()
            Dim rep = CType(Abierto(Of FrmPreview)().CrystalReportViewer1.ReportSource, ReportDocument)
            Assert.EndsWith("Crcompra.rpt", rep.FileName)
            Assert.Equal(2, rep.DataSource.Tables("productosfacturaprov").Rows.Count)
            Assert.Equal("PROVEEDOR IMPRIMIR", rep.DataSource.Tables("proveedores").Rows(0)("ProNom"))
            Assert.Equal(1, rep.DataSource.Tables("empresa").Rows.Count)
            Assert.Empty(d.Inesperadas)
        End Using

        ' Sin ficha del proveedor no se imprime, y se dice por qué.
        Sql("DELETE FROM proveedores WHERE ProNum = 8304")
        Using d As New Dialogos()
            ' The found order is still active, so the only thing that changed is the missing
            ' supplier record.
            f.ToolStripMenuItem1.PerformClick()
            Assert.Contains("No hay información del proveedor", String.Join("|", d.Inesperadas))
        End Using
    End Sub
End Class
