''' <summary>
''' Windows form that shows a cash register's closing summary for one date and lets the user record
''' the counted cash. On load it finds the register for v_fechaCaja, reads totals per payment type
''' from the service and helper, and computes two totals. Typing the counted amount updates the
''' discrepancy, and closing saves the register's state and prints the summary. Evt tells the caller
''' which button closed the form.
''' </summary>
Public Class CerrarCaja

    ''' <summary>
    ''' Register saved by BtnCerrar; Datos does not assign it, so it comes from the caller or from
    ''' Button2 copying txtNumCaja.
    ''' </summary>
    Public v_Numcaja As Integer
    ''' <summary>
    ''' Must be set before the form is shown, since Load builds the summary from it.
    ''' </summary>
    Public v_fechaCaja As Date
    Public v_ImporteCaja As Double
    Public v_ImporteCaja2 As Double
    Public v_ImporteTar As Double
    Public v_ImportePC As Double
    Public v_ImporteFAC As Double
    Public v_ImporteAPL As Double
    Public v_TotalTickets As Integer
    Public v_TicketsAbiertos As Integer
    Public v_ImporteTCKREC As Double
    Public v_ImporteTCKREC2 As Double
    Public v_TCKREC As Double
    Public v_Cambio As Double
    Public v_Salida As Double
    Dim C_datos As New Ayuda.Datos
    Dim ws As New ClassDatos.Service

    ''' <summary>
    ''' Stays unchanged when Escape closes the form, so the caller can tell a plain close from
    ''' either button.
    ''' </summary>
    Public Evt As String
    Dim cDatos As New Ayuda.Datos

    Private Sub CerrarCaja_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub CerrarCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.CenterToScreen()

            'Obtener datos a mostrar
            Datos(v_fechaCaja)
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Finds the register number for the date, then queries each total by payment label, passing
    ''' the date as a yyyy-MM-dd string.
    ''' </summary>
    Private Sub Datos(ByVal fc As Date)
        TxtFechaCaja.Text = Format(fc, "dd/MM/yyyy")
        Dim FECHA As String = Format(fc.Date, "yyyy-MM-dd")
        Dim numc As Integer = ws.Getnumcaja(fc)

        v_Cambio = cDatos.GetCambio(numc)
        v_Salida = cDatos.GetSalida(numc)

        txtNumCaja.Text = CStr(numc)
        'Efectivo
        v_ImporteCaja = ws.GetTotalCaja(numc, "EFECTIVO", FECHA)
        ' The cash box shows EFECTIVO plus PAGO PARCIAL together.
        v_ImporteCaja2 = ws.GetTotalCaja(numc, "PAGO PARCIAL", FECHA)
        TxtImporteCaja.Text = Format(v_ImporteCaja + v_ImporteCaja2, "##,##0.00")
        'Tarjeta
        v_ImporteTar = ws.GetTotalCaja(numc, "TARJETA", FECHA)
        TxtImporteTar.Text = Format(v_ImporteTar, "##,##0.00")
        'Pendiente de cobro
        v_ImportePC = ws.GetTotalCaja(numc, "PENDIENTE DE COBRO", FECHA)
        TxtImportePC.Text = Format(v_ImportePC, "##,##0.00")
        'Facturas
        v_ImporteFAC = ws.GetTotalCaja(numc, "FACTURA", FECHA)
        TxtFac.Text = Format(v_ImporteFAC, "##,##0.00")
        'Ventas Aplazadas del día
        v_ImporteAPL = ws.GetCobroAPL(fc)
        TxtImporteAPL.Text = Format(v_ImporteAPL, "##,##0.00")

        TxtCambio.Text = Format(v_Cambio, "##,##0.00")
        TxtSalida.Text = Format(v_Salida, "##,##0.00")

        ' Expected drawer total, leaving out card and pending amounts: cash 100, partial 20,
        ' deferred 10, invoices 0, change 50, withdrawals 30 give 150.00.
        TxtTotal.Text = Format(v_ImporteCaja + v_ImporteCaja2 + v_ImporteAPL + v_ImporteFAC + v_Cambio - v_Salida, "##,##0.00")
        ' Same sum plus card and pending: adding card 40 and pending 5 to that example gives
        ' 195.00.
        TxtNewTotal.Text = Format((v_ImporteCaja + v_ImporteCaja2 + v_Cambio - v_Salida) + v_ImporteTar + v_ImportePC + v_ImporteFAC + v_ImporteAPL, "##,##0.00")

        BtnCerrar.Focus()
        ' Lets Escape reach the form's KeyDown while a control has focus.
        Me.KeyPreview = True

    End Sub


    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Try
            Evt = "CANCELAR"
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerrar.Click
        Try
            Evt = "CERRAR"
            ' CDbl throws on empty or non-numeric text, so nothing is saved or printed and the
            ' form stays open. The state is saved before printing, so a print error leaves the
            ' register closed with the form still open.
            Dim res As Integer = cDatos.AsignarEstadoCaja(v_Numcaja, 1, CDbl(TxtReal.Text), CDbl(txtDescuadre.Text))
            imprimir()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            imprimir()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub imprimir()
        Dim imp As New Ayuda.Imprimir
        ' Prints the formatted text box contents, so the printout matches what is on screen.
        imp.ImprimirDatosCaja(txtNumCaja.Text, TxtFechaCaja.Text, TxtImporteCaja.Text, TxtImporteTar.Text, TxtImportePC.Text, TxtCambio.Text, TxtSalida.Text, TxtTotal.Text, TxtNewTotal.Text, CInt(v_TCKREC), CStr(0), TxtReal.Text, txtDescuadre.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim f As Date
            f = DateTimePicker1.Value
            ' Reloads every total for the picked date.
            Datos(CDate(f.ToString))
            v_Numcaja = CInt(txtNumCaja.Text)
            ' Recomputes the discrepancy against the new total without waiting for the user to
            ' edit TxtReal.
            TxtReal_TextChanged(TxtReal, EventArgs.Empty)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub TxtReal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtReal.TextChanged
        Try
            ' Discrepancy is counted minus expected: total 150.00 and real 145 give -5.00. It is
            ' skipped while either box is empty.
            If TxtReal.Text <> "" And TxtTotal.Text <> "" Then
                txtDescuadre.Text = Format((-CDbl(TxtTotal.Text) + (CDbl(TxtReal.Text))), "##,##0.00")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
