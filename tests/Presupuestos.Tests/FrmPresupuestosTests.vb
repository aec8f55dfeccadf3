Imports Xunit
Imports Infragistics.Win.UltraWinGrid
Imports Presupuestos

''' <summary>
''' Each test builds its own data through Abrir and finishes by closing the form through
''' ConDialogos, which runs the action and returns the texts of the dialogs shown.
''' </summary>
Public Class FrmPresupuestosTests

    ' Quotes 1 (two lines) and 2 (one line) of customer 5; screws sell at 1,21 and nuts at 0,242 with VAT 21.
    Private Function Abrir() As FrmPresupuestos
        Sql("delete from cliente where CliNum = 5")
        Sql("insert into cliente (CliNum, CliNom, CliLoc) values (5, 'FERRETERÍA SORIA', 'SORIA')")
        Sql("delete from productos where CodPro in ('98501', '98502')")
        Sql("insert into productos (CodPro, DesPro, PreCom, PrePro, IvaPro, BarPro) values " &
            "('98501', 'TORNILLO', 0.50, 1.21, 21, '8410000000011'), ('98502', 'TUERCA', 0.10, 0.242, 21, '8410000000028')")
        ' Every quote is wiped, so only 1 and 2 exist and a new quote takes number 3.
        Sql("delete from presupuestos")
        Sql("delete from detallepresupuesto")
        Sql("insert into presupuestos (NumPre, DatPre, CliPre, IvaPre) values (1, '2024-05-02', 5, 21), (2, '2024-05-03', 5, 21)")
        Sql("insert into detallepresupuesto (PPrNum, PPrCod, PPrCon, PPrUnd, PPrVen, PPrBen) values " &
            "(1, '98501', 'TORNILLO', 2, 1, 21), (1, '98502', 'TUERCA', 4, 0.2, 21), (2, '98502', 'TUERCA', 10, 0.2, 21)")
        Dim f As New FrmPresupuestos
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' The numbers are sorted so the comparison does not depend on the row order in the grid.
    ''' </summary>
    Private Function Numeros(ByVal f As FrmPresupuestos) As Integer()
        Return f.UltraGrid1.Rows.Select(Function(r) CInt(r.Cells("NumPre").Value)).OrderBy(Function(n) n).ToArray()
    End Function

    Private Function Fila(ByVal f As FrmPresupuestos, ByVal numpre As Integer) As UltraGridRow
        ' Single fails the test if the number is missing or appears more than once.
        Return f.UltraGrid1.Rows.Single(Function(r) CInt(r.Cells("NumPre").Value) = numpre)
    End Function

    ' Types a code into a new line of the active quote, as the user does, and leaves the cell.
    Private Function NuevaLinea(ByVal f As FrmPresupuestos, ByVal codigo As String) As UltraGridRow
        Dim linea = f.UltraGrid1.DisplayLayout.Bands(1).AddNew()
        f.UltraGrid1.ActiveCell = linea.Cells("PPrCod")
        f.UltraGrid1.PerformAction(UltraGridAction.EnterEditMode)
        linea.Cells("PPrCod").Value = codigo
        f.UltraGrid1.PerformAction(UltraGridAction.ExitEditMode)
        Return linea
    End Function

    <Fact>
    Public Sub ConsultarListaTodosYBuscarSoloElNumeroPedido()
        Dim f = Abrir()
        f.AbrirToolStripButton.PerformClick()
        Assert.Equal({1, 2}, Numeros(f))
        ' Quote 1 totals 2 × 1 × 1.21 = 2.42 plus 4 × 0.2 × 1.21 = 0.968.
        Assert.Equal(2.42 + 0.968, CDbl(Fila(f, 1).Cells("Total").Value), 6)

        f.TxtBuscar.Text = "2"
        ' The search replaces the listed quotes with the match for the typed number.
        f.BuscarToolStripButton1.PerformClick()
        Assert.Equal({2}, Numeros(f))
        ' Nothing was edited, so closing must show no dialog.
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub BuscarConCambiosPendientesPreguntaSiGuardarlos()
        Dim f = Abrir()
        f.AbrirToolStripButton.PerformClick()
        Dim tornillo = Fila(f, 1).ChildBands(0).Rows.Single(Function(r) CStr(r.Cells("PPrCod").Value) = "98501")
        f.UltraGrid1.ActiveCell = tornillo.Cells("PPrUnd")
        f.UltraGrid1.PerformAction(UltraGridAction.EnterEditMode)
        tornillo.Cells("PPrUnd").Value = 3
        f.UltraGrid1.PerformAction(UltraGridAction.ExitEditMode)

        f.TxtBuscar.Text = "2"
        ' The pending edit makes the search ask exactly once. The later query reads 3 units, so
        ' the answer ConDialogos gives by default saves the edit before searching.
        Dim vistos = ConDialogos(Sub() f.BuscarToolStripButton1.PerformClick())
        Assert.Equal(1, vistos.Count)
        Assert.Equal({2}, Numeros(f))
        Assert.Equal(3.0, CDbl(Sql("select PPrUnd from detallepresupuesto where PPrNum = 1 and PPrCod = '98501'")), 6)
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub NuevoPresupuestoConLineasPorCodigoYPorCodigoDeBarrasSeGuarda()
        Dim f = Abrir()
        f.AbrirToolStripButton.PerformClick()
        ' ToolStripButton1 adds a quote numbered one above the highest, 3, and leaves it active.
        f.ToolStripButton1.PerformClick()
        Dim nuevo = f.UltraGrid1.ActiveRow
        Assert.Equal(3, CInt(nuevo.Cells("NumPre").Value))
        nuevo.Cells("CliPre").Value = 5

        ' The lines are entered inside ConDialogos, so any message raised by the code lookup is
        ' caught in vistos.
        Dim vistos = ConDialogos(Sub()
                                     Dim tornillo = NuevaLinea(f, "98501")
                                     Assert.Equal("TORNILLO", tornillo.Cells("PPrCon").Value)
                                     ' A screw sells at 1.21 with VAT 21, so one unit has base 1
                                     ' and total 1.21.
                                     Assert.Equal(1.0, CDbl(tornillo.Cells("Base").Value), 6)
                                     Assert.Equal(1.21, CDbl(tornillo.Cells("Total").Value), 6)
                                     ' The new quote is made active again so the second line goes
                                     ' under it.
                                     f.UltraGrid1.ActiveRow = nuevo
                                     ' This line is entered by barcode. The code becomes 98502,
                                     ' the price 0.242 / 1.21 = 0.2 and the VAT 0.042.
                                     Dim tuerca = NuevaLinea(f, "8410000000028")
                                     Assert.Equal("98502", tuerca.Cells("PPrCod").Value)
                                     Assert.Equal(0.2, CDbl(tuerca.Cells("PPrVen").Value), 6)
                                     Assert.Equal(0.042, CDbl(tuerca.Cells("Iva").Value), 6)
                                 End Sub)
        f.GuardarToolStripButton.PerformClick()

        Assert.Empty(vistos)
        Assert.Equal(5, CInt(Sql("select CliPre from presupuestos where NumPre = 3")))
        ' Both lines are saved with the default of one unit and rate 21.
        Assert.Equal(2L, CLng(Sql("select count(*) from detallepresupuesto where PPrNum = 3 and PPrUnd = 1 and PPrBen = 21")))
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub EliminarBorraElPresupuestoActivoTrasConfirmar()
        Dim f = Abrir()
        f.AbrirToolStripButton.PerformClick()
        f.UltraGrid1.ActiveRow = Fila(f, 1)
        ' The only dialog is the deletion confirmation, and the answer ConDialogos gives lets the
        ' deletion go ahead.
        Dim vistos = ConDialogos(Sub() f.ToolStripButton2.PerformClick())

        Assert.Equal(1, vistos.Count)
        Assert.Equal(0L, CLng(Sql("select count(*) from presupuestos where NumPre = 1")))
        Assert.Equal({2}, Numeros(f))
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub ImprimirMuestraElPresupuestoYSuClienteEnElVisor()
        Dim f = Abrir()
        f.AbrirToolStripButton.PerformClick()
        f.UltraGrid1.ActiveRow = Fila(f, 2)
        ' Printing shows no dialog and opens Form1 as the report viewer.
        Assert.Empty(ConDialogos(Sub() f.ImprimirToolStripButton.PerformClick()))

        Dim visor = Application.OpenForms.OfType(Of Form1).Single()
        Dim informe = DirectCast(visor.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Assert.EndsWith("Crpre.rpt", informe.FileName)
        Assert.Equal(2, CInt(informe.DataSource.Tables("presupuestos").Rows(0)("NumPre")))
        Assert.Equal("FERRETERÍA SORIA", informe.DataSource.Tables("cliente").Rows(0)("CliNom"))
        visor.Close()
        ConDialogos(AddressOf f.Close)
    End Sub

    <Fact>
    Public Sub UnCodigoQueNoExisteAvisaYCambiarLasUnidadesRecalculaLaLinea()
        Dim f = Abrir()
        f.AbrirToolStripButton.PerformClick()
        f.UltraGrid1.ActiveRow = Fila(f, 1)
        ' An unknown code produces exactly one message.
        Dim vistos = ConDialogos(Sub() NuevaLinea(f, "NO-EXISTE"))
        Assert.Equal(1, vistos.Count)
        Assert.Contains("El producto no existe", vistos(0))

        Dim tornillo = Fila(f, 1).ChildBands(0).Rows.Single(Function(r) CStr(r.Cells("PPrCod").Value) = "98501")
        f.UltraGrid1.ActiveCell = tornillo.Cells("PPrUnd")
        f.UltraGrid1.PerformAction(UltraGridAction.EnterEditMode)
        ' The screw line keeps its net price of 1, so 3 units give base 3, VAT 0.63 and total
        ' 3.63.
        tornillo.Cells("PPrUnd").Value = 3
        f.UltraGrid1.PerformAction(UltraGridAction.ExitEditMode)
        Assert.Equal(3.0, CDbl(tornillo.Cells("Base").Value), 6)
        Assert.Equal(0.63, CDbl(tornillo.Cells("Iva").Value), 6)
        Assert.Equal(3.63, CDbl(tornillo.Cells("Total").Value), 6)
        ' Edits are still pending, so Close runs with every dialog answered No.
        ConDialogos(AddressOf f.Close, Sub(d) d.DialogResult = DialogResult.No)
    End Sub

End Class
