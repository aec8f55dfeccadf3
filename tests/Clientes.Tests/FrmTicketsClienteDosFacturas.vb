Imports Xunit
Imports Clientes

''' <summary>
''' Invoices two tickets one after the other and checks that each invoice gets its own number.
''' </summary>
Public Class FrmTicketsClienteDosFacturasTests

    ' Customer 17 has tickets 1 and 2 of till 901; each is invoiced on its own, with Consultar between.
    <Fact>
    Public Sub DosFacturasSeguidasLlevanDosNumeros()
        Sql("delete from cliente where CliNum = 17")
        Sql("insert into cliente (CliNum, CliNom) values (17, 'LUIS GIL')")
        Sql("delete from productos where CodPro = 98611")
        Sql("insert into productos (CodPro, DesPro, PrePro, IvaPro) values (98611, 'SAL', 1.21, 21)")
        ' Lines are deleted before their invoices, because the subquery finds their numbers
        ' through facturaslav.
        Sql("delete from productosfacturalav where PFaNum in (select FacNum from facturaslav where FacCli = 17)")
        Sql("delete from facturaslav where FacCli = 17")
        ' Clears till 901 for every client, so ticket numbers 1 and 2 are free.
        Sql("delete from tickets where cliente = 17 or TckCaj = 901")
        Sql("delete from productosticket where PtkCaj = 901")
        Sql("insert into tickets (TckNum, TckCaj, cliente, Fecha, NumCon, Anyo) values (1, 901, 17, '2024-05-02', 1, '24'), (2, 901, 17, '2024-05-03', 2, '24')")
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto) values (1, 901, 98611, 1, 1.21, 0), (2, 901, 98611, 2, 1.21, 0)")
        Dim f As New FrmTicketsCliente With {.Numcli = 17, .Nomcli = "LUIS GIL"}
        f.Show()
        For Each tck In {1, 2}
            Dim fila = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) Not r.IsNewRow AndAlso CInt(r.Cells("TckNum").Value) = tck)
            ' The current cell is set first and the selection cleared after, so exactly one row is
            ' selected when Imprimir runs.
            f.DataGridView1.CurrentCell = fila.Cells("TckNum")
            f.DataGridView1.ClearSelection()
            fila.Selected = True
            Assert.Empty(ConDialogos(Sub() f.ImprimirToolStripButton.PerformClick()))
            ' Invoicing opens one FormRep, which must be closed before the next round.
            Application.OpenForms.OfType(Of FormRep).Single().Close()
            f.AbrirToolStripButton.PerformClick()
        Next
        ' Two distinct series and number pairs mean the second invoice did not reuse the first
        ' invoice's number.
        Assert.Equal(2L, CLng(Sql("select count(distinct FacSer, FacNum) from facturaslav where FacCli = 17")))
        f.Close()
    End Sub

End Class
