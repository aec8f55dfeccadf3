Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid
Imports Xunit

''' <summary>
''' Edits in the grids on screen (the DataGridView the grid shows), ended as the user ends them: the
''' focus going to a button, Enter, a click on another row; and a query run again over the rows shown.
''' </summary>
Public Class GridEdicion

    Private Shared Function Vista(ByVal grid As UltraGrid) As DataGridView
        Return CType(grid.Controls(0), DataGridView)
    End Function

    ''' <summary>Ends the edit of the grid on screen with Enter.</summary>
    Private Shared Sub Intro(ByVal rejilla As DataGridView)
        GetType(Control).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(rejilla, {Keys.Enter})
        Application.DoEvents()
    End Sub

    ''' <summary>Types into the cell being edited and presses Enter.</summary>
    Private Shared Sub Teclear(ByVal rejilla As DataGridView, ByVal texto As String)
        Application.DoEvents()
        rejilla.EditingControl.Text = texto
        Intro(rejilla)
    End Sub

    ''' <summary>
    ''' A product button takes the focus from the new line being typed; the code and the barcode typed
    ''' next each add their line. After a charge the sales screen closes and the main window stays.
    ''' </summary>
    <Fact>
    Public Sub CodigosTecleadosTrasUnBotonYSalirTrasCobrar()
        DatosVenta()
        Dim mdi As MDIParent1 = Nothing
        Dim v As Fprincipal7 = AbrirVentas(mdi)
        Try
            Dim rejilla As DataGridView = Vista(v.UltraGrid1)
            Application.DoEvents()
            v.BtnProd1.Focus()
            v.BtnProd1.PerformClick()
            Teclear(rejilla, "103")
            Teclear(rejilla, "8400000000004")
            Assert.Equal({"101", "103", "104"}, v.UltraGrid1.Rows.Select(Function(r) CStr(r.Cells("PtkPro").Value)).ToArray())
            Assert.Equal("4,50", v.TxtTotal.Text)
            v.UltraGrid1.ActiveRow = v.UltraGrid1.Rows(2)
            v.BtnNuevo.PerformClick()
            Application.DoEvents()
            v.BtnSalir.PerformClick()
            Application.DoEvents()
            Assert.True(v.IsDisposed)
            Assert.False(mdi.IsDisposed)
            Assert.Empty(Mensajes)
        Finally
            Cerrar(mdi)
        End Try
    End Sub

    ''' <summary>
    ''' Familias: a description edited and ended with Enter shows; a click on another row makes it
    ''' the active row, and Eliminar deletes that one.
    ''' </summary>
    <Fact>
    Public Sub FamiliaEditadaConIntroYOtraFilaEliminada()
        Sql("delete from familias where CodFam in ('TGA', 'TGB')")
        Sql("insert into familias (CodFam, DesFam, ImgFam, hoja, plato) values ('TGA', 'FAMILIA A', '', 911, 'BEBIDA'), ('TGB', 'FAMILIA B', '', 912, 'BEBIDA')")
        Using f As New Familias
            f.Show()
            Application.DoEvents()
            Dim rejilla As DataGridView = Vista(f.UltraGrid1)
            Dim a As Integer = FilaDe(f.UltraGrid1, "CodFam", "TGA").Index
            Dim b As Integer = FilaDe(f.UltraGrid1, "CodFam", "TGB").Index
            Dim des As Integer = rejilla.Columns("DesFam").Index
            rejilla.Focus()
            rejilla.CurrentCell = rejilla(des, a)
            rejilla.BeginEdit(True)
            Teclear(rejilla, "FAMILIA EDITADA")
            Assert.Equal("FAMILIA EDITADA", rejilla(des, a).FormattedValue)
            rejilla.CurrentCell = rejilla(0, b)
            Assert.Equal("TGB", f.UltraGrid1.ActiveRow.Cells("CodFam").Value)
            f.PrintToolStripButton.PerformClick()
            Using dlg As New Dialogos(Sub(m) m.DialogResult = DialogResult.Yes)
                f.ToolStripButton1.PerformClick()
                Assert.True(dlg.Respondidas)
            End Using
        End Using
        Assert.Equal("FAMILIA EDITADA", CStr(Sql("select DesFam from familias where CodFam = 'TGA'")))
        Assert.Equal(0L, CLng(Sql("select count(*) from familias where CodFam = 'TGB'")))
    End Sub

    ''' <summary>
    ''' Control de cajas y tickets: with a till's tickets shown, Consultar for another range shows
    ''' the tills of that range.
    ''' </summary>
    <Fact>
    Public Sub ConsultarOtraVezConLosTicketsDeUnaCajaALaVista()
        Dim dia As New Date(2001, 5, 1)
        Sql("delete from productosticket where PtkCaj in (9411, 9412)")
        Sql("delete from tickets where TckCaj in (9411, 9412)")
        Sql("delete from cajas where CajNum in (9411, 9412)")
        Sql("delete from productos where CodPro = '99411'")
        Sql("insert into productos (CodPro, DesPro, PreCom, PrePro, FamPro) values ('99411', 'MENU', 4, 10, '')")
        For Each c As Integer In {9411, 9412}
            Dim d As Date = dia.AddDays(c - 9411)
            Sql("insert into cajas (CajNum, CajDat, CajCer) values (@p0, @p1, 0)", c, d)
            Sql("insert into tickets (TckNum, TckCaj, TckPag, TckFac, Fecha, cliente, NumCon, Anyo) values (1, @p0, 'EFECTIVO', 0, @p1, 0, 1, '01')", c, d.AddHours(10))
            Sql("insert into productosticket (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva) values (1, @p0, '99411', 1, 10, 0, 'MENU', 10)", c)
        Next
        Dim fallos As New List(Of Exception)
        Dim anotar As Threading.ThreadExceptionEventHandler = Sub(o, e) fallos.Add(e.Exception)
        AddHandler Application.ThreadException, anotar
        Using f As New FrmControlTickets, dlg As New Dialogos()
            f.Show()
            f.dtini.Value = dia
            f.dtfin.Value = dia
            f.AbrirToolStripButton.PerformClick()
            f.UltraGrid1.ActiveRow = FilaDe(f.UltraGrid1, "CajNum", 9411)
            Application.DoEvents()
            f.dtfin.Value = dia.AddDays(1)
            f.AbrirToolStripButton.PerformClick()
            Application.DoEvents()
            RemoveHandler Application.ThreadException, anotar
            Assert.Empty(fallos)
            Assert.Empty(dlg.Inesperadas)
            Assert.Equal({9411, 9412}, f.UltraGrid1.Rows.Select(Function(r) CInt(r.Cells("CajNum").Value)).ToArray())
        End Using
    End Sub
End Class
