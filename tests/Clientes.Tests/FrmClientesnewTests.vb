Imports Xunit
Imports Clientes

Public Class FrmClientesnewTests

    ''' <summary>
    ''' Leaves cliente with exactly the three rows below, then shows the form, optionally as an MDI
    ''' child of principal.
    ''' </summary>
    Private Function Abrir(Optional ByVal principal As Form = Nothing) As FrmClientesnew
        Sql("delete from cliente")
        Sql("insert into cliente (CliNum, CliNom, CliNif, CliLoc, CliTel) values " &
            "(1, 'ANA PÉREZ', '12345678Z', 'SORIA', '975000001'), (2, 'LUIS GARCÍA', '87654321X', 'ÁGREDA', '976000002'), " &
            "(3, 'MARTA RUIZ', '11111111H', 'ALMAZÁN', '975000003')")
        Dim f As New FrmClientesnew With {.MdiParent = principal}
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Fills the four filters and clicks the consult button, as the user would.
    ''' </summary>
    Private Sub Buscar(ByVal f As FrmClientesnew, ByVal numero As String, ByVal nif As String, ByVal nombre As String, ByVal localidad As String)
        f.TxtNumCli.Text = numero
        f.TxtNif.Text = nif
        f.TxtNomCli.Text = nombre
        f.TxtLoc.Text = localidad
        f.AbrirToolStripButton.PerformClick()
    End Sub

    Private Function Nombres(ByVal f As FrmClientesnew) As String()
        ' Sorted, so the assertions do not depend on the order of the grid.
        Return f.UltraGrid1.Rows.Select(Function(r) CStr(r.Cells("CliNom").Value)).OrderBy(Function(n) n).ToArray()
    End Function

    ''' <summary>
    ''' NIF "1111" and locality "GREDA" match only part of the stored value ("ÁGREDA"). Each filter
    ''' must still leave exactly one client.
    ''' </summary>
    <Theory>
    <InlineData("2", "", "", "", "LUIS GARCÍA")>
    <InlineData("", "1111", "", "", "MARTA RUIZ")>
    <InlineData("", "", "PÉREZ", "", "ANA PÉREZ")>
    <InlineData("", "", "", "GREDA", "LUIS GARCÍA")>
    Public Sub ConsultarBuscaPorNumeroNifNombreOLocalidad(ByVal numero As String, ByVal nif As String, ByVal nombre As String, ByVal localidad As String, ByVal esperado As String)
        Dim f = Abrir()
        Buscar(f, numero, nif, nombre, localidad)
        Assert.Equal({esperado}, Nombres(f))
        ' With nothing edited, closing must show no dialog at all.
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub NuevoClienteLoDaDeAltaConElSiguienteNumeroYRepiteLaConsulta()
        Dim f = Abrir()
        ' The name filter "%" lists every client before one is added.
        Buscar(f, "", "", "%", "")
        ' The button opens Ayuda.Cliente as a modal dialog. The responder fills in name and
        ' locality and accepts.
        Dim vistos = ConDialogos(Sub() f.ToolStripButton1.PerformClick(),
                                 Sub(d)
                                     Dim c = DirectCast(d, Ayuda.Cliente)
                                     c.TxtNomCli.Text = "PEDRO SANZ"
                                     c.TxtLocCli.Text = "GARRAY"
                                     c.BtnAceptar.PerformClick()
                                 End Sub)

        Assert.Equal(1, vistos.Count)
        ' The new client gets number 4, one past the highest of the three rows.
        Assert.Equal("GARRAY", Sql("select CliLoc from cliente where CliNum = 4 and CliNom = 'PEDRO SANZ'"))
        Assert.Equal({"ANA PÉREZ", "LUIS GARCÍA", "MARTA RUIZ", "PEDRO SANZ"}, Nombres(f))
        ' Any question on close is answered, but not checked here.
        ConDialogos(AddressOf f.Close)
    End Sub

    <Fact>
    Public Sub GuardarCambiosEscribeLoEditadoEnLaRejilla()
        Dim f = Abrir()
        Buscar(f, "3", "", "", "")
        f.UltraGrid1.Rows(0).Cells("CliTel").Value = "975999999"
        f.GuardarToolStripButton.PerformClick()

        Assert.Equal("975999999", Sql("select CliTel from cliente where CliNum = 3"))
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub BuscarOtraVezConCambiosSinGuardarPreguntaYGuardaAlResponderSi()
        Dim f = Abrir()
        Buscar(f, "3", "", "", "")
        f.UltraGrid1.Rows(0).Cells("CliTel").Value = "975888888"
        ' Searching with an unsaved edit asks once. ConDialogos answers Yes by default, which
        ' saves client 3 before the new search runs.
        Dim vistos = ConDialogos(Sub() Buscar(f, "1", "", "", ""))

        Assert.Equal(1, vistos.Count)
        Assert.Equal("975888888", Sql("select CliTel from cliente where CliNum = 3"))
        Assert.Equal({"ANA PÉREZ"}, Nombres(f))
        Assert.Empty(ConDialogos(AddressOf f.Close))
    End Sub

    <Fact>
    Public Sub FacturasAbreLaPantallaDeFacturas()
        Dim f = Abrir()
        ' ToolStripButton2 opens FrmFacturasLav. The dialog list is asserted only after both forms
        ' are closed, so a failure leaves no window open.
        Dim vistos = ConDialogos(Sub() f.ToolStripButton2.PerformClick())

        Dim facturas = Application.OpenForms.OfType(Of Facturacion.FrmFacturasLav).Single()
        Assert.True(facturas.Visible)
        ConDialogos(AddressOf facturas.Close)
        ConDialogos(AddressOf f.Close)
        Assert.Empty(vistos)
    End Sub

    <Fact>
    Public Sub FacturasDosVecesAbreUnaSolaPantallaHijaDeLaVentanaPrincipal()
        Dim principal As New Form With {.IsMdiContainer = True}
        principal.Show()
        Dim f = Abrir(principal)
        ConDialogos(Sub() f.ToolStripButton2.PerformClick())
        ' Clicked twice to show that a second click does not open a second invoices form.
        ConDialogos(Sub() f.ToolStripButton2.PerformClick())

        Dim facturas = Application.OpenForms.OfType(Of Facturacion.FrmFacturasLav).ToList()
        Dim padres = facturas.Select(Function(x) x.MdiParent).ToList()
        facturas.ForEach(Sub(x) ConDialogos(AddressOf x.Close))
        ConDialogos(AddressOf f.Close)
        principal.Close()
        ' A one-item list equal to {principal} proves there is a single invoices form and that its
        ' MDI parent is the main window.
        Assert.Equal({principal}, padres)
    End Sub

End Class
