Imports Xunit

''' <summary>The "Buscar producto" button of ProdFamilias searches the code typed in TxtCode.</summary>
Public Class BuscarProductoTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds one instance per test, so family TBP with products 99801 and 99802 is seeded
    ''' afresh before each test, after leftovers are cleared.
    ''' </summary>
    Public Sub New()
        Limpiar()
        Sql("insert into familias (CodFam, DesFam, ImgFam, hoja, plato) values ('TBP', 'FAMILIA BUSCAR', '', 991, 'BEBIDA')")
        Sql("insert into productos (CodPro, DesPro, PrePro, FamPro, OrdPro) values ('99801', 'BUSCAR UNO', 1, 'TBP', 1), ('99802', 'BUSCAR DOS', 1, 'TBP', 2)")
    End Sub

    Private Sub Limpiar()
        ' Products go first because they refer to the family through FamPro.
        Sql("delete from productos where FamPro = 'TBP'")
        Sql("delete from familias where CodFam = 'TBP'")
    End Sub

    <Fact>
    Public Sub BuscarProductoBuscaElCodigoTecleado()
        Using f As New ProdFamilias
            f.Show()
            f.TxtCode.Text = "99802"
            ' The family chosen afterwards lists both products; the button brings back the search.
            f.Combo1.SelectedValue = "TBP"
            f.Button2.PerformClick()
            ' The grid is bound through a BindingSource to the typed dataset, and its productos
            ' table holds what the search loaded.
            Dim ds = CType(CType(f.UltraGrid1.DataSource, BindingSource).DataSource, ClassDatos.DsProductosFamiliaNew)
            Dim codigos = ds.productos.Rows.Cast(Of DataRow)().Select(Function(r) r.Item("CodPro").ToString).ToArray()
            Assert.Contains("99802", codigos)
            ' The other product of the same family must be absent, which shows the list comes from
            ' the typed code and not from the family.
            Assert.DoesNotContain("99801", codigos)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub
End Class
