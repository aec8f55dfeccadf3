Imports Xunit

''' <summary>
''' Gestión de productos (ProdFamilias): listar por familia, alta (FrmProd2), editar, eliminar,
''' buscar por código y ordenar (ProdFamilias2).
''' </summary>
Public Class GestionProductosTests
    Implements IDisposable

    Public Sub New()
        Limpiar()
        ' FrmProd2 propone como código el mayor CodPro más uno, así que los códigos han de ser
        ' números: se quitan los que otras pruebas dejan con letras.
        Sql("delete from productos where CodPro not regexp '^[0-9]+$'")
        ' The family holds two products with OrdPro 1 and 2, which the alta and ordering tests
        ' build on.
        Sql("insert into familias (CodFam, DesFam, ImgFam, hoja, plato) values ('TPF', 'FAMILIA PRODUCTOS', '', 990, 'BEBIDA')")
        Sql("insert into productos (CodPro, DesPro, PrePro, PreCom, StoPro, IvaPro, FamPro, OrdPro) values ('99701', 'PRODUCTO UNO', 1.5, 1, 10, 10, 'TPF', 1)")
        Sql("insert into productos (CodPro, DesPro, PrePro, PreCom, StoPro, IvaPro, FamPro, OrdPro) values ('99702', 'PRODUCTO DOS', 2.5, 1, 10, 10, 'TPF', 2)")
    End Sub

    ''' <summary>
    ''' Deleting by family also removes the product the alta test creates under whatever code
    ''' FrmProd2 proposes.
    ''' </summary>
    Private Sub Limpiar()
        Sql("delete from productos where FamPro = 'TPF' or CodPro in ('99701', '99702')")
        Sql("delete from familias where CodFam = 'TPF'")
    End Sub

    ''' <summary>La pantalla con la familia de prueba elegida en el combo, como haría el usuario.</summary>
    Private Function Abrir() As ProdFamilias
        Dim f As New ProdFamilias
        f.Show()
        ' The family is chosen after Show, and the test relies on that selection loading the
        ' family's products into the grid.
        f.Combo1.SelectedValue = "TPF"
        Return f
    End Function

    ''' <summary>Una columna de los productos que la rejilla tiene enlazados.</summary>
    Private Function Productos(ByVal f As ProdFamilias, Optional ByVal columna As String = "CodPro") As String()
        ' Reads the rows of the dataset behind the grid's BindingSource in table order, so grid
        ' sorting does not affect the result.
        Dim ds = CType(CType(f.UltraGrid1.DataSource, BindingSource).DataSource, ClassDatos.DsProductosFamiliaNew)
        Return ds.productos.Rows.Cast(Of DataRow)().Select(Function(r) r.Item(columna).ToString).ToArray()
    End Function

    <Fact>
    Public Sub ListaLosProductosDeLaFamiliaElegida()
        Using f As ProdFamilias = Abrir()
            ' Exactly the two seeded products, in this order, and the grid can find the second one
            ' in any band.
            Assert.Equal({"99701", "99702"}, Productos(f))
            Assert.NotNull(FilaDe(f.UltraGrid1, "CodPro", "99702"))
        End Using
    End Sub

    <Fact>
    Public Sub NuevoProductoSeDaDeAltaEnLaFamiliaElegida()
        Using f As ProdFamilias = Abrir()
            Using dlg As New Dialogos(Sub(d)
                                          Dim p As FrmProd2 = CType(d, FrmProd2)
                                          ' Only the description and the price, typed in the
                                          ' current culture's format, are filled in; the code
                                          ' stays as FrmProd2 proposes it.
                                          p.TxtDirCli.Text = "PRODUCTO NUEVO"
                                          p.TxtLocCli.Text = Format(3.2, "0.00")
                                          p.Button2.PerformClick()
                                          p.Button1.PerformClick()
                                      End Sub)
                f.ToolStripButton3.PerformClick()
                Assert.Empty(dlg.Inesperadas)
            End Using
            Assert.Contains("PRODUCTO NUEVO", Productos(f, "DesPro"))
        End Using
        ' The new product must take OrdPro 3, one past the family's existing 1 and 2.
        Assert.Equal(3, CInt(Sql("select OrdPro from productos where FamPro = 'TPF' and DesPro = 'PRODUCTO NUEVO'")))
    End Sub

    <Fact>
    Public Sub ProductoEditadoSeGuarda()
        Using f As ProdFamilias = Abrir()
            ' The grid cell is edited directly, and PrintToolStripButton is expected to save the
            ' change.
            FilaDe(f.UltraGrid1, "CodPro", "99701").Cells("DesPro").Value = "PRODUCTO EDITADO"
            f.PrintToolStripButton.PerformClick()
        End Using
        Assert.Equal("PRODUCTO EDITADO", CStr(Sql("select DesPro from productos where CodPro = '99701'")))
    End Sub

    <Fact>
    Public Sub ProductoEliminadoTrasConfirmar()
        Using f As ProdFamilias = Abrir()
            ' 99702 becomes the active row, so it is the one deleted once the confirmation is
            ' answered Yes; 99701 must remain.
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "CodPro", "99702")
            Using dlg As New Dialogos(Sub(m) m.DialogResult = DialogResult.Yes)
                f.ToolStripButton1.PerformClick()
                Assert.True(dlg.Respondidas)
            End Using
        End Using
        Assert.Equal(0L, CLng(Sql("select count(*) from productos where CodPro = '99702'")))
        Assert.Equal(1L, CLng(Sql("select count(*) from productos where CodPro = '99701'")))
    End Sub

    <Fact>
    Public Sub BuscaUnProductoPorSuCodigo()
        ' Abrir is not used here, so no family is chosen in the combo. Typing the code alone must
        ' load 99702 and leave 99701 out.
        Using f As New ProdFamilias
            f.Show()
            f.TxtCode.Text = "99702"
            Assert.Contains("99702", Productos(f))
            Assert.DoesNotContain("99701", Productos(f))
        End Using
    End Sub

    <Fact>
    Public Sub OrdenarSubeUnProductoDeLaFamilia()
        Using f As ProdFamilias = Abrir()
            f.ToolStripButton4.PerformClick()
            ' The ordering window is found with Abierto. Its list shows descriptions in OrdPro
            ' order.
            Using o As ProdFamilias2 = Abierto(Of ProdFamilias2)()
                o.ComboBox1.SelectedValue = "TPF"
                Assert.Equal({"PRODUCTO UNO", "PRODUCTO DOS"}, o.ListBox1.Items.Cast(Of String)().ToArray())
                ' Index 1 is PRODUCTO DOS. Moving it up and saving with Button2 must swap the
                ' orders, giving 99702 OrdPro 1 and 99701 OrdPro 2.
                o.ListBox1.SelectedIndex = 1
                o.BtnSubir.PerformClick()
                o.Button2.PerformClick()
            End Using
        End Using
        Assert.Equal(1, CInt(Sql("select OrdPro from productos where CodPro = '99702'")))
        Assert.Equal(2, CInt(Sql("select OrdPro from productos where CodPro = '99701'")))
    End Sub

    ''' <summary>
    ''' Removes the test family and its products after each test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub
End Class
