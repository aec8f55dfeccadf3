Imports Xunit
Imports Proveedores

Public Class FrmProveedoresTests

    ''' <summary>
    ''' Shared setup for every test: it replaces all suppliers with numbers 1 and 2, opens the form
    ''' and loads the grid with the Abrir button, so each test starts from the same two rows.
    ''' </summary>
    Private Function Abrir() As FrmProveedores
        Sql("delete from proveedores")
        Sql("insert into proveedores (ProNum, ProNom, ProLoc, ProTel) values " &
            "(1, 'HARINAS DEL DUERO', 'SORIA', '975000001'), (2, 'AGUAS DEL MONCAYO', 'ÁGREDA', '976000002')")
        Dim f As New FrmProveedores
        f.Show()
        f.AbrirToolStripButton.PerformClick()
        Return f
    End Function

    Private Function Nombres(ByVal f As FrmProveedores) As String()
        ' Names are sorted so the checks do not depend on the order in which the grid lists its
        ' rows.
        Return f.UltraGrid1.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow).Select(Function(r) CStr(r.Cells("ProNom").Value)).OrderBy(Function(n) n).ToArray()
    End Function

    <Fact>
    Public Sub ConsultarListaLosProveedores()
        Dim f = Abrir()
        Assert.Equal({"AGUAS DEL MONCAYO", "HARINAS DEL DUERO"}, Nombres(f))
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub NuevoProveedorLoDaDeAltaConElSiguienteNumeroYRecargaLaLista()
        Dim f = Abrir()
        ' ImprimirToolStripButton opens the supplier entry dialog (the handler receives a
        ' Proveedor). The handler fills it in and accepts, and vistos must end up holding that
        ' single dialog.
        Dim vistos = ConDialogos(Sub() f.ImprimirToolStripButton.PerformClick(),
                                 Sub(d)
                                     Dim p = DirectCast(d, Proveedor)
                                     p.TxtNomPro.Text = "CONSERVAS TERA"
                                     p.TxtLocPro.Text = "GARRAY"
                                     p.TxtNifPro.Text = "B42111111"
                                     p.BtnAceptar.PerformClick()
                                 End Sub)

        Assert.Equal(1, vistos.Count)
        ' Number 3 is the next one after the seeded suppliers 1 and 2. The same query also checks
        ' that the name and NIF were stored.
        Assert.Equal("GARRAY", Sql("select ProLoc from proveedores where ProNum = 3 and ProNom = 'CONSERVAS TERA' and ProNif = 'B42111111'"))
        ' The grid must be reloaded for the new supplier to appear between the other two.
        Assert.Equal({"AGUAS DEL MONCAYO", "CONSERVAS TERA", "HARINAS DEL DUERO"}, Nombres(f))
        ConDialogos(AddressOf f.Close)
    End Sub

    <Fact>
    Public Sub GuardarEscribeLoEditadoEnLaRejilla()
        Dim f = Abrir()
        f.UltraGrid1.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow).Single(Function(r) CInt(r.Cells("ProNUm").Value) = 2).Cells("ProTel").Value = "976999999"
        f.GuardarToolStripButton.PerformClick()

        Assert.Equal("976999999", Sql("select ProTel from proveedores where ProNum = 2"))
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub CerrarConCambiosSinGuardarPreguntaYGuardaAlResponderSi()
        Dim f = Abrir()
        ' The change is made in the grid only and is not saved, so closing finds it pending.
        f.UltraGrid1.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow).Single(Function(r) CInt(r.Cells("ProNUm").Value) = 1).Cells("ProLoc").Value = "GOLMAYO"

        ' The close must show only the pending-changes question. The new value reaching the
        ' database shows that saving followed it.
        Dim vistos = ConDialogos(AddressOf f.Close)

        Assert.Equal(1, vistos.Count)
        Assert.Contains("modificaciones pendientes", vistos(0))
        Assert.Equal("GOLMAYO", Sql("select ProLoc from proveedores where ProNum = 1"))
    End Sub

End Class
