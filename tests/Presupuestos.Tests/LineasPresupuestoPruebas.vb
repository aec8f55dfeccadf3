Imports Xunit
Imports Presupuestos

''' <summary>Las líneas de un presupuesto van con él: al eliminarlo se borran.</summary>
Public Class LineasPresupuestoPruebas

    <Fact>
    Public Sub EliminarPresupuestoBorraSusLineas()
        ' Leaves budget 1 as the only one, so Rows(0) is the budget being deleted.
        Sql("delete from presupuestos")
        Sql("insert into presupuestos (NumPre, DatPre, IvaPre) values (1, CURDATE(), 21)")
        ' Two lines for budget 1; both must be gone once the budget is deleted.
        Sql("insert into detallepresupuesto (PPrNum, PPrCod, PPrCon, PPrUnd, PPrVen, PPrBen) values (1, '98511', 'ARANDELA', 5, 0.1, 21), (1, '98512', 'CLAVO', 2, 0.2, 21)")
        Dim f As New FrmPresupuestos
        f.Show()
        f.AbrirToolStripButton.PerformClick()
        f.UltraGrid1.ActiveRow = f.UltraGrid1.Rows(0)
        ' Deleting must show exactly one dialog, and closing afterwards must show none.
        Assert.Single(ConDialogos(Sub() f.ToolStripButton2.PerformClick()))
        Assert.Equal(0L, CLng(Sql("select count(*) from detallepresupuesto where PPrNum = 1")))
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub
End Class
