Imports Xunit

''' <summary>
''' Tables and bar seats of the sales screen: the ones the schema seeds, a suspended bar sale on
''' its seat, Cerrar Salón / Cerrar Barra with a sale on screen, and the family pages when BEBIDA
''' and CARTA families share the hoja numbers.
''' </summary>
Public Class SalonBarraTests

    ''' <summary>
    ''' AbrirVentas sets this field through its ByRef parameter; xUnit makes a new instance for each
    ''' test.
    ''' </summary>
    Private mdi As MDIParent1

    Private Function Lineas(ByVal v As Fprincipal7) As String
        ' Concatenating with "" turns an empty cell into "", which the Where then drops, so only
        ' lines with a product code are listed.
        Return String.Join(",", v.UltraGrid1.Rows.Select(Function(r) CStr(r.Cells("PtkPro").Value & "")).Where(Function(c) c <> ""))
    End Function

    <Fact>
    Public Sub ElEsquemaDaTreintaMesasYTreintaPlazasLibres()
        ' Both tables are emptied so only the rows from the schema script are counted.
        Sql("DELETE FROM salon")
        Sql("DELETE FROM habitaciones")
        ' The schema script is found five folders above the build output folder.
        Dim esquema As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../002_ClassDatos/sql/tpvman.sql")
        ' The script is split on every ';' and only the statements that insert into salon or
        ' habitaciones are run.
        For Each orden As String In IO.File.ReadAllText(esquema).Split(";"c)
            If orden.Contains("INTO salon") Or orden.Contains("INTO habitaciones") Then Sql(orden)
        Next
        Using dlg As New Dialogos(), s As New Salon, h As New Frmhab
            s.Show()
            s.Button1.PerformClick()
            h.Show()
            h.Button1.PerformClick()
            Assert.Empty(dlg.Inesperadas)
            ' After Button1 on each form, Label15 is expected to show the thirtieth code: M30 for
            ' tables and B30 for bar seats.
            Assert.Equal("M30", s.Label15.Text.Trim())
            Assert.Equal("B30", h.Label15.Text.Trim())
        End Using
    End Sub

    <Fact>
    Public Sub VentaSuspendidaEnLaBarraOcupaSuPlaza()
        DatosVenta()
        Dim v As Fprincipal7 = AbrirVentas(mdi)
        Try
            ' Button13 lists the bar seats in the family panel and btnfam2 picks the second one,
            ' B2. The family panel then comes back, so btnfam2 has to be pressed before BtnProd1.
            v.Button13.PerformClick()
            v.btnfam2.PerformClick()
            v.BtnProd1.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            ' Button18 suspends the sale; the seat's TckMes must then hold the ticket number.
            v.Button18.PerformClick()
            Assert.Equal(ticket, CInt(Sql("SELECT TckMes FROM habitaciones WHERE CodMes = 'B2'")))
            Dim plaza As String = ""
            ' The answer is queued before Button14 opens Frmhab, so Label2 is read while the form
            ' is open and the form is then closed.
            AlAbrir(Of Frmhab)(Sub(f)
                                   plaza = f.Label2.Text
                                   f.Close()
                               End Sub)
            v.Button14.PerformClick()
            Assert.Contains("TICKET " & ticket, plaza)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    <Fact>
    Public Sub CerrarSalonYCerrarBarraDejanLaVenta()
        DatosVenta()
        Dim v As Fprincipal7 = AbrirVentas(mdi)
        Try
            v.BtnProd1.PerformClick()
            ' Button1 opens the tables and Button7 closes them again with product 101 still on the
            ' ticket.
            v.Button1.PerformClick()
            v.Button7.PerformClick()
            Assert.Equal("101", Lineas(v))
            ' Button13 and Button15 do the same for the bar; the line must survive, and the family
            ' panel is back on its first page.
            v.Button13.PerformClick()
            v.Button15.PerformClick()
            Assert.Equal("101", Lineas(v))
            Assert.Equal("FAMILIA 1", v.LB0.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' BEBIDA families F01..F09 at hojas 1, 2, 4, 5, 7, 8, 10, 11, 13 and CARTA ones in between.
    ''' </summary>
    <Fact>
    Public Sub SiguientePaginaDeFamiliasConHuecos()
        DatosVenta()
        ' The DIV spreads the BEBIDA hojas 1..9 to 1, 2, 4, 5, 7, 8, 10, 11 and 13; for example,
        ' hoja 9 gives 9 + (8 DIV 2) = 13.
        Sql("UPDATE familias SET hoja = hoja + (hoja - 1) DIV 2")
        For i As Integer = 1 To 4
            ' The CARTA families C1..C4 fill the gaps at hojas 3, 6, 9 and 12.
            Sql("INSERT INTO familias (CodFam, DesFam, ImgFam, hoja, plato, botella) VALUES (@p0, @p0, '', @p1, 'CARTA', 0)", "C" & i, 3 * i)
        Next
        Dim v As Fprincipal7 = AbrirVentas(mdi)
        Try
            ' With seven places a page, the seventh place shows FAMILIA 7 (hoja 10) only if the
            ' CARTA hojas 3, 6 and 9 are skipped rather than left blank.
            Assert.Equal("FAMILIA 7", v.LB6.Text)
            Pulsar(v.PBflechasig)
            ' The next page holds the two remaining BEBIDA families and then a blank place.
            Assert.Equal({"FAMILIA 8", "FAMILIA 9", ""}, {v.LB0.Text, v.LB1.Text, v.LB2.Text})
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' Elegir Mesa or Elegir Barra pressed again after the table was chosen leaves the heading
    ''' "MESA:" or "HAB/COM:": Suspender Venta still puts the ticket on its table.
    ''' </summary>
    <Fact>
    Public Sub VentaSuspendidaConElPanelAbiertoOcupaSuMesa()
        DatosVenta()
        Dim v As Fprincipal7 = AbrirVentas(mdi)
        Try
            ' Button1 lists the tables and btnfam3 picks M3. After the product is added, Button1
            ' reopens the panel, and the suspend must still use M3.
            v.Button1.PerformClick()
            v.btnfam3.PerformClick()
            v.BtnProd1.PerformClick()
            Dim ticket As Integer = CInt(v.TxtNumTicket.Text)
            v.Button1.PerformClick()
            v.Button18.PerformClick()
            Assert.Equal(ticket, CInt(Sql("SELECT TckMes FROM salon WHERE CodMes = 'M3'")))
            ' The reopened panel still shows tables, so btnfam4 picks M4. Button13 then opens the
            ' bar panel before the suspend, and the ticket must still land on salon table M4.
            v.btnfam4.PerformClick()
            v.BtnProd1.PerformClick()
            ticket = CInt(v.TxtNumTicket.Text)
            v.Button13.PerformClick()
            v.Button18.PerformClick()
            Assert.Equal(ticket, CInt(Sql("SELECT TckMes FROM salon WHERE CodMes = 'M4'")))
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' Table M1 holds ticket 50 with a line of 2,50 at 10 % off: TECLADO with 4 makes it 9,00, and
    ''' the keypad's 2 then 4,50.
    ''' </summary>
    <Fact>
    Public Sub TecladoEnLineaConDescuentoDeLaMesa()
        DatosVenta()
        Dim v As Fprincipal7 = AbrirVentas(mdi)
        Try
            v.Button1.PerformClick()
            ' Ticket 50 in the current till holds one unit at 2.5 with 10 % off, which is 2.25.
            ' Table M1 is pointed at it, so picking M1 from the panel opened by Button1 loads it.
            Sql("INSERT INTO productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) VALUES (50, @p0, '101', 1, 2.5, 10, 'PRODUCTO 1', 10)", v.NumCajaActual)
            Sql("UPDATE salon SET TckMes = 50 WHERE CodMes = 'M1'")
            v.btnfam1.PerformClick()
            ' Expected totals use a comma as the decimal separator.
            Assert.Equal("2,25", v.TxtTotal.Text)
            v.UltraGrid1.ActiveRow = v.UltraGrid1.Rows(0)
            AlAbrir(Of Frmcomensales)(Sub(f)
                                          f.Num4.PerformClick()
                                          f.BtnAceptar.PerformClick()
                                      End Sub)
            ' Button3 opens Frmcomensales, which is answered with 4, so the line becomes 4 × 2.25
            ' = 9.00.
            v.Button3.PerformClick()
            Assert.Equal(4, CInt(v.UltraGrid1.Rows(0).Cells("PtkCan").Value))
            Assert.Equal("9,00", v.TxtTotal.Text)
            v.UltraGrid1.ActiveRow = v.UltraGrid1.Rows(0)
            ' The keypad's 2 sets the quantity to 2 and keeps the discount: 2 × 2.25 = 4.50.
            v.Num2.PerformClick()
            Assert.Equal("4,50", v.TxtTotal.Text)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub
End Class
