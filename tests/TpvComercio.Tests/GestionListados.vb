Imports Xunit

''' <summary>Listado de cajas (Form1) y comparativa de ventas y compras (FrmVentasCompras).</summary>
Public Class GestionListadosTests
    Implements IDisposable

    ''' <summary>
    ''' The till number and the day are what every seeded row and every query below use. The "1
    ''' rows" assertion expects this till to be the only one on 2001-03-01.
    ''' </summary>
    Private Const Caja As Integer = 9301
    Private ReadOnly Dia As New Date(2001, 3, 1)

    ''' <summary>
    ''' One line of 3 units at 2.5 sells for 7.5. At a PreCom of 1 those 3 units cost 3.0. The
    ''' comparison test therefore expects 7.5, 3.0 and 7.5 - 3.0 = 4.5.
    ''' </summary>
    Public Sub New()
        Limpiar()
        Sql("insert into cajas (CajNum, CajDat, CajCer) values (@p0, @p1, 0)", Caja, Dia)
        Sql("insert into tickets (TckNum, TckCaj, TckPag, Fecha) values (1, @p0, 'EFECTIVO', @p1)", Caja, Dia)
        Sql("insert into productos (CodPro, DesPro, PreCom, PrePro) values ('99301', 'LISTADO', 1, 2.5)")
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes) values (1, @p0, '99301', 3, 2.5, 0, 'LISTADO')", Caja)
    End Sub

    Private Sub Limpiar()
        ' Deletion runs from the lines up to the till and then the product, the reverse of the
        ' inserts.
        Sql("delete from productosticket where PtkCaj = @p0", Caja)
        Sql("delete from tickets where TckCaj = @p0", Caja)
        Sql("delete from cajas where CajNum = @p0", Caja)
        Sql("delete from productos where CodPro = '99301'")
    End Sub

    <Fact>
    Public Sub ListadoDeCajasMuestraLoQueRecibe()
        Using f As New Form1
            ' The form receives its data and parameters directly, with the dates passed as
            ' yyyy/MM/dd strings, before Show builds the report.
            f.ds = New ClassDatos.Service().GetCajas3("2001/03/01", "2001/03/01")
            f.fecha1 = Dia
            f.fecha2 = Dia
            f.nomemp = "EMPRESA LISTADO"
            f.Show()
            ' The viewer's Text is expected to list the dataset with its row count, its values and
            ' the report parameters, par3 among them.
            Dim listado As String = f.ReportViewer1.Text
            Assert.Contains("DsGetCajas_cajas (1 rows)", listado)
            Assert.Contains(CStr(Caja), listado)
            Assert.Contains("par3 = EMPRESA LISTADO", listado)
        End Using
    End Sub

    <Fact>
    Public Sub VentasYComprasSumaLasCajasDeLasFechas()
        Using f As New FrmVentasCompras
            f.Show()
            f.UltraCalendarCombo1.Value = Dia
            f.UltraCalendarCombo2.Value = Dia
            f.Button1.PerformClick()
            ' The expected text uses the same pattern and the current culture, so the test does
            ' not depend on the machine's decimal separator.
            Assert.Equal(Format(7.5, "##,##0.00"), f.TextBox1.Text)
            Assert.Equal(Format(3.0, "##,##0.00"), f.TextBox2.Text)
            Assert.Equal(Format(4.5, "##,##0.00"), f.TextBox3.Text)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub
End Class
