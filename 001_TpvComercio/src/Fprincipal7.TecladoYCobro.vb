' Runs the till screen's keypad, sale charging, ticket cancelling, cash float in and out, and till
' closing. A sale's lines sit in dt3, the first table of the DataSet behind bs. Charging opens a
' payment dialog, then NuevoTicket saves the header and lines, the ticket may be printed, actstock
' adjusts stock from the saved lines, and finAccionesCobro moves to the next ticket and frees any
' table or room. FormaP, dt3, NumCajaActual, TxtNumTicket and TxtTotal are shared by these steps,
' and FormaP must be set before NuevoTicket reads it. Most handlers end with
' btnActivateCellwithCode_Click, which puts the cursor back in the grid's new-row product cell.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data
Imports System.Windows.Forms
Imports System.IO.Ports
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Partial Public Class Fprincipal7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Joins the first IndexNum digits in Cant as text and parses the result, also leaving it in
    ''' valoreventual. For example, Cant holding 1, 2, 5 with IndexNum 3 gives "125" and so 125.
    ''' With IndexNum 0 the string stays empty and CInt throws.
    ''' </summary>
    Private Function SetEntregaParcial() As Integer
        Dim i As Integer
        Dim cadena As String = ""
        valoreventual = 0
        For i = 0 To IndexNum - 1
            cadena = cadena & Cant(i)
        Next
        valoreventual = CInt(cadena)
        Return valoreventual
    End Function

    ''' <summary>
    ''' CantidadesNum must update Cant and IndexNum before SetEntregaParcial reads them back into a
    ''' single number.
    ''' </summary>
    Private Function newteclado(ByVal val As Integer) As Integer
        CantidadesNum(val)
        Dim resultado As Integer = SetEntregaParcial()
        Return resultado
    End Function

    Private Sub Num0_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The digit buttons 1 to 9 and Button23 each pass their digit to Cantidad. An exception is
    ''' shown in a message box instead of escaping the click event.
    ''' </summary>
    Private Sub Num1_Click(sender As Object, e As EventArgs) Handles Num1.Click
        Try
            Cantidad(1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num2_Click(sender As Object, e As EventArgs) Handles Num2.Click
        Try
            Cantidad(2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num3_Click(sender As Object, e As EventArgs) Handles Num3.Click
        Try
            Cantidad(3)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num4_Click(sender As Object, e As EventArgs) Handles Num4.Click
        Try
            Cantidad(4)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num5_Click(sender As Object, e As EventArgs) Handles Num5.Click
        Try
            Cantidad(5)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num6_Click(sender As Object, e As EventArgs) Handles Num6.Click
        Try
            Cantidad(6)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num7_Click(sender As Object, e As EventArgs) Handles Num7.Click
        Try
            Cantidad(7)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num8_Click(sender As Object, e As EventArgs) Handles Num8.Click
        Try
            Cantidad(8)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num9_Click(sender As Object, e As EventArgs) Handles Num9.Click
        Try
            Cantidad(9)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Button23 supplies the digit 0 to Cantidad.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Try
            Cantidad(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Subirfila()
        Dim fila As Integer
        If Not UltraGrid1.Rows(0).Cells("PtkPro").Value Is Nothing Then
            fila = UltraGrid1.ActiveRow.Index
            If fila >= 1 Then
            End If
        End If
    End Sub

    Private Sub Bajarfila()
        Dim fila As Integer
        If Not UltraGrid1.Rows(0).Cells("PtkPro").Value Is Nothing Then
            fila = UltraGrid1.ActiveRow.Index
            If fila < UltraGrid1.Rows.Count - 2 Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the current sale. If the ticket number already exists for this till, only its lines
    ''' are inserted, and the payment form is updated only when it is not cash. Otherwise the header
    ''' is inserted with FormaP first, then the lines. Afterwards the lines and the total are
    ''' cleared locally.
    ''' </summary>
    Private Sub NuevoTicket()
        Dim ds As New DataSet
        ds = bs.DataSource
        ' With False, bound controls reread their items without treating the schema as changed.
        bs.ResetBindings(False)
        dt3 = ds.Tables(0)
        ' CInt throws if TxtNumTicket does not hold a number, so no row is written.
        If C_datos.ExistTicket(CInt(TxtNumTicket.Text), NumCajaActual) >= 1 Then
            C_datos.InsertarProductosTicket(dt3)
            If Not FormaP = "EFECTIVO" Then Ws.ActFormaPago(CInt(TxtNumTicket.Text), NumCajaActual, FormaP)
        Else
            C_datos.InsertarTicket(CInt(TxtNumTicket.Text), NumCajaActual, FormaP)
            C_datos.InsertarProductosTicket(dt3)
        End If
        dt3.Clear()
        TxtTotal.Text = Format(0.0, cadnum)
    End Sub

    ''' <summary>
    ''' Deletes the ticket's stored lines. If the number on screen is in the open-ticket list, it is
    ''' removed and the last ticket number is reloaded. The grid and total are then reset. The
    ''' open-list check reads TxtNumTicket, which matches NumT when called from BtnAnular_Click.
    ''' </summary>
    Private Sub Anular(ByVal NumT As Integer, ByVal NUmC As Integer)
        C_datos.EliminarProdTicket(NumT, NUmC)
        If ObtenerEnAbiertos(TxtNumTicket.Text) Then
            QuitarDeAbiertos(CStr(NumT))
            ObtenerNumeroUltimoTicket(NumCajaActual)
        Else
        End If
        Inicializar1Grid()
        TxtTotal.Text = Format(0.0, "##,##0.00")
    End Sub

    Public Sub BtnAnular_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Try
            Anular(CInt(TxtNumTicket.Text), NumCajaActual)
            btnActivateCellwithCode_Click()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the highest till number. If the lookup throws, it shows the message and returns 0,
    ''' the Integer default.
    ''' </summary>
    Private Function ObtenerNumCaja() As Integer
        Dim resultado As Integer
        Try
            Dim num As Integer = C_datos.GetMaxNumCaja()
            resultado = num
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return resultado
    End Function

    ''' <summary>
    ''' Creates the next till number from the current maximum and returns it; for example, a maximum
    ''' of 41 inserts and returns 42. resultado is set only after the insert succeeds, so any
    ''' failure returns 0.
    ''' </summary>
    Private Function InsertarCaja(ByVal fecha As Date) As Integer
        Dim resultado As Integer
        Try
            Dim num As Integer = C_datos.GetMaxNumCaja()
            C_datos.InsertCaja(num + 1, fecha)
            resultado = num + 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return resultado
    End Function

    ''' <summary>
    ''' The drawer check does not depend on whether the payment dialog was confirmed. The drawer
    ''' opens only when the config has exactly one table and its opencajon value is 1. A config
    ''' table with no rows throws and lands in the message box.
    ''' </summary>
    Private Sub BtnCobrar_Click(sender As Object, e As EventArgs) Handles BtnCobrar.Click
        Dim ds As DataSet
        Dim cajon As String
        Try
            ProcCobrarTicket()
            ds = Ws.GetConfig()
            If ds.Tables.Count = 1 Then
                cajon = CStr(ds.Tables(0).Rows(0)("opencajon"))
                If CDbl(cajon) = 1 Then aperturacajonraw()
            End If
            btnActivateCellwithCode_Click()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the grid has rows. It passes the total parsed from TxtTotal, the till, the
    ''' lines and the ticket number to the Cobros dialog. If confirmed, the ticket is saved, printed
    ''' if the dialog asked for it, stock is updated, and the sale is closed. If cancelled, IniFila
    ''' refocuses the grid.
    ''' </summary>
    Private Sub ProcCobrarTicket()
        Dim numcli As Integer
        Dim frm As New Cobros
        numcli = 0
        Dim filas As Integer
        Dim numfac As Integer = 0
        filas = UltraGrid1.Rows.Count
        Dim imp As Ayuda.Imprimir
        If filas > 0 Then
            frm.TotalTicket = CDbl(TxtTotal.Text)
            frm.Numcaja = NumCajaActual
            frm.DtPt = dt3
            frm.Numt = TxtNumTicket.Text
            frm.ShowDialog()
            If frm.ret Then
                FormaP = frm.FPago
                ' NuevoTicket must run before actstock, because actstock reads the saved lines
                ' from storage. TxtNumTicket stays unchanged until finAccionesCobro, so printing
                ' and stock both use this ticket number.
                NuevoTicket()
                If frm.ImprimirTicket Then
                    imp = New Ayuda.Imprimir
                    numcli = frm.numcli
                    ' A print error is caught here so that stock and ticket closing still run
                    ' after a printer failure.
                    Try
                        imp.ImprimirTicketTinUSB(21, CInt(TxtNumTicket.Text), Now, NumCajaActual, frm.entrega, frm.NumCopias, numcli, numfac, TxtNumMesa.Text, LbMesas.Text)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                actstock(CStr(NumCajaActual), TxtNumTicket.Text)
                finAccionesCobro()
            Else
                IniFila()
            End If
        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Follows the same steps as ProcCobrarTicket with the CobrosFac2 dialog and a given client
    ''' number. It always prints one copy, with the ticket total as the amount handed over. Printing
    ''' is not wrapped here, so a print exception skips the stock and closing steps and reaches the
    ''' caller.
    ''' </summary>
    Private Sub ProcCobrarFactura2(ByVal NUMCLI As Integer)
        Dim frm As New CobrosFac2
        Dim filas As Integer = UltraGrid1.Rows.Count
        Dim imp As Ayuda.Imprimir
        If filas > 0 Then
            UltraGrid1.ActiveCell = UltraGrid1.Rows(filas - 1).Cells("PtkPro")
            frm.TotalTicket = CDbl(TxtTotal.Text)
            frm.DtPt = dt3
            frm.Numt = TxtNumTicket.Text
            frm.NumTicket = CInt(TxtNumTicket.Text)
            frm.NumCaja = NumCajaActual
            frm.ShowDialog()
            If frm.ret Then
                FormaP = frm.FPago
                NuevoTicket()
                imp = New Ayuda.Imprimir
                imp.ImprimirTicketTinUSB(21, CInt(TxtNumTicket.Text), Now, NumCajaActual, CDec(frm.TotalTicket), 1, NUMCLI, 0, TxtNumMesa.Text, LbMesas.Text)
                actstock(CStr(NumCajaActual), TxtNumTicket.Text)
                finAccionesCobro()
            Else
                IniFila()
            End If
        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Charges in cash without showing the Cobros dialog. The dialog object is filled but never
    ''' opened, so entrega and NumCopias are whatever it holds without being shown. Printing follows
    ''' the form-level ImprimirTicket flag, and "S" replaces the table number.
    ''' </summary>
    Private Sub ProcCobroRapidoTicket()
        Dim numcli As Integer
        Dim frm As New Cobros
        numcli = 0
        Dim filas As Integer
        Dim numfac As Integer = 0
        filas = UltraGrid1.Rows.Count
        Dim imp As Ayuda.Imprimir
        If filas > 0 Then
            frm.TotalTicket = CDbl(TxtTotal.Text)
            frm.Numcaja = NumCajaActual
            frm.DtPt = dt3
            frm.Numt = TxtNumTicket.Text
            ' Setting cash here makes a new header record EFECTIVO and skips ActFormaPago for an
            ' existing ticket.
            FormaP = "EFECTIVO"
            NuevoTicket()
            If ImprimirTicket Then
                imp = New Ayuda.Imprimir
                numcli = 0
                Try
                    imp.ImprimirTicketTinUSB(10, CInt(TxtNumTicket.Text), Now, NumCajaActual, frm.entrega, frm.NumCopias, numcli, numfac, "S", LbMesas.Text)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            actstock(CStr(NumCajaActual), TxtNumTicket.Text)
            finAccionesCobro()
        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the saved lines of ticket Nt on till Nc. Any failure of that read shows the
    ''' duplicate-products message and leaves stock untouched, while the sale stays recorded. Each
    ''' line with both a product code and a quantity calls ActStockProducto, and lines missing
    ''' either are skipped. CInt uses banker's rounding, so a quantity of 2.5 is sent as 2.
    ''' </summary>
    Private Sub actstock(ByVal Nc As String, ByVal Nt As String)
        Dim datos As New Ayuda.Datos
        Dim ds As ClassDatos.DsControlTickets
        Dim tabla As DataTable
        Try
            ds = datos.GetProdTicket(CInt(Nc), CInt(Nt))
        Catch ex As Exception
            MsgBox("Hay productos duplicados. Se ha registrado la venta pero no se puede actualizar el stock")
            Exit Sub
        End Try
        tabla = ds.Tables("productosticket")
        For i As Integer = 0 To tabla.Rows.Count - 1
            If tabla.Rows(i)("ptkpro").ToString <> "" Then
                If tabla.Rows(i)("ptkcan").ToString <> "" Then
                    Ws.ActStockProducto(CStr(tabla.Rows(i)("ptkpro")), CInt(tabla.Rows(i)("ptkcan")))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' A ticket from the open list is removed from it and the last number is reloaded; otherwise
    ''' the next ticket is created for the till. A table or room code that is neither empty nor "0"
    ''' picks its store by first letter: "M" goes to C_datos and "B" goes to Ws, and both are given
    ''' ticket 0. The empty check comes first so that Substring(0, 1) always has a character.
    ''' </summary>
    Private Sub finAccionesCobro()
        If ObtenerEnAbiertos(TxtNumTicket.Text) Then
            QuitarDeAbiertos(TxtNumTicket.Text)
            ObtenerNumeroUltimoTicket(NumCajaActual)
        Else
            InsertarTicketSiguiente(NumCajaActual)
        End If
        If Not CodMesaActual = "" And Not CodMesaActual = "0" Then
            If CodMesaActual.Substring(0, 1) = "M" Then C_datos.AsignarTicketMesa(0, CodMesaActual)
            If CodMesaActual.Substring(0, 1) = "B" Then Ws.AsignarTickethabitacion(0, CodMesaActual)
            VerNumMesa(0, "")
        End If
        VerNumMesa(0, "")
        vaciarGrid()
        TxtTotal.Text = Format(0, "##,##0.00")
    End Sub

    ''' <summary>
    ''' The literal "0.00" is replaced straight after by finAccionesCobro's formatted zero.
    ''' </summary>
    Private Sub vaciarGrid()
        dt3.Clear()
        TxtTotal.Text = "0.00"
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs)
        Try
            Dim frm As New Tickets
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the active line without a prompt, since Delete(False) suppresses the confirmation.
    ''' If lines remain, the first row becomes active; otherwise the grid is reinitialised. The
    ''' total is recalculated either way. With no active row the call throws and is reported.
    ''' </summary>
    Private Sub BtnBorrar_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim filas As Integer
        Try
            If UltraGrid1.Rows.Count > 0 Then
                If Not UltraGrid1.Rows(0).Cells("PtkPro").Value Is Nothing Then
                    UltraGrid1.ActiveRow.Delete(False)
                    filas = dt3.Rows.Count
                    If filas >= 1 Then
                        UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
                        UltraGrid1.Focus()
                    Else
                        Inicializar1Grid()
                    End If
                    CalculoTotalTicket()
                End If
            End If
            btnActivateCellwithCode_Click()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnNuevo_Click(sender As Object, e As EventArgs) Handles BtnNuevo.Click
        Try
            ProcCobroRapidoTicket()
            btnActivateCellwithCode_Click()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' GetChanges returns Nothing when nothing changed, so only edited rows are sent. AcceptChanges
    ''' then stops the same edits from being sent again. If the save throws, the changes stay
    ''' pending.
    ''' </summary>
    Private Sub ActualizarPrdTicket()
        Dim cambios As DataSet
        Dim ds As New DataSet
        cambios = New DataSet
        ds = bs.DataSource
        cambios = ds.GetChanges()
        If Not cambios Is Nothing Then
            Ws.SaveProductosTicket(cambios)
            ds.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Loads the ticket's lines and total before showing its number.
    ''' </summary>
    Private Sub CambiarTicket(ByVal L_Numt As Integer)
        ConsultaTicket(L_Numt, NumCajaActual)
        CalculoTotalTicket()
        TxtNumTicket.Text = CStr(L_Numt)
    End Sub

    Private Sub CambiarAbiertos(ByVal Numt As Integer, ByVal ubicacion As String)
        CambiarTicket(Numt)
        ValorEtMesas(ubicacion)
        IniFila()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens Cambio in "PONER" mode with the stored float. On confirmation TotalCambio takes the
    ''' accumulated value, which is saved only when frm.a is not zero. Commas become dots before
    ''' saving, so "150,50" is stored as "150.50".
    ''' </summary>
    Private Sub Btncambio_Click(sender As Object, e As EventArgs) Handles Btncambio.Click
        Dim frm As New Cambio
        Dim cam As String
        Dim camc As String
        Try
            frm.CambioActual = C_datos.GetCambio(NumCajaActual)
            frm.p_accion = "PONER"
            frm.ShowDialog()
            If frm.ret = True Then
                Me.TotalCambio = frm.Acumulado
                If Not frm.a = 0 Then
                    cam = CStr(Me.TotalCambio)
                    camc = cam.Replace(",", ".")
                    C_datos.ModificarCambio(camc, NumCajaActual)
                Else
                End If
            End If
            btnActivateCellwithCode_Click()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnAbrirSal()
        IniImagenesFamilia()
        IniEtiquetasFamilia()
        IniImagenesProductosFamilia()
        IniEtiquetasProductosFamilia()
        Salon()
    End Sub

    Private Sub AbrirHab() 'PARA ABRIR HABITACIONES
        IniImagenesFamilia()
        IniEtiquetasFamilia()
        IniImagenesProductosFamilia()
        IniEtiquetasProductosFamilia()
        Habitacion()
    End Sub

    ''' <summary>
    ''' Frmhab receives the open-ticket list and may change it. The list is copied back after the
    ''' dialog closes.
    ''' </summary>
    Private Sub VerHab()
        Dim frm As New Frmhab

        frm.abiertosBarra = Me.abiertos

        frm.Numcaja = Me.NumCajaActual
        frm.ShowDialog()

        Me.abiertos = frm.abiertosBarra
    End Sub

    Private Sub BtnRetirarCambio_Click(sender As Object, e As EventArgs) Handles BtnRetirarCambio.Click
        Try
            ProcRetirada()
            btnActivateCellwithCode_Click()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works like Btncambio_Click in "SACAR" mode, starting from the stored withdrawal total. It
    ''' saves only when SalidaActual is not zero. TotalCambio is turned into text implicitly, using
    ''' the current culture's decimal separator.
    ''' </summary>
    Private Sub ProcRetirada()
        Dim frm As New Cambio
        frm.Acumulado = C_datos.GetRetirada(NumCajaActual)
        frm.p_accion = "SACAR"
        frm.ShowDialog()

        If frm.ret = True Then
            Me.TotalCambio = frm.Acumulado
            If Not frm.SalidaActual = 0 Then
                Dim cam As String = Me.TotalCambio

                'correccion del error en los decimales concreto en el sistema windows de la empresa del local 
                'cambio de coma a punto
                '----------------------------------------------------------
                Dim camc As String = cam.Replace(",", ".")
                '----------------------------------------------------------

                C_datos.ModificarRetirada(camc, NumCajaActual)
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the returned product code to the grid only when it is not empty.
    ''' </summary>
    Private Sub BtnCalc_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Try

            Dim fc As New Ayuda.F4
            Dim codigo As String

            fc.ShowDialog()

            If Not fc.Codpro = "" Then

                codigo = fc.Codpro

                agrid(codigo)

            End If
            btnActivateCellwithCode_Click()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ProcCalc()
        System.Diagnostics.Process.Start("CALC.EXE")
    End Sub

    Private Sub ProcTeclado()
        Dim z As Integer
        ' Shell returns the process id, which AppActivate uses to bring the on-screen keyboard to
        ' the front.
        z = Shell("OSK.EXE", AppWinStyle.NormalFocus)
        AppActivate(z)

    End Sub

    Private Sub BtnCerrarCaja_Click_1(sender As Object, e As EventArgs) Handles BtnCerrarCaja.Click
        Try
            ProcCierreCaja()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With lines still pending, closing needs a Yes; No just refocuses the grid. The closing
    ''' dialog gets the till number and date as text, the float, and zero ticket counts. Only when
    ''' it returns "CERRAR" are table tickets cancelled, this till's open tickets emptied, and the
    ''' form closed.
    ''' </summary>
    Private Sub ProcCierreCaja()
        Dim ventana As New CerrarCaja

        If dt3.Rows.Count >= 1 Then
            Dim r As MsgBoxResult
            r = MsgBox("Hay Tickets pendientes. " & "¿ Desea continuar con el cierre de CAJA ?", MsgBoxStyle.YesNo, "Advertencia")
            Select Case r
                Case MsgBoxResult.Yes
                    ventana.v_Numcaja = TxtNumCaja.Text
                    ventana.v_fechaCaja = TxtFecha.Text
                    ventana.v_Cambio = Me.TotalCambio
                    ventana.v_TotalTickets = 0
                    ventana.v_TicketsAbiertos = 0
                    ventana.StartPosition = FormStartPosition.CenterScreen
                    ventana.ShowDialog()

                    If ventana.Evt = "CERRAR" Then
                        Ws.AnularTicketsMesas()
                        Ws.VaciarTicketAbierto(Me.NumCajaActual)
                        Me.Close()
                    End If
                Case MsgBoxResult.No
                    btnActivateCellwithCode_Click()
                Case Else
                    Exit Sub
            End Select
        Else
            ventana.v_Numcaja = TxtNumCaja.Text
            ventana.v_fechaCaja = TxtFecha.Text
            ventana.v_Cambio = Me.TotalCambio
            ventana.v_TotalTickets = 0
            ventana.v_TicketsAbiertos = 0
            ventana.StartPosition = FormStartPosition.CenterScreen
            ventana.ShowDialog()

            If ventana.Evt = "CERRAR" Then
                Ws.AnularTicketsMesas()
                Ws.VaciarTicketAbierto(Me.NumCajaActual)
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' With at least one line the cursor returns to the new-row cell. Otherwise dt3 is cleared and
    ''' the focus is left unchanged.
    ''' </summary>
    Private Sub IniFila()
        Dim cont As Integer
        cont = dt3.Rows.Count - 1
        If Not cont < 0 Then
            btnActivateCellwithCode_Click()
        Else
            dt3.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Makes the template add-row active and opens its PtkPro cell for editing, so the next code
    ''' typed starts a new line.
    ''' </summary>
    Private Sub btnActivateCellwithCode_Click()
        UltraGrid1.ActiveRow = UltraGrid1.Rows.TemplateAddRow
        UltraGrid1.ActiveCell = UltraGrid1.Rows.TemplateAddRow.Cells("PtkPro")
        UltraGrid1.PerformAction(UltraGridAction.EnterEditMode)
    End Sub

End Class
