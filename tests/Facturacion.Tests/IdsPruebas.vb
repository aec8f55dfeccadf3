Imports Xunit
Imports Facturacion

''' <summary>Las filas nuevas guardadas llevan el Id que les dio la base de datos.</summary>
Public Class IdsPruebas
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test and closes the forms it opened.
        CerrarTodo()
    End Sub

    <Fact>
    Public Sub DosFacturasNuevasSeBorraLaSegundaYLaPrimeraSigue()
        Cliente(8401, "CLIENTE IDS")
        ' The empty barcode means the line below is entered by code alone.
        Producto("98401", "LAVADO IDS", 12.1D, 3D, 21, "")
        Dim f As New FrmFacturasLav
        f.Show()
        Dim g = f.UltraGrid1
        Dim nums As New List(Of Integer)
        ' Yes answers the deletion question raised later by ToolStripButton1.
        Using d As New Dialogos(Dialogos.Responder(DialogResult.Yes))
            ' Each pass creates a header with one line and saves it separately, so the two
            ' invoices get their database Ids in two different saves.
            For i As Integer = 1 To 2
                Dim cab = g.DisplayLayout.Bands(0).AddNew()
                Escribir(g, cab, "FacCli", 8401)
                Escribir(g, cab, "FacDat", Today)
                nums.Add(CInt(cab.Cells("FacNum").Value))
                Escribir(g, g.DisplayLayout.Bands(1).AddNew(), "PFaCod", "98401")
                f.ToolStripButton7.PerformClick()
            Next
            ' The second invoice is deleted and then the first is edited. The deletion must not
            ' reach the first invoice, and the edit must land on it.
            g.ActiveRow = Fila(g, nums(1))
            f.ToolStripButton1.PerformClick()
            Escribir(g, Fila(g, nums(0)), "FacObs", "EDITADA")
            f.ToolStripButton7.PerformClick()
            Assert.Empty(d.Inesperadas)
        End Using
        ' The join counts the edited header together with its line. A count of 1 means both were
        ' kept and the edit was stored.
        Dim contar = "SELECT COUNT(*) FROM facturaslav, productosfacturalav WHERE FacSer = 'F' AND FacAno = @p0 AND FacNum = @p1 AND FacObs = 'EDITADA' AND PFaSer = FacSer AND PFaAno = FacAno AND PFaNum = FacNum"
        Assert.Equal(1L, CLng(Sql(contar, Ano(Today), nums(0))))
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM facturaslav WHERE FacSer = 'F' AND FacAno = @p0 AND FacNum = @p1", Ano(Today), nums(1))))
    End Sub

    <Fact>
    Public Sub EnUnaBaseSinFacturasDosNuevasGuardadasJuntasSiguenEditandose()
        Cliente(8402, "CLIENTE IDS JUNTAS")
        ' Sin facturas, los Id que el DataSet da a las nuevas (0, 1) son los que la base dará (1, 2).
        Sql("TRUNCATE TABLE facturaslav")
        Sql("TRUNCATE TABLE productosfacturalav")
        Dim f As New FrmFacturasLav
        f.Show()
        Dim g = f.UltraGrid1
        Using d As New Dialogos()
            For i As Integer = 1 To 2
                Dim cab = g.DisplayLayout.Bands(0).AddNew()
                Escribir(g, cab, "FacCli", 8402)
                Escribir(g, cab, "FacDat", Today)
            Next
            ' Both headers are saved in one save and then the second one is edited. The final
            ' query expects that edit on Id 2.
            f.ToolStripButton7.PerformClick()
            Escribir(g, g.Rows(1), "FacObs", "SEGUNDA")
            f.ToolStripButton7.PerformClick()
            Assert.Empty(d.Inesperadas)
        End Using
        Assert.Equal("SEGUNDA", Sql("SELECT FacObs FROM facturaslav WHERE Id = 2"))
    End Sub
End Class
