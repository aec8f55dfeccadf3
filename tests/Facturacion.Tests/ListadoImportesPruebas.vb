Imports Xunit
Imports Facturacion
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>FrmListadoImportes: el listado de facturas entre dos fechas, abierto desde FrmFacturasLav.</summary>
Public Class ListadoImportesPruebas
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test and closes every form, including the preview.
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub ListadoEntreDosFechas()
        Cliente(8106, "CLIENTE LISTADO")
        ' Two invoices fall on 10 and 20 June 2019, and one falls on the 21st, one day after the
        ' end date.
        FacturaLav("F", 981061, 8106, New Date(2019, 6, 10), New Object() {"98101", "LAVADO", 2, 10, 21})
        FacturaLav("F", 981062, 8106, New Date(2019, 6, 20), New Object() {"98102", "PLANCHADO", 1, 20, 10})
        FacturaLav("F", 981063, 8106, New Date(2019, 6, 21), New Object() {"98102", "PLANCHADO", 1, 20, 10})
        Dim f As New FrmFacturasLav
        f.Show()
        ' The listing form is opened from the laundry invoices form, through its menu item.
        f.ListadoDeFacturasToolStripMenuItem.PerformClick()
        Dim l = Abierto(Of FrmListadoImportes)()
        l.UltraCalendarCombo1.Value = New Date(2019, 6, 10)
        l.UltraCalendarCombo2.Value = New Date(2019, 6, 20)
        Using d As New Dialogos()
            ' Button1 builds the report for the two chosen dates and opens it in FrmPreview.
            l.Button1.PerformClick()
            Assert.Empty(d.Inesperadas)
        End Using
        Dim rep = CType(Abierto(Of FrmPreview)().CrystalReportViewer1.ReportSource, ReportDocument)
        Assert.EndsWith("CrListadoFac10.rpt", rep.FileName)
        Dim numeros = rep.DataSource.Tables("facturaslav").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("FacNum"))).ToList()
        ' The database may hold other invoices with those dates, so only this test's numbers are
        ' compared. Both end dates count, and the 21st does not.
        Assert.Equal({981061, 981062}, numeros.Where(Function(n) n >= 981061 AndAlso n <= 981063).ToArray())
        ' Importe here includes VAT: 2 × 10 = 20, and adding 21% gives 24.2.
        Assert.Equal(24.2, CDbl(rep.DataSource.Tables("facturaslav").Select("FacNum = 981061")(0)("Importe")), 3)
        ' Both dates reach the report as day/month/year text parameters.
        Assert.Equal("10/06/2019", rep.DataDefinition.ParameterFields("fechaini").Value)
        Assert.Equal("20/06/2019", rep.DataDefinition.ParameterFields("fechafin").Value)
    End Sub
End Class
