Imports Xunit

''' <summary>Lo que el esquema da a los productos: código numérico y precio de compra 0 si no se da.</summary>
Public Class ProductosEsquemaPruebas
    Implements IDisposable

    ''' <summary>
    ''' Till number used only by these tests; Dispose removes its ticket lines and its till row.
    ''' </summary>
    Private Const Caja As Integer = 9311

    Public Sub New()
        ' Cleaning up first removes rows left by an interrupted run before family TPN is inserted
        ' again; xUnit builds a new instance for each test and disposes it afterwards.
        Dispose()
        Sql("insert into familias (CodFam, DesFam, ImgFam, hoja, plato) values ('TPN', 'FAMILIA CODIGOS', '', 991, 'BEBIDA')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Ticket lines and the till go first, and the products of TPN go before the family itself.
        Sql("delete from productosticket where PtkCaj = @p0", Caja)
        Sql("delete from cajas where CajNum = @p0", Caja)
        Sql("delete from productos where FamPro = 'TPN'")
        Sql("delete from familias where CodFam = 'TPN'")
    End Sub

    <Fact>
    Public Sub NuevosProductosTrasElNueveTomanElDiezYElOnce()
        ' With every product gone except code 9, the next two products are expected to take 9 + 1
        ' = 10 and 11.
        Sql("delete from productos")
        Sql("insert into productos (CodPro, DesPro, FamPro) values (9, 'NUEVE', 'TPN')")
        Using f As New ProdFamilias
            f.Show()
            f.Combo1.SelectedValue = "TPN"
            ' The FrmProd2 answer types each name and presses Button2 once per name, then presses
            ' Button1.
            Using dlg As New Dialogos(Sub(d)
                                          Dim p As FrmProd2 = CType(d, FrmProd2)
                                          For Each nombre As String In {"DIEZ", "ONCE"}
                                              p.TxtDirCli.Text = nombre
                                              p.Button2.PerformClick()
                                          Next
                                          p.Button1.PerformClick()
                                      End Sub)
                f.ToolStripButton3.PerformClick()
                ' Any dialog that no answer covered would show up in Inesperadas.
                Assert.Empty(dlg.Inesperadas)
            End Using
        End Using
        Assert.Equal(10, CInt(Sql("select CodPro from productos where DesPro = 'DIEZ'")))
        Assert.Equal(11, CInt(Sql("select CodPro from productos where DesPro = 'ONCE'")))
    End Sub

    <Fact>
    Public Sub VentasYComprasDeUnProductoSinPrecioDeCompraDaBeneficioIgualAVentas()
        Dim dia As New Date(2001, 3, 2)
        Dim ws As New ClassDatos.Service
        ' Product 99311 is created at 2.5 in family TPN with no purchase price passed, so the
        ' schema gives it 0.
        ws.AsignarProducto("99311", "SIN COMPRA", 2.5, 10, 10, "TPN", "", "")
        Sql("insert into cajas (CajNum, CajDat, CajCer) values (@p0, @p1, 0)", Caja, dia)
        ' Two lines at 2.5 with no discount, for 2 and 1 units: sales are 3 × 2.5 = 7.50 and
        ' purchases 3 × 0 = 0.
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes) values (1, @p0, '99311', 2, 2.5, 0, 'SIN COMPRA'), (2, @p0, '99311', 1, 2.5, 0, 'SIN COMPRA')", Caja)
        Using f As New FrmVentasCompras
            f.Show()
            f.UltraCalendarCombo1.Value = dia
            f.UltraCalendarCombo2.Value = dia
            f.Button1.PerformClick()
            ' Expected values are formatted with the same "##,##0.00" pattern and the current
            ' culture as the screen, so 7.50 sales − 0 purchases gives 7.50 of profit in TextBox3.
            Assert.Equal(Format(7.5, "##,##0.00"), f.TextBox1.Text)
            Assert.Equal(Format(0, "##,##0.00"), f.TextBox2.Text)
            Assert.Equal(Format(7.5, "##,##0.00"), f.TextBox3.Text)
        End Using
    End Sub
End Class
