''' <summary>
''' Main window. Each button of TableLayoutPanel1 opens one screen as an MDI child; the panel is
''' hidden while the screen is open and shown again when it closes.
''' </summary>
Public Class MDIParent1
    ''' <summary>
    ''' C_datos is used only by BtnVentas_Click to check and open today's till; Ws only serves the
    ''' till listing.
    ''' </summary>
    Dim C_datos As New Ayuda.Datos
    Dim Ws As New ClassDatos.Service

    ''' <summary>
    ''' Every screen opens through here: setting MdiParent before Show places the form inside this
    ''' window, and the FormClosed handler brings the button panel back. Each child gets the same
    ''' handler, so closing any one child shows the panel even while another is still open.
    ''' </summary>
    Private Sub AbrirPantalla(ByVal frm As Form)
        frm.MdiParent = Me
        AddHandler frm.FormClosed, AddressOf Pantalla_FormClosed
        TableLayoutPanel1.Visible = False
        ' Show is not modal, so AbrirPantalla returns at once while the screen stays open.
        frm.Show()
    End Sub

    Private Sub Pantalla_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        TableLayoutPanel1.Visible = True
    End Sub

    ''' <summary>
    ''' Sales run on today's till. When there is none it is opened here, with its row of change, before
    ''' the sales screen reads it.
    ''' </summary>
    Private Sub BtnVentas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVentas.Click
        Try
            ' A result of 0 is read as no till for today, so a new one is created; otherwise the
            ' existing till is reused and nothing is written.
            If C_datos.GetCajaActual() = 0 Then
                ' The new number is the highest so far plus one; for example, a highest of 57
                ' gives 58.
                Dim num As Integer = C_datos.GetMaxNumCaja() + 1
                C_datos.InsertCaja(num, Now.Date)
                ' Passes 0 with the new number, giving the new till its change row before the
                ' sales screen opens.
                C_datos.AsignarCambio(0, num)
            End If
            Dim frm As New Fprincipal7
            ' A string in the current culture's short date format, not a Date value.
            frm.fechaact = Now.ToShortDateString
            AbrirPantalla(frm)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnControlCajas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnControlCajas.Click
        Try
            ' A new form is built on each click, so nothing carries over from a screen closed
            ' earlier.
            AbrirPantalla(New FrmControlTickets)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnFamilias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFamilias.Click
        Try
            AbrirPantalla(New Familias)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProductos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProductos.Click
        Try
            AbrirPantalla(New ProdFamilias)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnClientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClientes.Click
        Try
            AbrirPantalla(New Clientes.FrmClientesnew)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnTicketsCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTicketsCliente.Click
        Try
            Dim bus As New Ayuda.Buscar
            bus.TipoBusqueda = "CLIENTE"
            ' The search is modal: the code below runs only after the dialog closes, and only when
            ' the user accepted a customer.
            bus.ShowDialog()
            If bus.P_ACEPTAR Then
                Dim frm As New Clientes.FrmTicketsCliente
                ' CInt throws on a non-numeric Cod; the Catch shows the message and no screen
                ' opens.
                frm.Numcli = CInt(bus.Cod)
                frm.Nomcli = bus.Desc
                AbrirPantalla(frm)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnFacturasLav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFacturasLav.Click
        Try
            AbrirPantalla(New Facturacion.FrmFacturasLav)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnFacturas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFacturas.Click
        Try
            AbrirPantalla(New Facturacion.FrmFacturas)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnCompras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCompras.Click
        Try
            AbrirPantalla(New Facturacion.FrmFacturasProv)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnProveedores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProveedores.Click
        Try
            AbrirPantalla(New Proveedores.FrmProveedores)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEmpresa.Click
        Try
            AbrirPantalla(New Empresa.Empresa)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnPresupuestos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPresupuestos.Click
        Try
            AbrirPantalla(New Presupuestos.FrmPresupuestos)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the date range and hands the listing its tills, the range and the company name.
    ''' </summary>
    Private Sub BtnListadoCajas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListadoCajas.Click
        Try
            Dim dlg As New Facturacion.Dialog1
            ' Cancelling the date dialog skips both queries and opens nothing.
            If dlg.ShowDialog() = DialogResult.OK Then
                Dim frm As New Form1
                frm.fecha1 = dlg.fi
                frm.fecha2 = dlg.ff
                ' Both dates are passed as yyyy/MM/dd text, which GetCajas3 compares with CajDat.
                frm.ds = Ws.GetCajas3(Format(dlg.fi, "yyyy/MM/dd"), Format(dlg.ff, "yyyy/MM/dd"))
                ' Uses the first row of table empresa; with no company row this throws, the
                ' message is shown and the listing does not open.
                frm.nomemp = Ws.GetEmpresa().Tables("empresa").Rows(0)("Nombre").ToString
                AbrirPantalla(frm)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnVentasCompras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVentasCompras.Click
        Try
            AbrirPantalla(New FrmVentasCompras)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnImagenes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImagenes.Click
        Try
            AbrirPantalla(New Ayuda.ficheros)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        ' Closing the main window also closes every MDI child still open.
        Me.Close()
    End Sub
End Class
