Imports System.Reflection
Imports Xunit

''' <summary>
''' The search dialogs and the new customer dialog, shown as the screens show them (ShowDialog) and
''' worked, once on screen, as the user would; the caller then reads what was chosen.
''' </summary>
Public Class BusquedaPruebas

    ''' <summary>
    ''' xUnit makes a new instance for each test, so these rows are rewritten before every test.
    ''' Producto and Cliente delete first, so reruns leave one row per code. These customers also
    ''' keep cliente from being empty when the new-customer test takes MAX(CliNum).
    ''' </summary>
    Public Sub New()
        Bd.Producto("99811", "PRODUCTO BUSCAR UNO", 3.5D, 21)
        Bd.Producto("99812", "PRODUCTO BUSCAR DOS", 4.25D, 10)
        Bd.Cliente(9411, "CLIENTE BUSCAR UNO")
        Bd.Cliente(9412, "CLIENTE BUSCAR DOS")
    End Sub

    <Fact>
    Public Sub F4BuscaPorCodigoYPorDescripcionYDevuelveLaFilaElegida()
        Dim f As New Ayuda.F4
        Dim porCodigo As New List(Of String)
        ' Both searches run inside one showing of the dialog. porCodigo is filled there but
        ' checked only after Mostrar returns, because anything thrown inside surfaces only once
        ' the dialog is closed.
        Mostrar(f, Sub()
                       f.RbCode.Checked = True
                       f.TxtBuscar.Text = "99811"
                       f.BtnBuscar.PerformClick()
                       porCodigo = Codigos(f.UltraGrid1)
                       f.RbDesc.Checked = True
                       f.TxtBuscar.Text = "BUSCAR DOS"
                       f.BtnBuscar.PerformClick()
                       ' The double click on the first row found is what fills Codpro and DesPro.
                       ' Of the seeded products, only 99812 matches "BUSCAR DOS".
                       DobleClic(f.UltraGrid1, 0)
                   End Sub)

        Assert.Equal({"99811"}, porCodigo)
        Assert.Equal("99812", f.Codpro)
        Assert.Equal("PRODUCTO BUSCAR DOS", f.DesPro)
    End Sub

    <Fact>
    Public Sub BuscarArticuloPorCodigoYPorDescripcion()
        Dim b As Ayuda.Buscar = Elegir("ARTICULO", True, "99811")
        Assert.True(b.P_ACEPTAR)
        Assert.Equal("99811", b.Cod)
        Assert.Equal("PRODUCTO BUSCAR UNO", b.Desc)
        Assert.Equal(3.5, b.Precio)
        Assert.Equal(21, b.iva)

        ' The type is in lower case here, so Buscar must take it whatever its case. This search is
        ' by description.
        b = Elegir("articulo", False, "BUSCAR DOS")
        Assert.Equal("99812", b.Cod)
        Assert.Equal(4.25, b.Precio)
    End Sub

    <Fact>
    Public Sub BuscarClientePorCodigoYPorNombre()
        Dim b As Ayuda.Buscar = Elegir("CLIENTE", True, "9411")
        Assert.True(b.P_ACEPTAR)
        Assert.Equal("9411", b.Cod)
        Assert.Equal("CLIENTE BUSCAR UNO", b.Desc)

        b = Elegir("CLIENTE", False, "BUSCAR DOS")
        Assert.Equal("9412", b.Cod)
        Assert.Equal("CLIENTE BUSCAR DOS", b.Desc)
    End Sub

    ''' <summary>The new customer gets the number after the highest one.</summary>
    <Fact>
    Public Sub ClienteNuevoSeDaDeAltaConElNumeroSiguiente()
        ' Removes the customer left by an earlier run, so the name queried below can only match
        ' the row made now.
        Sql("DELETE FROM cliente WHERE CliNom = 'CLIENTE NUEVO AYUDA'")
        Dim siguiente As Integer = CInt(Sql("SELECT MAX(CliNum) FROM cliente")) + 1
        Dim c As New Ayuda.Cliente
        Mostrar(c, Sub()
                       c.TxtNomCli.Text = "CLIENTE NUEVO AYUDA"
                       c.TxtLocCli.Text = "SORIA"
                       c.BtnAceptar.PerformClick()
                   End Sub)

        Assert.Equal(1, c.r)
        Assert.Equal("SORIA", Sql("SELECT CliLoc FROM cliente WHERE CliNum = @p0 AND CliNom = 'CLIENTE NUEVO AYUDA'", siguiente))
    End Sub

    ''' <summary>Searches, clicks the only row found and accepts.</summary>
    Private Function Elegir(ByVal tipo As String, ByVal porCodigo As Boolean, ByVal valor As String) As Ayuda.Buscar
        Dim b As New Ayuda.Buscar
        b.TipoBusqueda = tipo
        Mostrar(b, Sub()
                       If porCodigo Then b.RbCodigo.Checked = True Else b.RbDesc.Checked = True
                       b.Txtvalor.Text = valor
                       b.BtnBuscar.PerformClick()
                       ' Exactly one row must come back, so the row made active and accepted is
                       ' the one the caller asserts on.
                       Assert.Equal(1, b.UltraGrid1.Rows.Count)
                       b.UltraGrid1.ActiveRow = b.UltraGrid1.Rows(0)
                       b.BtnAceptar.PerformClick()
                   End Sub)
        Return b
    End Function

    ''' <summary>
    ''' ShowDialog, with usuario run once the dialog is on screen; what it throws is thrown here, after
    ''' the dialog is closed.
    ''' </summary>
    Private Sub Mostrar(ByVal f As Form, ByVal usuario As Action)
        Dim fallo As Exception = Nothing
        ' The handler runs once the dialog appears, inside the modal loop of ShowDialog.
        ' Exceptions are caught so the dialog is still closed and ShowDialog returns instead of
        ' waiting for a user. When usuario has already closed it, as an accept button may, Visible
        ' is False and Close is skipped.
        AddHandler f.Shown, Sub()
                                Try
                                    usuario()
                                Catch ex As Exception
                                    fallo = ex
                                End Try
                                If f.Visible Then f.Close()
                            End Sub
        f.ShowDialog()
        ' Keeps the original message, with the original exception as InnerException.
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
    End Sub

    Private Function Codigos(ByVal grid As Infragistics.Win.UltraWinGrid.UltraGrid) As List(Of String)
        Dim l As New List(Of String)
        For i As Integer = 0 To grid.Rows.Count - 1
            l.Add(grid.Rows(i).Cells("CodPro").Value.ToString)
        Next
        Return l
    End Function

    ''' <summary>A double click on a row of the grid as shown on screen, once it is drawn.</summary>
    Private Sub DobleClic(ByVal grid As Control, ByVal fila As Integer)
        ' Lets pending messages run, so the rows found by the search are laid out before the
        ' click.
        Application.DoEvents()
        Dim vista As DataGridView = VistaDe(grid)
        ' OnCellDoubleClick is protected, so it is reached by reflection. Raising it for column 0
        ' of row fila fires the CellDoubleClick handlers that a real double click would. If
        ' VistaDe found nothing, vista is Nothing and this call throws.
        vista.GetType().GetMethod("OnCellDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(vista, {New DataGridViewCellEventArgs(0, fila)})
    End Sub

    ''' <summary>
    ''' Depth-first search of the child controls that returns the first DataGridView at any depth,
    ''' or Nothing when there is none.
    ''' </summary>
    Private Function VistaDe(ByVal c As Control) As DataGridView
        For Each h As Control In c.Controls
            If TypeOf h Is DataGridView Then Return CType(h, DataGridView)
            Dim v As DataGridView = VistaDe(h)
            If v IsNot Nothing Then Return v
        Next
        Return Nothing
    End Function

End Class
