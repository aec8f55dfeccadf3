' Collects the cash handed over for a ticket, shows the change, and turns the ticket into a series
' F invoice for a chosen customer. The caller sets TotalTicket, NumTicket, NumCaja and DtPt before
' showing the form. Load then proposes the next invoice number and sets the delivered amount to
' zero. Coin and note buttons and the Ctrl/Alt shortcuts all go through Cantidades, which adds to
' the delivered amount and recomputes the change against TotalTicket. Accept, by button or by
' Enter, runs ImprimirFactura, which builds header and detail rows in DsF from DtPt, saves them,
' updates the ticket and closes the form with ret set to True.
Imports ClassDatos
Imports ClassDatos.Dsfacturaslav
Imports Ayuda
Public Class CobrosFac2

    ''' <summary>
    ''' Amount due, set before the form is shown. Load copies it into TxtTotal, and Cantidades
    ''' subtracts it from the delivered amount to get the change.
    ''' </summary>
    Public TotalTicket As Decimal 'propiedad temporal
    ''' <summary>
    ''' Next free slot in Cant. CantidadesNum writes there and advances it, and SetEntrega reads the
    ''' slots below it and sets it back to zero.
    ''' </summary>
    Public IndexNum As Integer = 0 'contador para actualizar el array de Cant
    ''' <summary>
    ''' Declared without a type, so each slot is an Object holding a digit or the "," text. It has
    ''' eleven slots, indices 0 to 10, so a twelfth keypad entry makes SetValue throw, and the click
    ''' handler shows that in a message box.
    ''' </summary>
    Dim Cant(10) 'variable temporal para almacenar la entrada mediante los botones NUM
    ''' <summary>
    ''' Stays False unless ImprimirFactura gets through the save and the ticket update. Code using
    ''' this form can read it after the form closes to know whether an invoice was made.
    ''' </summary>
    Public ret As Boolean 'variabel que devuelve si se ha pulsado aceptar
    Public Puerto As Integer
    ''' <summary>
    ''' Must hold a DsProductosTicket.productosticketDataTable, because ImprimirFactura passes it
    ''' where that typed table is expected and the conversion fails on any other table.
    ''' </summary>
    Public DtPt As DataTable 'datatable que contiene los codigos de barras de los productos y la cantidad que se pasa a la tabla productosticket
    Public Numt As String 'propiedad del Datatable  DtpT, contiene el numero atribuido a cada producto que se van a vender para verlos en factura
    ''' <summary>
    ''' Ticket that ImprimirFactura links to the new invoice, together with NumCaja.
    ''' </summary>
    Public NumTicket As Integer 'codigo de numero de ticket pasado a este método
    Public NumCaja As Integer 'numero de la caja
    Public entrega As Decimal 'total de entrega
    ''' <summary>
    ''' Service instance used for configuration, customer name lookups and ticket-customer links.
    ''' The invoice number and the invoice save go through Listas.Ws instead.
    ''' </summary>
    Dim Ws As New ClassDatos.Service 'web service onde estan los metodos de acceso a la BBDD
    Dim DsConfig As New DsConfig
    Public ImprimirTicket As Boolean 'propieda que contiene el estado de imprimir o no  el ticket de venta
    Public FPago As String 'propiedad donde se guarda la forma de pago con la que se va cargar en la tabla
    Public NumCopias As Integer 'propiedad đonde se almacena el numero de copias que se han de imprimir el ticket de venta
    Public NumFac As Integer
    Public numcli As Integer
    ''' <summary>
    ''' Payment text from Getformadepago, stored both in the invoice header and in the ticket
    ''' update.
    ''' </summary>
    Public EstadoFac As String
    Public mesa As String
    Dim cadnum As String = "###0.00"
    ''' <summary>
    ''' Keeps the invoice header and detail rows between Accept attempts, so a retry can tell from
    ''' its state whether the rows still need saving.
    ''' </summary>
    Dim DsF As New Dsfacturaslav


    ''' <summary>
    ''' Receives keys before the focused control, because Load sets KeyPreview. Ctrl gives note
    ''' values and Alt gives coin values. The two are tested in separate If blocks, so a key pressed
    ''' with both adds both amounts, e.g. Ctrl+Alt+D adds 200 and 0.10.
    ''' </summary>
    Private Sub Cobros_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True Then
                Select Case e.KeyCode
                    Case Keys.NumPad1
                        Cantidades(10)
                    Case Keys.NumPad2
                        Cantidades(20)
                    Case Keys.NumPad5
                        Cantidades(50)
                    Case Keys.NumPad0
                        Cantidades(5)
                    Case Keys.C
                        Cantidades(100)
                    Case Keys.D
                        Cantidades(200)

                End Select
            End If
            If e.Alt = True Then
                Select Case e.KeyCode
                    Case Keys.F10
                        Cantidades(0.05)
                    Case Keys.F1
                        Cantidades(1)
                    Case Keys.F2
                        Cantidades(2)
                    Case Keys.V
                        Cantidades(0.2)
                    Case Keys.Z
                        Cantidades(0.5)
                    Case Keys.D
                        Cantidades(0.1)
                End Select
            End If


            ' Enter is handled whatever modifiers are held, and it runs the same path as the
            ' Accept button but without the wait cursor.
            Select Case e.KeyCode
                Case Keys.Enter
                    ProcAceptar()

            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Cobros_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Nser As String = "F"
        Try
            Top = 5
            Left = 100
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            ' Starts with a delivered amount of 0 and the total due, both shown with two decimals.
            TxtEntrega.Text = Format(0, "n2")
            TxtTotal.Text = Format(TotalTicket, "n2")
            ' Adds nothing and only recomputes the change. With a TotalTicket of 7.35, the change
            ' shows -7.35 until money is entered.
            Cantidades(0) 'resetear la diferencia entre la devolucion y la entrega
            Me.KeyPreview = True
            TxtEntrega.Focus()
            ' Proposes the next series F number for the current two-digit year as the highest
            ' stored number plus one, e.g. 41 becomes 42. The user can still edit it, since
            ' ImprimirFactura reads the number back from TxtNumFac.
            TxtNumFac.Text = Listas.Ws.GetNumMaxFactura(Nser, Now.Year.ToString.Substring(2)) + 1

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the first row of the first configuration table; with no rows, Rows(0) throws. Values
    ''' are compared in upper case, and a value that matches no case leaves the radio buttons and
    ''' fields as they were.
    ''' </summary>
    Private Sub configuracion()
        'CargarConfiguracion
        DsConfig = Ws.GetConfig
        Dim Imprimir As String
        Dim pago As String

        'asgnar variables para imprimir o no imprimir
        Imprimir = CStr(DsConfig.Tables(0).Rows(0).Item("imprimir"))
        pago = CStr(DsConfig.Tables(0).Rows(0).Item("pago"))

        ' Checking a print button here also raises its CheckedChanged handler, which sets
        ' ImprimirTicket to the same value.
        Select Case Imprimir.ToUpper
            Case "IMPRIMIR"
                RbImp.Checked = True
                ImprimirTicket = True
            Case "NO IMPRIMIR"
                RbNoImp.Checked = True
                ImprimirTicket = False
        End Select

        ' FPago keeps the upper-case spelling. Getformadepago, which feeds the invoice, returns
        ' mixed-case text from the same buttons.
        Select Case pago.ToUpper
            Case "EFECTIVO"
                RbEfectivo.Checked = True
                FPago = "EFECTIVO"
            Case "TARJETA"
                Rbtarjeta.Checked = True
                FPago = "TARJETA"
            Case "PENDIENTE DE COBRO"
                RbPC.Checked = True
                FPago = "PENDIENTE DE COBRO"
        End Select

    End Sub
    ''' <summary>
    ''' Parses TxtEntrega back with CDbl, so the box must hold a number in the current culture. With
    ''' 10 delivered and 5 added on a total of 7.35, the result is 15.00 delivered and 7.65 change.
    ''' A negative change means money is still owed.
    ''' </summary>
    Private Sub Cantidades(ByVal valor As Double) 'función para sumar las cantidades y calcular la cantidad a pagar
        'CARGA EL VALOR DEL BOTON PULSADO EN ENTREGAS
        TxtEntrega.Text = Format(CDbl(TxtEntrega.Text) + valor, "###0.00")
        TxtCambio.Text = Format(CDbl(TxtEntrega.Text) - (Convert.ToDouble(TotalTicket)), "###0.00")


    End Sub
    ''' <summary>
    ''' Appends one keypad entry, a digit or the decimal comma, to Cant. The parameter is untyped so
    ''' that both kinds can share the array.
    ''' </summary>
    Private Sub CantidadesNum(ByVal valor)
        Cant.SetValue(valor, IndexNum)
        IndexNum = IndexNum + 1

    End Sub
    ''' <summary>
    ''' Joins the pending keypad entries into text and parses it. Entries 1, 2, "," and 5 give
    ''' "12,5", which is 12.5 when the current culture uses the comma as its decimal separator. With
    ''' no entries, CDbl throws on the empty text before the array is cleared.
    ''' </summary>
    Private Sub SetEntrega()
        Dim i As Integer
        Dim entregastr As String = ""
        TxtEntrega.Text = Format(0, "###0.00")

        For i = 0 To IndexNum - 1
            entregastr = entregastr & Cant.GetValue(i)
        Next
        IndexNum = 0

        TxtEntrega.Text = Format(CDbl(entregastr), "###0.00")

        ' Clears slots 0 to 9 and then recomputes the change for the newly set amount.
        For i = 0 To 9
            Cant.SetValue(0, i)
        Next
        IndexNum = 0
        Cantidades(0)
    End Sub
    Private Sub SetEntregaParcial()
        Dim i As Integer
        Dim entregastr As String = ""


        For i = 0 To IndexNum - 1
            entregastr = entregastr & Cant.GetValue(i)
        Next


    End Sub
    ''' <summary>
    ''' Each note and coin button adds its face value through Cantidades. The PM buttons and
    ''' PictureBox12 are the coins, from 2 down to 0.05.
    ''' </summary>
    Private Sub P5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5.Click
        Try
            Cantidades(5)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub P10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P10.Click
        Try
            Cantidades(10)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P20.Click
        Try
            Cantidades(20)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub P50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P50.Click
        Try
            Cantidades(50)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub P100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P100.Click
        Try
            Cantidades(100)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub P200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P200.Click
        Try
            Cantidades(200)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub PM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM2.Click
        Try
            Cantidades(2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub PM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM1.Click
        Try
            Cantidades(1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub PM50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM50.Click
        Try
            Cantidades(0.5)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub PM20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM20.Click
        Try
            Cantidades(0.2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub PM10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM10.Click
        Try
            Cantidades(0.1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Try
            Cantidades(0.05)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    ''' <summary>
    ''' Puts the delivered amount back to zero and recomputes the change, which then equals minus
    ''' the total.
    ''' </summary>
    Private Sub BtnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TxtEntrega.Text = Format(0, "###0.00")
        Cantidades(0) 'resetear la diferencia entre la devolucion y la entrega

    End Sub
    ''' <summary>
    ''' Moves what was typed on the numeric keypad into the delivered amount. Errors, such as an
    ''' empty entry, end in a message box.
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            SetEntrega()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    ''' <summary>
    ''' Each digit button queues its digit in Cant. TxtEntrega changes only when SetEntrega runs
    ''' through BtnOK_Click.
    ''' </summary>
    Private Sub Num0_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(0)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(1)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(2)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(3)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(4)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(5)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num6_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(6)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num7_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(7)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num8_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(8)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub Num9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(9)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    ''' <summary>
    ''' Queues the comma as the decimal mark. The parse in SetEntrega reads it according to the
    ''' current culture.
    ''' </summary>
    Private Sub BtnDec_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(",")
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        

    End Sub
    ''' <summary>
    ''' Closes without saving anything, so ret stays False.
    ''' </summary>
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
       
    End Sub
    ''' <summary>
    ''' Shows the wait cursor during the save. The Catch restores the default cursor, so a failed
    ''' save does not leave the busy cursor showing.
    ''' </summary>
    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Try
            Cursor = Cursors.WaitCursor
            ProcAceptar()
            Me.Cursor = Cursors.Default
            Exit Sub
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub ProcAceptar()
        ImprimirFactura(NumTicket, NumCaja)
    End Sub
    ''' <summary>
    ''' Reads the invoice number and the customer from their text boxes, so non-numeric text makes
    ''' CInt throw and the calling handler shows the message. The payment state comes from the
    ''' checked radio button and is empty if none is checked.
    ''' </summary>
    Private Sub ImprimirFactura(ByVal p_Numticket As Integer, ByVal p_NumCaja As Integer)

        Dim Dat As New Ayuda.Datos
        Dim ser As String = "F"
        EstadoFac = Getformadepago()
        NumFac = CInt(TxtNumFac.Text)

        If TxtNumCli.Text <> "" Then
            numcli = CInt(TxtNumCli.Text)
            ' The header row goes first, then one detail row per ticket line, then a single save
            ' of both tables, and only then the ticket update. The form closes only if all of
            ' these succeed. After a failed try the rows are built again from empty tables, unless
            ' they were all saved and only the ticket update failed: then only the update runs again.
            If DsF.Tables("facturaslav").Rows.Count = 0 OrElse DsF.HasChanges Then
                DsF.Clear()
                ConvertMaestroFactura(NumFac, numcli, Now.Date, 0, EstadoFac, ser)
                ConvertDetalleFactura(NumFac, p_Numticket, DtPt, Now.Date, ser)
                Listas.Ws.SaveAllFacturaslav(DsF)
            End If
            ' Passes the year as its last two digits. This call runs on every attempt that gets
            ' past the save block, tying the ticket to the invoice number, customer and payment
            ' state.
            Listas.Ws.ActFormaFactura(p_Numticket, p_NumCaja, Now.Year.ToString.Substring(2, 2), NumFac, numcli, EstadoFac)
            ' Only a saved invoice reports Accept; without a customer or on a failed save ret stays False.
            ret = True
            Me.Close()
        Else
            MsgBox("Falta asignar el cliente")
           
        End If
       
        
    End Sub
    ''' <summary>
    ''' The service call takes ticket, till and customer in that order, while this method takes the
    ''' customer first.
    ''' </summary>
    Private Sub AsgTckAcliente(ByVal clinum As Integer, ByVal NumTck As Integer, ByVal Numcaj As Integer)
        Ws.ActClienteTicket(NumTck, Numcaj, clinum)
    End Sub
    ''' <summary>
    ''' Keeps ImprimirTicket in line with the print option. RbNoImp's handler derives the same value
    ''' from the other button, so the two agree whichever fires last.
    ''' </summary>
    Private Sub RbImp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbImp.CheckedChanged
        Try
            If RbImp.Checked = True Then
                ImprimirTicket = True
            Else
                ImprimirTicket = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub RbNoImp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbNoImp.CheckedChanged
        Try
            If RbNoImp.Checked = True Then
                ImprimirTicket = False
            Else
                ImprimirTicket = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets FPago only when the button becomes checked. Unchecking leaves FPago for the newly
    ''' checked button's handler to overwrite.
    ''' </summary>
    Private Sub RbEfectivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If RbEfectivo.Checked = True Then
                FPago = "EFECTIVO"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Rbtarjeta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Rbtarjeta.Checked = True Then
                FPago = "TARJETA"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub RbPC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If RbPC.Checked = True Then
                FPago = "PENDIENTE DE COBRO"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub BtnBuscarCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ProcBuscar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Opens the search in customer mode as a modal dialog. Its code and description are copied
    ''' after it closes, however it was closed.
    ''' </summary>
    Private Sub ProcBuscar()
        Dim frm As New Buscar
        frm.TipoBusqueda = "CLIENTE"
        frm.ShowDialog()
        TxtNumCli.Text = frm.Cod
        TxtNomCli.Text = frm.Desc
    End Sub
    ''' <summary>
    ''' Looks up the name for the typed code when focus leaves the box. Exactly one match fills the
    ''' name and any other count clears it. An empty box is left alone, and non-numeric text ends in
    ''' a message.
    ''' </summary>
    Private Sub TxtNumCli_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNumCli.Leave
        Dim DsClientes As New DataSet
        Try
            If TxtNumCli.Text <> "" Then
                DsClientes = Ws.GetNomClienteCode(CInt(TxtNumCli.Text))
                If DsClientes.Tables(0).Rows.Count = 1 Then
                    TxtNomCli.Text = CStr(DsClientes.Tables(0).Rows(0).Item("clinom"))
                Else
                    TxtNomCli.Text = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub BtnNuevoCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ProcNuevoCliente()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the customer only when the dialog's r is 1. The number shown is one more than the
    ''' dialog's Numcli.
    ''' </summary>
    Private Sub ProcNuevoCliente()
        Dim frm As New Cliente
        frm.ShowDialog()
        If frm.r = 1 Then
            TxtNumCli.Text = frm.Numcli + 1
            TxtNomCli.Text = frm.NomCli
        End If
    End Sub
    Private Sub INICIALIZARCOLOR()

    End Sub
    ''' <summary>
    ''' Paints the panel and both group boxes in one RGB colour, (238, 216, 201).
    ''' </summary>
    Private Sub grupo6()
        Dim BackColor As Integer = 238
        Dim BackColor1 As Integer = 216
        Dim BackColor2 As Integer = 201
        Panel6.BackColor = Color.FromArgb(BackColor, BackColor1, BackColor2)
        GroupBox1.BackColor = Color.FromArgb(BackColor, BackColor1, BackColor2)
        GroupBox2.BackColor = Color.FromArgb(BackColor, BackColor1, BackColor2)
       

    End Sub
    ''' <summary>
    ''' Same work as BtnBuscarCliente_Click; this is the method bound to the button's Click through
    ''' Handles.
    ''' </summary>
    Private Sub BtnBuscarCliente_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCliente.Click
        Try
            ProcBuscar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnNuevoCliente_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevoCliente.Click
        Try
            ProcNuevoCliente()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes 0 into the delivered amount without reformatting it or recomputing the change. The
    ''' empty Catch drops any error.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            TxtEntrega.Text = 0
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the single header row in DsF; it is added but not saved until SaveAllFacturaslav
    ''' runs. The Iva parameter goes to FacTar while FacIva is fixed at 0, and ImprimirFactura
    ''' passes 0, so both end up 0. FacAno keeps the last two digits of Fecha's year.
    ''' </summary>
    Private Sub ConvertMaestroFactura(ByVal Numfac As Integer, ByVal NumCli As Integer, ByVal Fecha As Date, ByVal Iva As Integer, ByVal Estado As String, ByVal ser As String)
        Dim RowFacturasCab As facturaslavRow
        RowFacturasCab = DsF.Tables("facturaslav").NewRow

        RowFacturasCab.FacNum = Numfac
        RowFacturasCab.FacCli = NumCli
        RowFacturasCab.FacDat = Fecha
        RowFacturasCab.FacIva = 0
        RowFacturasCab.FacTar = Iva
        RowFacturasCab.FacEst = Estado
        RowFacturasCab.FacAno = Fecha.Year.ToString.Substring(2)
        RowFacturasCab.FacSer = ser
        RowFacturasCab.FacRet = 0
        DsF.Tables("facturaslav").Rows.Add(RowFacturasCab)

    End Sub
    ''' <summary>
    ''' Adds one detail row for each ticket line. Each row takes the ticket number as its reference,
    ''' plus the line's product code, discount, units and description.
    ''' </summary>
    Private Sub ConvertDetalleFactura(ByVal Numfac As Integer, ByVal Numticket As Integer, ByVal DsP As DsProductosTicket.productosticketDataTable, ByVal Fecha As Date, ByVal ser As String)

        Dim i As Integer = 0
        Dim RowProduct As productosfacturalavRow

        For i = 0 To DsP.Rows.Count - 1

            RowProduct = DsF.Tables("productosfacturalav").NewRow

            RowProduct.PFaNum = Numfac
            RowProduct.PFaRef = CStr(Numticket)
            RowProduct.PFaCod = CStr(DsP.Rows(i).Item("PtkPro"))
            ' Treats the price as VAT-inclusive and divides it back to net. PtkPre 12.10 with
            ' PtkIva 21 gives 12.10 / 1.21 = 10.00, and with PtkIva 10 it gives 11.00. A DBNull
            ' rate converts to empty text and takes the 1.21 divisor.
            If DsP.Rows(i).Item("PtkIva").ToString = "" Then
                RowProduct.PFaVen = DsP.Rows(i).Item("PtkPre") / 1.21
            Else
                RowProduct.PFaVen = (DsP.Rows(i).Item("PtkPre") / ((DsP.Rows(i).Item("PtkIva") / 100) + 1))

            End If
            RowProduct.PFaDto = DsP.Rows(i).Item("PtkDto")
            RowProduct.PFaUnd = DsP.Rows(i).Item("PtkCan")
            RowProduct.PFaCon = CStr(DsP.Rows(i).Item("PtkDes"))
            RowProduct.PFaAno = Fecha.Year.ToString.Substring(2)
            RowProduct.PFaSer = ser
            ' PFaBen receives the line's VAT rate as it is, empty when the line has none.
            RowProduct("PFaBen") = DsP.Rows(i).Item("PtkIva")

            DsF.Tables("productosfacturalav").Rows.Add(RowProduct)

        Next

    End Sub
    ''' <summary>
    ''' The tests run in order, so if several buttons were checked the last one wins. With none
    ''' checked, the empty text is stored as the invoice state.
    ''' </summary>
    Private Function Getformadepago() As String
        Dim Respuesta As String = ""
        If RbEfectivo.Checked Then Respuesta = "Efectivo"
        If Rbtarjeta.Checked Then Respuesta = "Tarjeta"
        If RbPC.Checked Then Respuesta = "Pendiente de cobro"
        Return Respuesta
    End Function
End Class
