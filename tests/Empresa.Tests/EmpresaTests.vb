Imports Xunit

Public Class EmpresaTests

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub CargaEditaYGuardaLosDatosConYSinLogo(ByVal conLogo As Boolean)
        ' With conLogo, an 8×8 PNG is encoded into logo. Otherwise logo stays Nothing.
        Dim logo As Byte() = Nothing
        If conLogo Then
            Using bmp As New Bitmap(8, 8), ms As New IO.MemoryStream
                bmp.Save(ms, Imaging.ImageFormat.Png)
                logo = ms.ToArray()
            End Using
        End If
        Sql("delete from empresa")
        Sql("insert into empresa (Id, Nombre, Direccion, Localidad, `Cod Postal`, Provincia, CIF, Telefono, Fax, Logo, Imagen) " &
            "values (1, @p0, 'C/ Mayor 1', 'SORIA', '42001', 'SORIA', 'B42000000', '975000000', '', '', @p1)", "EMPRESA PRUEBA", logo)

        ' Global. names the Empresa namespace from the root, because the namespace and the class
        ' share the same name.
        Dim f As New Global.Empresa.Empresa
        f.Show()
        Try
            Assert.Equal("EMPRESA PRUEBA", f.TxtNomCli.Text)
            Assert.Equal(conLogo, f.PictureBox1.Image IsNot Nothing)

            f.txtlocalidad.Text = "ALMAZÁN"
            ' Saving with the button must ask nothing.
            Dim dialogos = ConDialogos(Sub() f.GuardarToolStripButton.PerformClick())

            Assert.Empty(dialogos)
            Assert.Equal("ALMAZÁN", Sql("select Localidad from empresa where Id = 1"))
            Dim imagen = Sql("select Imagen from empresa where Id = 1")
            ' After saving, the logo is still there as bytes, and without one Imagen stays DBNull.
            If conLogo Then Assert.NotEmpty(CType(imagen, Byte())) Else Assert.Equal(DBNull.Value, imagen)
        Finally
            ' Closing through ConDialogos answers any question the form raises, even when an
            ' assert fails.
            ConDialogos(AddressOf f.Close)
        End Try
    End Sub

    <Fact>
    Public Sub AlCerrarSinGuardarPreguntaYGuardaLoEditado()
        Sql("delete from empresa")
        Sql("insert into empresa (Id, Nombre, Localidad) values (1, 'EMPRESA PRUEBA', 'SORIA')")

        Dim f As New Global.Empresa.Empresa
        f.Show()
        f.txtlocalidad.Text = "ALMAZÁN"
        ' Closing with an unsaved edit asks once. The default Yes saves it.
        Dim dialogos = ConDialogos(AddressOf f.Close)

        Assert.Single(dialogos)
        Assert.Equal("ALMAZÁN", Sql("select Localidad from empresa where Id = 1"))
    End Sub

    <Fact>
    Public Sub TrasConsultarTambienPreguntaYGuardaLoEditado()
        Sql("delete from empresa")
        Sql("insert into empresa (Id, Nombre, Localidad, Provincia) values (1, 'EMPRESA PRUEBA', 'SORIA', 'SORIA')")

        Dim f As New Global.Empresa.Empresa
        f.Show()
        ' Consultar reloads the data first. Edits made afterwards must still be detected on close.
        f.AbrirToolStripButton.PerformClick()
        f.txtlocalidad.Text = "TARANCÓN"
        f.txtprovincia.Text = "CUENCA"
        Dim dialogos = ConDialogos(AddressOf f.Close)

        Assert.Single(dialogos)
        Assert.Equal("TARANCÓN", Sql("select Localidad from empresa where Id = 1"))
        Assert.Equal("CUENCA", Sql("select Provincia from empresa where Id = 1"))
    End Sub

End Class
