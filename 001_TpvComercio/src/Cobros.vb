' Runs the payment step for one ticket. The cash tendered is built up from denomination buttons,
' Ctrl/Alt shortcuts or a digit keypad, and the change is recalculated against TotalTicket after
' each step. On load it takes the default print mode and payment method from the service
' configuration. On accept it can link a customer to the ticket through the service, then leaves
' the outcome in public fields (entrega, FPago, NumCopias, numcli, ImprimirTicket, ret) and
' closes. TotalTicket must be set before the form loads. Numt and Numcaja must hold numbers before
' accepting with a customer.
Imports ClassDatos
Public Class Cobros
    ''' <summary>
    ''' Read in Load and on every Cantidades call; the change shown is always TxtEntrega minus this
    ''' value.
    ''' </summary>
    Public TotalTicket As Decimal
    ''' <summary>
    ''' Next free slot in Cant for keypad input. SetEntrega resets it to 0, since Nothing for an
    ''' Integer is 0.
    ''' </summary>
    Public IndexNum As Integer = 0
    ''' <summary>
    ''' Cant(10) has 11 slots, 0 to 10, holding keypad digits and ","; a twelfth press makes
    ''' SetValue throw, and the click handler shows the message.
    ''' </summary>
    Dim Cant(10) As Object
    ''' <summary>
    ''' Stays False on the default path; BtnCancelar closes without touching it, so only ProcAceptar
    ''' reports an accepted payment.
    ''' </summary>
    Public ret As Boolean
    Public Puerto As Integer
    Public DtPt As DataTable
    ''' <summary>
    ''' Ticket number as text; converted with CInt only when a customer is assigned.
    ''' </summary>
    Public Numt As String
    Public Numcaja As Integer
    ''' <summary>
    ''' Amount tendered, copied from TxtEntrega in ProcAceptar; 0 when the box is empty.
    ''' </summary>
    Public entrega As Decimal
    ''' <summary>
    ''' Service proxy used for the configuration, customer name lookup and the ticket–customer link.
    ''' </summary>
    Private Ws As New Service
    Private DsConfig As New DsConfig
    ''' <summary>
    ''' Set from the configuration at load, then kept in step with the RbImp/RbNoImp pair.
    ''' </summary>
    Public ImprimirTicket As Boolean
    ''' <summary>
    ''' Upper case when set by configuracion, but ProcAceptar overwrites it with the mixed-case text
    ''' from Getformadepago.
    ''' </summary>
    Public FPago As String
    ''' <summary>
    ''' Set only when printing is chosen and the copies box is not empty; otherwise it keeps its
    ''' earlier value.
    ''' </summary>
    Public NumCopias As Integer

    Public numcli As Integer
    ''' <summary>
    ''' Two decimals and no thousands grouping; the 0 before the point makes 0 show as "0.00", and
    ''' 1234.5 as "1234.50".
    ''' </summary>
    Dim cadnum As String = "###0.00"

    ''' <summary>
    ''' KeyPreview (set in Load) lets these shortcuts fire while a text box has focus. Ctrl adds
    ''' notes and Alt adds coins. Ctrl+D adds 200 while Alt+D adds 0.10.
    ''' </summary>
    Private Sub Cobros_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True Then
                Select Case e.KeyCode
                    Case Keys.NumPad1 : Cantidades(10.0)
                    Case Keys.NumPad2 : Cantidades(20.0)
                    Case Keys.NumPad5 : Cantidades(50.0)
                    Case Keys.NumPad0 : Cantidades(5.0)
                    Case Keys.C : Cantidades(100.0)
                    Case Keys.D : Cantidades(200.0)
                End Select
            End If
            If e.Alt = True Then
                Select Case e.KeyCode
                    Case Keys.F10 : Cantidades(0.05)
                    Case Keys.F1 : Cantidades(1.0)
                    Case Keys.F2 : Cantidades(2.0)
                    Case Keys.V : Cantidades(0.2)
                    Case Keys.Z : Cantidades(0.5)
                    Case Keys.D : Cantidades(0.1)
                End Select
            End If
            ' Checked separately from the modifier blocks, so Enter accepts whether or not Ctrl or
            ' Alt is held.
            Select Case e.KeyCode
                Case Keys.Enter : ProcAceptar()

            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Cobros_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            MinimizeBox = False
            MaximizeBox = False
            INICIALIZARCOLOR()
            ' Must come before Cantidades, which parses TxtEntrega with CDbl and would throw on an
            ' empty box.
            TxtEntrega.Text = Format(0.0, cadnum)
            TxtTotal.Text = Format(TotalTicket, cadnum)
            ' Adding zero only refreshes TxtCambio; with a total of 12.30 it shows "-12.30" until
            ' money is entered.
            Cantidades(0.00)
            ' If the service call throws, the Catch shows the message and the lines below are
            ' skipped, so the copies box and KeyPreview are left unset.
            configuracion()
            TxtNumCopias.Text = "1"
            Me.KeyPreview = True
            TxtEntrega.Focus()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the imprimir and pago columns of the first row of the first table. Values are compared
    ''' after ToUpper, and a value matching no case leaves the radio buttons and fields unchanged.
    ''' </summary>
    Private Sub configuracion()
        Dim imprimir As String
        Dim formapago As String
        DsConfig = Ws.GetConfig()
        imprimir = DsConfig.Tables(0).Rows(0).Item("imprimir")
        formapago = DsConfig.Tables(0).Rows(0).Item("pago")
        Select Case imprimir.ToUpper
            Case "IMPRIMIR" : RbImp.Checked = True : ImprimirTicket = True
            Case "NO IMPRIMIR" : RbNoImp.Checked = True : ImprimirTicket = False
        End Select
        Select Case formapago.ToUpper
            Case "EFECTIVO" : RbEfectivo.Checked = True : FPago = "EFECTIVO"
            Case "TARJETA" : Rbtarjeta.Checked = True : FPago = "TARJETA"
            Case "PENDIENTE DE COBRO" : RbPC.Checked = True : FPago = "PENDIENTE DE COBRO"
        End Select
    End Sub
    ''' <summary>
    ''' Adds valor to the current tendered amount and recalculates the change. Example: TxtEntrega
    ''' "5.00", total 12.30, valor 10 gives "15.00" and change "2.70". A non-numeric TxtEntrega
    ''' makes CDbl throw, and the calling handler reports it.
    ''' </summary>
    Private Sub Cantidades(ByVal valor As Double)

        ' Format rounds to two decimals, which hides the binary error of repeated Double additions
        ' such as 0.1 + 0.2.
        TxtEntrega.Text = Format(CDbl(TxtEntrega.Text) + CType(valor, Double), "###0.00")
        TxtCambio.Text = Format(CDbl(TxtEntrega.Text) - Convert.ToDouble(TotalTicket), "###0.00")
    End Sub
    ''' <summary>
    ''' Stores one keypad press, a digit or ",", in the next slot; nothing is shown until
    ''' SetEntrega.
    ''' </summary>
    Private Sub CantidadesNum(ByVal valor As Object)
        Cant.SetValue(valor, IndexNum)
        IndexNum = IndexNum + 1
    End Sub

    ''' <summary>
    ''' Joins the stored presses into a number that replaces the tendered amount, then clears the
    ''' buffer and recalculates the change. Example: presses 1, 2, ",", 5 give "12,5". CDbl uses the
    ''' current culture, so the comma reads as a decimal separator only where that culture uses one.
    ''' </summary>
    Private Sub SetEntrega()
        Dim i As Integer
        Dim stri As String = ""

        TxtEntrega.Text = Format(0.0, "###0.00")
        For i = 0 To IndexNum - 1
            stri = stri & Cant.GetValue(i)
        Next
        ' The count is reset before parsing, so a failed parse (for example, no presses, giving
        ' "") still empties the buffer and leaves "0.00".
        IndexNum = Nothing
        TxtEntrega.Text = Format(CDbl(stri), "###0.00")
        ' Slots 0 to 9 are zeroed; slot 10 keeps its old value but is never read once IndexNum is
        ' 0.
        For i = 0 To 9
            Cant.SetValue(0, i)
        Next
        IndexNum = Nothing
        Cantidades(0.00)

    End Sub
    Private Sub SetEntregaParcial()
        Dim i As Integer
        Dim stri As String = ""
        For i = 0 To IndexNum - 1
            stri = stri & Cant.GetValue(i)
        Next
    End Sub
    ''' <summary>
    ''' Each denomination button below adds its face value through Cantidades; a parse error shows
    ''' up as a message box.
    ''' </summary>
    Private Sub P5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5.Click
        Try
            Cantidades(5.0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P10.Click
        Try
            Cantidades(10.0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P20.Click
        Try
            Cantidades(20.0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P50.Click
        Try
            Cantidades(50.0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P100.Click
        Try
            Cantidades(100.0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub P200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P200.Click
        Try
            Cantidades(200.0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM2.Click
        Try
            Cantidades(2.0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM1.Click
        Try
            Cantidades(1.0)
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

    Private Sub BtnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Resets the tendered amount, so the following Cantidades(0) shows the change as minus the
        ' total.
        TxtEntrega.Text = Format(0.0, "###0.00")
        Cantidades(0.00)

    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Commits the keypad buffer as the new tendered amount.
            SetEntrega()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Each digit button and BtnDec add one press to the buffer used by SetEntrega.
            CantidadesNum(0)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(1)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(2)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(3)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(4)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(5)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(6)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(7)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(8)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Num9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CantidadesNum(9)
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnDec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The comma is the decimal mark that SetEntrega later passes to CDbl.
            CantidadesNum(",")
            SetEntregaParcial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Try
            ' Closing here leaves ret False and none of the accept fields updated.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Try
            ProcAceptar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When several buttons are checked, the last test wins; with none checked it returns "".
    ''' </summary>
    Private Function Getformadepago() As String
        Dim sm As String = ""
        If RbEfectivo.Checked = True Then
            sm = "Efectivo"
        End If
        If Rbtarjeta.Checked = True Then
            sm = "Tarjeta"
        End If
        If RbPC.Checked = True Then
            sm = "Pendiente de cobro"
        End If
        Return sm
    End Function

    ''' <summary>
    ''' Order matters. Any throw in the steps before ret = True goes back to the caller's Catch and
    ''' the form stays open.
    ''' </summary>
    Private Sub ProcAceptar()

        If TxtEntrega.Text <> "" Then
            ' CType to Decimal follows the current culture, like the CDbl parsing elsewhere.
            entrega = CType(TxtEntrega.Text, Decimal)
        Else
            ' Nothing for a Decimal is 0.
            entrega = Nothing
        End If
        FPago = Getformadepago()
        'ASIGNAR CLIENTE AL TICKET
        If TxtNumCli.Text <> "" And TxtNomCli.Text <> "" Then
            ' Runs only when both boxes are filled. TxtNumCli_Leave clears the name for an unknown
            ' number, which skips this step. A non-numeric Numt makes CInt throw.
            numcli = CInt(TxtNumCli.Text)
            AsgTckAcliente(CInt(TxtNumCli.Text), CInt(Numt), Numcaja)
        End If
        'NUMERO DE COPIAS
        If RbImp.Checked = True Then
            If TxtNumCopias.Text <> "" Then
                ' CInt rounds half to even, so "2.5" gives 2 copies; non-numeric text throws.
                NumCopias = CInt(TxtNumCopias.Text)
            End If
        End If
        ' Set last, so it stays False when a step above throws and the form stays open.
        ret = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reorders the arguments: the service takes ticket, cash register, then customer.
    ''' </summary>
    Private Sub AsgTckAcliente(ByVal clinum As Integer, ByVal NumTck As Integer, ByVal Numcaj As Integer)

        Ws.ActClienteTicket(NumTck, Numcaj, clinum)
    End Sub

    ''' <summary>
    ''' Together with RbNoImp_CheckedChanged, keeps ImprimirTicket equal to RbImp.Checked in both
    ''' directions.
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
    ''' ProcAceptar replaces FPago from the radio buttons anyway, so these handlers affect only the
    ''' value seen before accepting.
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
    ''' Opens the search modally in customer mode and copies Cod and Desc back whatever way the
    ''' dialog was closed.
    ''' </summary>
    Private Sub ProcBuscar()
        Dim bus As New Buscar
        bus.TipoBusqueda = "CLIENTE"
        bus.ShowDialog()
        TxtNumCli.Text = bus.Cod
        TxtNomCli.Text = bus.Desc
    End Sub

    Private Sub TxtNumCli_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNumCli.Leave
        Dim ds As New DataSet
        Try
            If TxtNumCli.Text <> "" Then
                ' A non-numeric number makes CInt throw; the Catch shows the message and the name
                ' is left unchanged.
                ds = Ws.GetNomClienteCode(CInt(TxtNumCli.Text))
                ' The name is shown only when exactly one row comes back; zero or several rows
                ' clear it, which also stops the customer from being linked on accept.
                If ds.Tables(0).Rows.Count = 1 Then
                    TxtNomCli.Text = ds.Tables(0).Rows(0).Item("clinom")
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
    Private Sub ProcNuevoCliente()
        Dim cli As New Cliente
        cli.ShowDialog()
        ' The boxes are filled only when cli.r is 1; if Numcli is 41, the number box shows 42.
        If cli.r = 1 Then
            TxtNumCli.Text = cli.Numcli + 1
            TxtNomCli.Text = cli.NomCli
        End If

    End Sub

    Private Sub INICIALIZARCOLOR()

    End Sub

    ''' <summary>
    ''' Paints the panel and both group boxes the same RGB colour (238, 216, 201).
    ''' </summary>
    Private Sub grupo6()
        Dim r As Integer
        Dim g As Integer
        Dim b As Integer
        r = 238
        g = 216
        b = 201
        Panel6.BackColor = Color.FromArgb(r, g, b)
        GroupBox1.BackColor = Color.FromArgb(r, g, b)
        GroupBox2.BackColor = Color.FromArgb(r, g, b)

    End Sub

    ''' <summary>
    ''' These wired handlers route to the same procedures as the BtnBuscarCliente_Click and
    ''' BtnNuevoCliente_Click methods above.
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

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Writes "0" without calling Cantidades, so TxtCambio keeps its previous value; any
            ' exception is ignored.
            TxtEntrega.Text = 0
        Catch ex As Exception
        End Try

    End Sub
End Class
