Imports Xunit

''' <summary>Salón (Salon) y barra (Frmhab): las mesas ocupadas con su ticket y el cobro de una.</summary>
Public Class GestionSalonTests
    Implements IDisposable

    ''' <summary>
    ''' Both seeded lines belong to this till and ticket. Without discount they total 2 × 1.5 + 1 ×
    ''' 3 = 6.00, the amount the screens must show.
    ''' </summary>
    Private Const Caja As Integer = 9201
    Private Const Ticket As Integer = 7
    ''' <summary>
    ''' Holds "table:code" for each filler place OcuparPrimera inserts, so Dispose deletes only
    ''' those rows.
    ''' </summary>
    Private ReadOnly Nuevas As New List(Of String)

    ''' <summary>
    ''' Only ticket lines are seeded, not a tickets row. The charge tests read that row back after
    ''' the charge, with TckPag set to EFECTIVO.
    ''' </summary>
    Public Sub New()
        Limpiar()
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) values (@p0, @p1, 'S1', 2, 1.5, 0, 'CAFE', 10)", Ticket, Caja)
        Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) values (@p0, @p1, 'S2', 1, 3, 0, 'TOSTADA', 10)", Ticket, Caja)
    End Sub

    Private Sub Limpiar()
        Sql("delete from productosticket where PtkCaj = @p0", Caja)
        Sql("delete from tickets where TckCaj = @p0", Caja)
    End Sub

    ''' <summary>Completa la tabla hasta las 15 plazas que pinta la primera página y ocupa la primera.</summary>
    Private Function OcuparPrimera(ByVal tabla As String, ByVal plazas As Func(Of DataTable)) As String
        ' Fills the table up to 15 rows. For example, with 12 rows it inserts Z13, Z14 and Z15;
        ' with 15 or more it inserts nothing. @p0 serves as both CodMes and DesMes.
        For n As Integer = CInt(Sql("select count(*) from " & tabla)) + 1 To 15
            Sql("insert into " & tabla & " (CodMes, DesMes, TckMes, hoja) values (@p0, @p0, 0, 1)", "Z" & n)
            Nuevas.Add(tabla & ":" & "Z" & n)
        Next
        ' The loader is called only after the fillers are in, and the first row it returns gets
        ' ticket 7. The caller later uses the returned code to check that TckMes goes back to 0.
        Dim cod As String = CStr(plazas().Rows(0).Item("CodMes"))
        Sql("update " & tabla & " set TckMes = @p0 where CodMes = @p1", Ticket, cod)
        Return cod
    End Function

    ''' <summary>
    ''' Used with Dialogos.Y: it answers the Cobros window by accepting the charge.
    ''' </summary>
    Private Sub CobrarConAceptar(ByVal c As Cobros)
        c.BtnAceptar.PerformClick()
    End Sub

    <Fact>
    Public Sub SalonMuestraLaMesaOcupadaYLaCobra()
        Dim cod As String = OcuparPrimera("salon", Function() New Ayuda.Datos().GetSalon())
        ' Dialogos is created before the form, so any modal window opened during Show is recorded
        ' in Inesperadas.
        Using dlg As New Dialogos(), f As New Salon With {.Numcaja = Caja}
            f.abiertossalon.Add(CStr(Ticket))
            f.Show()
            Assert.Empty(dlg.Inesperadas)
            Assert.Contains("TICKET " & Ticket, f.Label1.Text)
            Assert.Contains(Format(6.0, "##,##0.00"), f.Label1.Text)
            ' Only the two ticket lines count, not DataGridView's empty new row.
            Assert.Equal(2, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            ' The Cobros answer is queued after Show, so a window opened while loading cannot
            ' consume it. After the charge, the open ticket list must be empty and the label back
            ' to white.
            dlg.Y(Of Cobros)(AddressOf CobrarConAceptar)
            DobleClic(f.DataGridView1)
            Assert.True(dlg.Respondidas)
            Assert.Empty(dlg.Inesperadas)
            Assert.Empty(f.abiertossalon)
            Assert.Equal(Color.White, f.Label1.BackColor)
        End Using
        Assert.Equal("EFECTIVO", CStr(Sql("select TckPag from tickets where TckCaj = @p0 and TckNum = @p1", Caja, Ticket)))
        Assert.Equal(0, CInt(Sql("select TckMes from salon where CodMes = @p0", cod)))
    End Sub

    <Fact>
    Public Sub SalonNoVuelveACobrarLaMesaCobrada()
        ' Only one Cobros answer is queued, so the second double click must open no modal window.
        ' Any window it did open would be closed and recorded in Inesperadas.
        OcuparPrimera("salon", Function() New Ayuda.Datos().GetSalon())
        Using dlg As New Dialogos(), f As New Salon With {.Numcaja = Caja}
            f.Show()
            dlg.Y(Of Cobros)(AddressOf CobrarConAceptar)
            DobleClic(f.DataGridView1)
            DobleClic(f.DataGridView1)
            Assert.True(dlg.Respondidas)
            Assert.Empty(dlg.Inesperadas)
        End Using
    End Sub

    <Fact>
    Public Sub BarraMuestraLaPlazaOcupadaYLaCobra()
        ' The barra test uses the habitaciones table and the first table from GetHabitacion, on
        ' the same till and ticket.
        Dim cod As String = OcuparPrimera("habitaciones", Function() New ClassDatos.Service().GetHabitacion().Tables(0))
        Using dlg As New Dialogos(), f As New Frmhab With {.Numcaja = Caja}
            f.abiertosBarra.Add(CStr(Ticket))
            f.Show()
            Assert.Empty(dlg.Inesperadas)
            Assert.Contains("TICKET " & Ticket, f.Label1.Text)
            Assert.Contains(Format(6.0, "##,##0.00"), f.Label1.Text)
            dlg.Y(Of Cobros)(AddressOf CobrarConAceptar)
            DobleClic(f.DataGridView1)
            Assert.True(dlg.Respondidas)
            Assert.Empty(dlg.Inesperadas)
            Assert.Empty(f.abiertosBarra)
            ' After the charge the barra label turns gold, where the salon label turns white.
            Assert.Equal(Color.Gold, f.Label1.BackColor)
        End Using
        Assert.Equal("EFECTIVO", CStr(Sql("select TckPag from tickets where TckCaj = @p0 and TckNum = @p1", Caja, Ticket)))
        Assert.Equal(0, CInt(Sql("select TckMes from habitaciones where CodMes = @p0", cod)))
    End Sub

    <Fact>
    Public Sub BarraNoVuelveACobrarLaPlazaCobrada()
        OcuparPrimera("habitaciones", Function() New ClassDatos.Service().GetHabitacion().Tables(0))
        Using dlg As New Dialogos(), f As New Frmhab With {.Numcaja = Caja}
            f.Show()
            dlg.Y(Of Cobros)(AddressOf CobrarConAceptar)
            DobleClic(f.DataGridView1)
            DobleClic(f.DataGridView1)
            Assert.True(dlg.Respondidas)
            Assert.Empty(dlg.Inesperadas)
        End Using
    End Sub

    ''' <summary>La tostada con la mitad de descuento: salón y barra muestran y cobran 4,50, no 6,00.</summary>
    <Fact>
    Public Sub SalonYBarraCobranLaLineaConSuDescuento()
        ' With half off the toast, the ticket comes to 2 × 1.5 + 3 × 0.5 = 4.50.
        Sql("update productosticket set PtkDto = 50 where PtkCaj = @p0 and PtkPro = 'S2'", Caja)
        Dim cobrado As New List(Of Decimal)
        OcuparPrimera("salon", Function() New Ayuda.Datos().GetSalon())
        OcuparPrimera("habitaciones", Function() New ClassDatos.Service().GetHabitacion().Tables(0))
        ' Both screens are open at once on the same till and ticket, and each shows the discounted
        ' total.
        Using dlg As New Dialogos(), s As New Salon With {.Numcaja = Caja}, h As New Frmhab With {.Numcaja = Caja}
            s.Show()
            h.Show()
            Assert.Contains(Format(4.5, "##,##0.00"), s.Label1.Text)
            Assert.Contains(Format(4.5, "##,##0.00"), h.Label1.Text)
            ' Each answer is queued just before its double click. It records TotalTicket and
            ' closes Cobros without pressing BtnAceptar, so the second screen can still be tested.
            dlg.Y(Of Cobros)(Sub(c)
                                 cobrado.Add(c.TotalTicket)
                                 c.Close()
                             End Sub)
            DobleClic(s.DataGridView1)
            dlg.Y(Of Cobros)(Sub(c)
                                 cobrado.Add(c.TotalTicket)
                                 c.Close()
                             End Sub)
            DobleClic(h.DataGridView1)
            Assert.Empty(dlg.Inesperadas)
        End Using
        ' Both screens must hand Cobros the same 4.5.
        Assert.Equal({4.5D, 4.5D}, cobrado)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletes the ticket rows first, then each filler place recorded in Nuevas, splitting the
        ' table from the code.
        Limpiar()
        For Each n As String In Nuevas
            Sql("delete from " & n.Split(":"c)(0) & " where CodMes = @p0", n.Split(":"c)(1))
        Next
        ' Any place still holding ticket 7, in either table, is freed, which covers tests that
        ' never charged.
        Sql("update salon set TckMes = 0 where TckMes = @p0", Ticket)
        Sql("update habitaciones set TckMes = 0 where TckMes = @p0", Ticket)
    End Sub
End Class
