Imports Xunit
Imports Clientes

Public Class FrmTicketsClienteTests

    ' Customer 7 has tickets 1 (2 × 1,10) and 2 (1 × 12,10) of till 900; ticket 3 belongs to another customer.
    Private Function Abrir() As FrmTicketsCliente
        Sql("delete from cliente where CliNum = 7")
        Sql("insert into cliente (CliNum, CliNom, CliLoc) values (7, 'ANA PÉREZ', 'SORIA')")
        Sql("delete from productos where CodPro in ('98601', '98602')")
        Sql("insert into productos (CodPro, DesPro, PrePro, IvaPro) values ('98601', 'PAN', 1.10, 10), ('98602', 'VINO', 12.10, 21)")
        ' Also removes till 900 tickets of other clients, so numbers 1–3 are free for the rows
        ' below.
        Sql("delete from tickets where cliente = 7 or TckCaj = 900")
        Sql("delete from productosticket where PtkCaj = 900")
        Sql("insert into tickets (TckNum, TckCaj, cliente, Fecha, NumCon, Anyo) values " &
            "(1, 900, 7, '2024-05-02', 1, '24'), (2, 900, 7, '2024-05-03', 2, '24'), (3, 900, 8, '2024-05-03', 3, '24')")
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto) values " &
            "(1, 900, '98601', 2, 1.10, 0), (2, 900, '98602', 1, 12.10, 0), (3, 900, '98601', 1, 1.10, 0)")
        Dim f As New FrmTicketsCliente With {.Numcli = 7, .Nomcli = "ANA PÉREZ"}
        f.Show()
        Return f
    End Function

    Private Function Filas(ByVal f As FrmTicketsCliente) As List(Of DataGridViewRow)
        ' The grid's empty new-row placeholder is left out.
        Return f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
    End Function

    Private Function Tickets(ByVal f As FrmTicketsCliente) As Integer()
        Return Filas(f).Select(Function(r) CInt(r.Cells("TckNum").Value)).ToArray()
    End Function

    Private Sub Seleccionar(ByVal f As FrmTicketsCliente, ByVal ParamArray tck() As Integer)
        Dim elegidas = Filas(f).Where(Function(r) tck.Contains(CInt(r.Cells("TckNum").Value))).ToList()
        ' Setting CurrentCell can change the selection, so the selection is cleared after it and
        ' rebuilt from the chosen rows only.
        f.DataGridView1.CurrentCell = elegidas.Last().Cells("TckNum")
        f.DataGridView1.ClearSelection()
        elegidas.ForEach(Sub(r) r.Selected = True)
    End Sub

    <Fact>
    Public Sub ListaLosTicketsDelClienteConSuTotalYConsultarLosVuelveALeer()
        Dim f = Abrir()
        ' Ticket 3 belongs to client 8, so it is not listed.
        Assert.Equal({1, 2}, Tickets(f))
        ' Ticket 1 is 2 × 1.10 = 2.20 and ticket 2 is 12.10, making 14.30. Format "n" matches the
        ' culture the form uses.
        Assert.Equal(Format(14.3, "n"), f.TextBox1.Text)

        Sql("insert into tickets (TckNum, TckCaj, cliente, Fecha, NumCon, Anyo) values (4, 900, 7, '2024-05-04', 4, '24')")
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto) values (4, 900, '98601', 3, 1.10, 0)")
        ' After ticket 4 is added, Consultar reads again and the total rises by 3 × 1.10 to 17.60.
        f.AbrirToolStripButton.PerformClick()

        Assert.Equal({1, 2, 4}, Tickets(f))
        Assert.Equal(Format(17.6, "n"), f.TextBox1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub DesasignarQuitaElTicketActualDelCliente()
        Dim f = Abrir()
        Seleccionar(f, 2)
        ' Guardar asks once and the answer is Yes. Client 7 is then removed from ticket 2 only.
        Dim vistos = ConDialogos(Sub() f.GuardarToolStripButton.PerformClick())

        Assert.Equal(1, vistos.Count)
        ' A ticket with no client keeps 0 in cliente.
        Assert.Equal(0, CInt(Sql("select cliente from tickets where TckNum = 2 and TckCaj = 900")))
        Assert.Equal(7, CInt(Sql("select cliente from tickets where TckNum = 1 and TckCaj = 900")))
        Assert.Equal({1}, Tickets(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub FacturarLosSeleccionadosGuardaLaFacturaConSuFechaYSerieYMuestraElInforme()
        Dim f = Abrir()
        ' 1 January of this year, or tomorrow when today is 1 January. Either way the date differs
        ' from today, so the assert proves the chosen date is saved.
        Dim fecha = If(Today.DayOfYear = 1, Today.AddDays(1), New Date(Today.Year, 1, 1))
        Sql("delete from productosfacturalav where PFaNum in (select FacNum from facturaslav where FacCli = 7)")
        Sql("delete from facturaslav where FacCli = 7")
        ' RE 0,50 is a rate of 0 once rounded: its invoices go to series "B".
        f.CmbIVA.SelectedIndex = f.CmbIVA.FindStringExact(Format(0.5, "0.00"))
        f.UltraCalendarCombo1.Value = fecha
        Dim numfac = CInt(f.TxtNumfac.Text)
        Seleccionar(f, 1, 2)

        Dim vistos = ConDialogos(Sub() f.ImprimirToolStripButton.PerformClick())

        Assert.Empty(vistos)
        ' The invoice carries the calendar's date, series B, and the number the form showed before
        ' invoicing.
        Assert.Equal(fecha, CDate(Sql("select FacDat from facturaslav where FacCli = 7 and FacSer = 'B' and FacNum = @p0", numfac)))
        Assert.Equal(2L, CLng(Sql("select count(*) from productosfacturalav where PFaNum = @p0 and PFaSer = 'B' and PFaCod in ('98601', '98602')", numfac)))
        ' Both invoiced tickets leave client 7.
        Assert.Equal(0L, CLng(Sql("select count(*) from tickets where cliente = 7")))
        Dim rep = Application.OpenForms.OfType(Of FormRep).Single()
        Dim informe = DirectCast(rep.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Assert.EndsWith("CRFacturaAgrupadaNEW.rpt", informe.FileName)
        ' The report is the grouped-invoice file, and its data is the invoice just saved.
        Assert.Equal(numfac, CInt(informe.DataSource.Tables("facturaslav").Rows(0)("FacNum")))
        rep.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub ConUnPrimerTipoCeroElNumeroEsElSiguienteDeLaSerieB()
        ' The invoices' year is the two-digit year.
        Dim ano = Today.Year.ToString.Substring(2)
        Sql("delete from facturaslav where FacCli = 7")
        ' An F invoice numbered 500 would make a number taken from series F come out as 501.
        Sql("insert into facturaslav (FacSer, FacAno, FacNum, FacCli) values ('F', @p0, 500, 7)", ano)
        Dim siguienteB = CInt(Sql("select coalesce(max(FacNum), 0) + 1 from facturaslav where FacSer = 'B' and FacAno = @p0", ano))
        ' Sets iva row Id 4 to 0 so the form's first rate is zero. The Finally block puts 5.2 back
        ' and removes the test's invoices.
        Sql("update iva set Valor = 0 where Id = 4")
        Try
            Dim f = Abrir()
            Assert.Equal(Format(0, "0.00"), f.CmbIVA.Text)
            ' With a zero rate, the proposed number is the next one in series B.
            Assert.Equal(siguienteB, CInt(f.TxtNumfac.Text))
            Seleccionar(f, 1)
            Assert.Empty(ConDialogos(Sub() f.ImprimirToolStripButton.PerformClick()))
            Application.OpenForms.OfType(Of FormRep).Single().Close()
            Assert.Equal(1L, CLng(Sql("select count(*) from facturaslav where FacCli = 7 and FacSer = 'B' and FacNum = @p0", siguienteB)))
            f.Close()
        Finally
            Sql("update iva set Valor = 5.2 where Id = 4")
            Sql("delete from productosfacturalav where PFaNum in (select FacNum from facturaslav where FacCli = 7)")
            Sql("delete from facturaslav where FacCli = 7")
        End Try
    End Sub

    <Fact>
    Public Sub FacturarQuitaDeLaListaLosTicketsFacturadosYPasaAlNumeroSiguiente()
        Dim f = Abrir()
        Dim numfac = CInt(f.TxtNumfac.Text)
        Seleccionar(f, 1)

        Assert.Empty(ConDialogos(Sub() f.ImprimirToolStripButton.PerformClick()))
        Application.OpenForms.OfType(Of FormRep).Single().Close()

        Assert.Equal({2}, Tickets(f))
        ' Invoiced tickets leave the list, and the proposed number moves on by one.
        Assert.Equal(numfac + 1, CInt(f.TxtNumfac.Text))
        f.Close()
    End Sub

    <Fact>
    Public Sub FacturarSinTicketsSeleccionadosNoFacturaNiDesasignaNada()
        Dim f = Abrir()
        Dim facturas = CLng(Sql("select count(*) from facturaslav"))
        ' Nothing is selected, so Imprimir must neither invoice, nor release tickets, nor open a
        ' report.
        f.DataGridView1.ClearSelection()

        Assert.Empty(ConDialogos(Sub() f.ImprimirToolStripButton.PerformClick()))
        Assert.Equal(facturas, CLng(Sql("select count(*) from facturaslav")))
        Assert.Equal(2L, CLng(Sql("select count(*) from tickets where cliente = 7")))
        Assert.Empty(Application.OpenForms.OfType(Of FormRep))
        f.Close()
    End Sub

End Class
