' Shows a till's dining-room tables one page of fifteen at a time, each table as a label paired
' with a grid, and lets an open table's ticket be charged. EstadoSalon reads the table list, binds
' each occupied table's product lines to its slot's grid, totals them with InmTicket and writes
' code, ticket and total on the label. The arrays ValTck, ValPre and ValMes keep that state per
' slot for the charge step. Slots 1 to 30 map onto the same fifteen controls, and est decides
' which half a double click refers to. Double-clicking a grid runs ProcCobrarTicket, which opens
' Cobros and, on success, records the ticket, may print it, frees the table and blanks the slot.
Imports MySql.Data
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports Microsoft.Win32

Public Class Salon
    ''' <summary>
    ''' Data access object that supplies the table list, the ticket lines and the ticket inserts and
    ''' updates.
    ''' </summary>
    Dim C_datos As New Ayuda.Datos
    ''' <summary>
    ''' Till number passed to every ticket query. The Load event already uses it, so the caller must
    ''' set it before the form is shown.
    ''' </summary>
    Public Numcaja As Integer

    Dim bs As New BindingSource
    ''' <summary>
    ''' ValTck, ValPre and ValMes are indexed by slot number 1 to 30, which is the row index of the
    ''' table list plus one; index 0 is never written. A ticket number of 0 marks a free slot.
    ''' </summary>
    Dim ValTck(30) As Integer
    Dim ValPre(30) As Double
    Dim ValMes(30) As String
    Dim ws As New ClassDatos.Service

    Dim DtT As New DataTable
    ''' <summary>
    ''' Open ticket numbers held as strings; a charged ticket is taken out of it by
    ''' QuitarDeAbiertos.
    ''' </summary>
    Public abiertossalon As New List(Of String)
    ''' <summary>
    ''' Current page: 1 for slots 1 to 15, 2 for slots 16 to 30. Button1 and Button3 only ever move
    ''' it between 1 and 2.
    ''' </summary>
    Dim est As Integer = 1
    ''' <summary>
    ''' Fixes the window's size and position, disables minimize and maximize, and draws the first
    ''' page. Any error is shown in a message box instead of stopping the load.
    ''' </summary>
    Private Sub Salon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            Me.Top = 40
            Me.Left = 20
            Me.Width = 949
            Me.Height = 683
            EstadoSalon(est)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' LIMITE picks a block of fifteen rows from the table list: 1 gives rows 0 to 14, 2 gives rows
    ''' 15 to 29. The list must hold at least Fin+1 rows, or the row lookup throws. For example, row
    ''' 17 on page 2 becomes slot 18, which BuscarGrid and BuscarLabel both map to the third grid
    ''' and label.
    ''' </summary>
    Private Sub EstadoSalon(ByVal LIMITE As Integer)
        Dim i As Integer
        Dim dr As Integer
        Dim Fin As Integer
        Dim nom As String
        Dim num As String
        Dim txt As String
        Dim Pre As Double
        Dim datos As DataSet
        Dim DtM As New DataTable
        'Obtener las mesas del salón
        DtM = C_datos.GetSalon
        Select Case LIMITE
            Case 1
                i = 0
                Fin = 14
            Case 2
                i = 15
                Fin = 29
            Case 3
                i = 30
                Fin = 44
        End Select
        ' Grids of free tables are not touched here, so stale lines from another page are only
        ' removed because the page buttons clear all slots first.
        For dr = i To Fin
            'Si hay ticket en la mesa obtener los detalles del ticket
            If DtM.Rows(dr).Item("TckMes") > 0 Then
                ' The lines are taken from the table at index dr of the returned set, so that set
                ' must hold at least dr+1 tables.
                datos = C_datos.GetProductosTicket1(DtM.Rows(dr).Item("TckMes"), Numcaja, dr + 1)
                'Obtengo los detalles del ticket actual
                ProductosGrid(dr, datos.Tables(dr))
                Pre = InmTicket(datos.Tables(dr))
                'Inicializar los labels con colores y ticket
                IniLabel(dr + 1, DtM.Rows(dr).Item("CodMes"), DtM.Rows(dr).Item("TckMes"), Pre)
            Else
                ' A free table only gets its code and no colour, and no ticket to charge.
                IniLabel(dr + 1, DtM.Rows(dr).Item("CodMes"), "", "")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Binds a table's lines to the grid of slot i+1 and styles it in the light-green, occupied
    ''' look.
    ''' </summary>
    Private Sub ProductosGrid(ByVal i As Integer, ByVal dta As DataTable)
        BuscarGrid(i + 1).DataSource = dta
        IniGrid(i + 1, 1)
    End Sub

    ''' <summary>
    ''' Slots 1 to 15 and 16 to 30 share the same fifteen grids, so slot n and slot n+15 are the
    ''' same control. Any other number returns Nothing, and callers that then use the result throw.
    ''' </summary>
    Private Function BuscarGrid(ByVal n As Integer) As DataGridView
        Dim DG As DataGridView
        Select Case n
            Case 1
                DG = DataGridView1
            Case 2
                DG = DataGridView2
            Case 3
                DG = DataGridView3
            Case 4
                DG = DataGridView4
            Case 5
                DG = DataGridView5
            Case 6
                DG = DataGridView6
            Case 7
                DG = DataGridView7
            Case 8
                DG = DataGridView8
            Case 9
                DG = DataGridView9
            Case 10
                DG = DataGridView10
            Case 11
                DG = DataGridView11
            Case 12
                DG = DataGridView12
            Case 13
                DG = DataGridView13
            Case 14
                DG = DataGridView14
            Case 15
                DG = DataGridView15
            Case 16
                DG = DataGridView1
            Case 17
                DG = DataGridView2
            Case 18
                DG = DataGridView3
            Case 19
                DG = DataGridView4
            Case 20
                DG = DataGridView5
            Case 21
                DG = DataGridView6
            Case 22
                DG = DataGridView7
            Case 23
                DG = DataGridView8
            Case 24
                DG = DataGridView9
            Case 25
                DG = DataGridView10
            Case 26
                DG = DataGridView11
            Case 27
                DG = DataGridView12
            Case 28
                DG = DataGridView13
            Case 29
                DG = DataGridView14
            Case 30
                DG = DataGridView15
            Case Else
                DG = Nothing
        End Select
        Return DG

    End Function
    ''' <summary>
    ''' Same mapping as BuscarGrid, for the labels. A number outside 1 to 30 matches no case and
    ''' returns Nothing.
    ''' </summary>
    Private Function BuscarLabel(ByVal n As Integer) As Label
        Dim LB As Label
        Select Case n
            Case 1
                LB = Label1
            Case 2
                LB = Label2
            Case 3
                LB = Label3
            Case 4
                LB = Label4
            Case 5
                LB = Label5
            Case 6
                LB = Label6
            Case 7
                LB = Label7
            Case 8
                LB = Label8
            Case 9
                LB = Label9
            Case 10
                LB = Label10
            Case 11
                LB = Label11
            Case 12
                LB = Label12
            Case 13
                LB = Label13
            Case 14
                LB = Label14
            Case 15
                LB = Label15
            Case 16
                LB = Label1
            Case 17
                LB = Label2
            Case 18
                LB = Label3
            Case 19
                LB = Label4
            Case 20
                LB = Label5
            Case 21
                LB = Label6
            Case 22
                LB = Label7
            Case 23
                LB = Label8
            Case 24
                LB = Label9
            Case 25
                LB = Label10
            Case 26
                LB = Label11
            Case 27
                LB = Label12
            Case 28
                LB = Label13
            Case 29
                LB = Label14
            Case 30
                LB = Label15
        End Select
        Return LB
    End Function

    ''' <summary>
    ''' Empties the text of all fifteen labels. ClearGrid, which runs right after it, rewrites each
    ''' label with its table code.
    ''' </summary>
    Private Sub ClearLabel()
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label5.Text = ""
        Label6.Text = ""
        Label7.Text = ""
        Label8.Text = ""
        Label9.Text = ""
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        Label13.Text = ""
        Label14.Text = ""
        Label15.Text = ""
    End Sub

    ''' <summary>
    ''' Resets all fifteen shared grids and labels to the free, white look so the next page starts
    ''' clean.
    ''' </summary>
    Private Sub ClearGrid()
        For n = 1 To 15
            LimpiarGrid(n)
        Next
    End Sub

    ''' <summary>
    ''' The bound table must have the columns Id, PtkNum, PtkCaj, PtkPro, PtkPre, PtkDto, PtkIva,
    ''' PtkDes, PtkCan and Importe. A missing name makes the column lookup return Nothing and the
    ''' call throw. Only description, quantity and amount stay visible. The grid background is light
    ''' green whatever c is.
    ''' </summary>
    Private Sub IniGrid(ByVal i As Integer, ByVal c As Integer)
        'c = 0 -> Primer grid blanco
        'c = 1 -> Segundo grid color claro
        BuscarGrid(i).Columns("Id").Visible = False
        Dim cs As New DataGridViewCellStyle
        BuscarGrid(i).BackgroundColor = Color.LightGreen

        BuscarGrid(i).Columns("PtkNum").Visible = False
        BuscarGrid(i).Columns("PtkCaj").Visible = False
        BuscarGrid(i).Columns("PtkPro").Visible = False
        BuscarGrid(i).Columns("PtkPre").Visible = False
        BuscarGrid(i).Columns("PtkDto").Visible = False
        BuscarGrid(i).Columns("PtkIva").Visible = False

        ' Fixes the visible order to article, quantity and amount. Turning sorting off keeps the
        ' lines in the order the query returned them.
        BuscarGrid(i).Columns("PtkDes").DisplayIndex = 0
        BuscarGrid(i).Columns("PtkDes").HeaderText = "ARTÍCULO"
        BuscarGrid(i).Columns("PtkDes").Width = 150
        BuscarGrid(i).Columns("PtkDes").SortMode = DataGridViewColumnSortMode.NotSortable
        If c = 0 Then
            BuscarGrid(i).Columns("PtkDes").DefaultCellStyle.BackColor = Color.White
        Else
            BuscarGrid(i).Columns("PtkDes").DefaultCellStyle.BackColor = Color.LightGreen
        End If

        BuscarGrid(i).Columns("PtkCan").DisplayIndex = 1
        BuscarGrid(i).Columns("PtkCan").HeaderText = "CANT"
        BuscarGrid(i).Columns("PtkCan").Width = 30
        BuscarGrid(i).Columns("PtkCan").SortMode = DataGridViewColumnSortMode.NotSortable
        BuscarGrid(i).Columns("PtkCan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        If c = 0 Then
            BuscarGrid(i).Columns("PtkCan").DefaultCellStyle.BackColor = Color.White
        Else
            BuscarGrid(i).Columns("PtkCan").DefaultCellStyle.BackColor = Color.LightGreen
        End If

        BuscarGrid(i).Columns("Importe").DisplayIndex = 2
        BuscarGrid(i).Columns("Importe").HeaderText = "Importe"
        BuscarGrid(i).Columns("Importe").Width = 40
        BuscarGrid(i).Columns("Importe").SortMode = DataGridViewColumnSortMode.NotSortable
        BuscarGrid(i).Columns("Importe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Shows the amount with two decimals and thousands separators. The label total comes from
        ' InmTicket, not from this column.
        BuscarGrid(i).Columns("Importe").DefaultCellStyle.Format = "N2"
        If c = 0 Then
            BuscarGrid(i).Columns("Importe").DefaultCellStyle.BackColor = Color.White
        Else
            BuscarGrid(i).Columns("Importe").DefaultCellStyle.BackColor = Color.LightGreen
        End If

        ' Row colours are set after the columns so that selection colours match the chosen
        ' background.
        DarColorGrid(i, c)
    End Sub

    ''' <summary>
    ''' Sets the selection colours equal to the background, so a clicked cell does not stand out. c
    ''' = 0 gives white and any other value light green. Both RowsDefaultCellStyle and RowTemplate
    ''' are set, covering existing rows and rows added later.
    ''' </summary>
    Private Sub DarColorGrid(ByVal i As Integer, ByVal c As Integer)
        Dim cs As New DataGridViewCellStyle
        If c = 0 Then
            cs.BackColor = Color.White
            cs.SelectionBackColor = Color.White
            cs.SelectionForeColor = Color.Black
            BuscarGrid(i).RowsDefaultCellStyle = cs
            BuscarGrid(i).RowTemplate.DefaultCellStyle.BackColor = Color.White
            BuscarGrid(i).RowTemplate.DefaultCellStyle.SelectionBackColor = Color.White
            BuscarGrid(i).RowTemplate.DefaultCellStyle.SelectionForeColor = Color.Black
        Else
            cs.BackColor = Color.LightGreen
            cs.SelectionBackColor = Color.LightGreen
            cs.SelectionForeColor = Color.Black
            BuscarGrid(i).RowsDefaultCellStyle = cs
            BuscarGrid(i).RowTemplate.DefaultCellStyle.BackColor = Color.LightGreen
            BuscarGrid(i).RowTemplate.DefaultCellStyle.SelectionBackColor = Color.LightGreen
            BuscarGrid(i).RowTemplate.DefaultCellStyle.SelectionForeColor = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' Unbinding the data source removes the ticket lines. The label goes back to white and shows
    ''' only the code kept in ValMes(i). A slot that never held a ticket has no stored code.
    ''' </summary>
    Private Sub LimpiarGrid(ByVal i As Integer)
        BuscarGrid(i).DataSource = Nothing
        BuscarGrid(i).BackgroundColor = Color.White
        BuscarLabel(i).BackColor = Color.White
        BuscarLabel(i).Text = "   " + ValMes(i) + "   "
    End Sub

    ''' <summary>
    ''' An empty Numticket marks a free table: its label shows only the code, and its ticket and
    ''' total are set to zero so a double click on it does nothing. Any other value is converted to
    ''' a number when stored. The free branch leaves the label colour unchanged, so a label that was
    ''' Aqua stays Aqua unless LimpiarGrid has run first.
    ''' </summary>
    Private Sub IniLabel(ByVal i As Integer, ByVal CodMesa As String, ByVal Numticket As String, ByVal Importe As String)
        Dim dr As Integer
        Dim tex As String
        Dim dato As Integer
        tex = ""
        ' Builds a four-space separator used between the parts of the label text.
        For dr = 0 To 3
            tex = tex + " "
        Next
        If Numticket = "" Then
            BuscarLabel(i).Text = tex + CodMesa + tex
            ValTck(i) = 0
            ValPre(i) = 0
        Else
            ' For example, code M3, ticket 25 and total 1234.5 give "    M3    TICKET 25
            ' 1,234.50" on an Aqua background. ValMes is only filled here, so a table's code is
            ' kept only while it holds a ticket.
            BuscarLabel(i).Text = tex + CodMesa + tex + "TICKET " + Numticket + tex + Format(CDbl(Importe), "##,##0.00")
            BuscarLabel(i).BackColor = Color.Aqua
            ValTck(i) = Numticket
            ValPre(i) = Importe
            ValMes(i) = CodMesa
        End If

        BuscarLabel(i).TextAlign = ContentAlignment.MiddleCenter

    End Sub

    ''' <summary>
    ''' Adds PtkCan times PtkPre for each line, less its discount PtkDto; PtkIva is left out. For
    ''' example, 2 x 1.50 + 1 x 3.00 = 6.00. An empty table returns 0.
    ''' </summary>
    Private Function InmTicket(ByVal Dt As DataTable) As Double
        Dim dr As Integer
        Dim Precio As Double
        Dim pp As Double
        ' The cells are read as Object and multiplied late-bound, so every line needs numeric
        ' values in the three columns.
        For dr = 0 To Dt.Rows.Count - 1
            pp = Dt.Rows(dr).Item("PtkCan") * Dt.Rows(dr).Item("PtkPre") * (1 - Dt.Rows(dr).Item("PtkDto") / 100)
            Precio = Precio + pp
        Next
        Return Precio
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slot i is 1 to 30; the caller adds 15 on page 2. The Cobros dialog gets the total, the till,
    ''' the ticket lines and the ticket number before it is shown. Nothing changes unless it returns
    ''' ret = True.
    ''' </summary>
    Private Sub ProcCobrarTicket(ByVal i As Integer)
        Dim Frm As New Cobros
        Dim dr As Integer
        Dim datos As DataSet
        Dim ncliente As Integer = 0
        Dim mesa As String
        Dim nummesa As String
        Dim numco As Integer
        Dim DtFinal As New DataTable
        ' A free slot holds ticket 0, so a double click on an empty table does nothing.
        If ValTck(i) = 0 Then
            Exit Sub
        End If
        Frm.TotalTicket = CDec(ValPre(i))
        Frm.Numcaja = Numcaja
        datos = C_datos.GetProductosTicket(ValTck(i), Numcaja)
        Frm.DtPt = datos.Tables(0)
        Frm.Numt = ValTck(i)
        ' The table code is fetched again from the service by ticket number for the printout; it
        ' is not taken from ValMes.
        mesa = ws.GetMesaTicket(CInt(Frm.Numt))
        ' A table code keeps all but its first character, e.g. "M100" gives "100". A code of one
        ' character or none leaves nummesa as Nothing when it reaches the printer call.
        If mesa.Length >= 2 Then
            nummesa = mesa.Substring(1)
        End If
        Frm.ShowDialog()
        ' On success the ticket header is written if it does not exist yet, then DtFinal is passed
        ' as the lines. This DtFinal is new here and has no rows added before the call.
        If Frm.ret = True Then
            'Grabar el nuevo ticket en la tabla ticket
            NuevoTicket(CInt(ValTck(i)), DtFinal)
            If Frm.ImprimirTicket = True Then
                Dim used As New Ayuda.Imprimir
                ncliente = Frm.numcli
                ' The accounting number is read after the ticket has been written and passed to
                ' the printer along with the customer, the amount handed over, the copy count and
                ' the table number.
                numco = ws.GetNumContable(ValTck(i), Numcaja)
                used.ImprimirTicketTinUSB(10, ValTck(i), Now, Numcaja, Frm.entrega, Frm.NumCopias, ncliente, numco, nummesa, "Mesa")

            End If
            'Borrar el ticket de la cola
            QuitarDeAbiertos(ValTck(i))
            ' This runs while ValTck(i) and ValMes(i) still hold the ticket and table code.
            ' Zeroing them first would leave the ticket in the open list and the table still
            ' assigned.
            C_datos.AsignarTicketMesa(0, ValMes(i))
            ' Zeroing the ticket makes later double clicks on this slot do nothing until
            ' EstadoSalon fills it again.
            ValTck(i) = 0
            ValPre(i) = 0
            'Limpiar grid y color
            Inicializargrid(i)
        End If
    End Sub

    ''' <summary>
    ''' Opens COM1, sends the ESC p command (escape followed by "p", a pin selector and two timing
    ''' bytes), then closes the port.
    ''' </summary>
    Private Sub AbrirCajon(ByVal p_puerto As Integer)
        Dim Cajon As New SerialPort
        Try
            Cajon.PortName = "COM1"
            Cajon.Open()
            Cajon.Write(Chr(27) & Chr(112) & Chr(0) & Chr(10) & Chr(100))
        Finally
            Cajon.Close()
            Cajon.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Removes only the first entry equal to the ticket number's text. A ticket that is not in the
    ''' list is ignored.
    ''' </summary>
    Private Sub QuitarDeAbiertos(ByVal p_NumTicket As String)
        abiertossalon.Remove(p_NumTicket)
    End Sub

    ''' <summary>
    ''' Returns the slot to its free look: no lines, white grid, white label and white rows.
    ''' </summary>
    Private Sub Inicializargrid(ByVal j As Integer)
        LimpiarGrid(j)
        DarColorGrid(j, 0)
    End Sub

    ''' <summary>
    ''' ExistTicket returning less than 1 means no header exists, so one is inserted with the
    ''' payment method "EFECTIVO" before the lines. Otherwise only the lines are added to the
    ''' existing ticket.
    ''' </summary>
    Private Sub NuevoTicket(ByVal numticket As Integer, ByVal dt As DataTable)
        If C_datos.ExistTicket(numticket, Numcaja) < 1 Then
            C_datos.InsertarTicket(numticket, Numcaja, "EFECTIVO")
            C_datos.InsertarProductosTicket(dt)
        Else
            C_datos.InsertarProductosTicket(dt)
        End If
    End Sub

    ''' <summary>
    ''' Each grid handler maps its grid to slot n on page 1 and to slot n+15 on page 2. Any other
    ''' value of est does nothing.
    ''' </summary>
    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(1)
                Case 2
                    ProcCobrarTicket(16)
            End Select

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Slot 2 on page 1, slot 17 on page 2.
    ''' </summary>
    Private Sub DataGridView2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(2)
                Case 2
                    ProcCobrarTicket(17)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView3.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(3)
                Case 2
                    ProcCobrarTicket(18)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView4.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(4)
                Case 2
                    ProcCobrarTicket(19)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView5_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView5.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(5)
                Case 2
                    ProcCobrarTicket(20)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView6_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView6.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(6)
                Case 2
                    ProcCobrarTicket(21)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView7_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView7.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(7)
                Case 2
                    ProcCobrarTicket(22)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView8_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView8.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(8)
                Case 2
                    ProcCobrarTicket(23)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView9_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView9.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(9)
                Case 2
                    ProcCobrarTicket(24)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView10_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView10.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(10)
                Case 2
                    ProcCobrarTicket(25)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView11_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView11.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(11)
                Case 2
                    ProcCobrarTicket(26)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView12_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView12.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(12)
                Case 2
                    ProcCobrarTicket(27)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView13_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView13.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(13)
                Case 2
                    ProcCobrarTicket(28)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView14_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView14.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(14)
                Case 2
                    ProcCobrarTicket(29)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Last grid: slot 15 on page 1, slot 30 on page 2.
    ''' </summary>
    Private Sub DataGridView15_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView15.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    ProcCobrarTicket(15)
                Case 2
                    ProcCobrarTicket(30)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Previous page. It only acts on page 2. The shared controls are cleared first, because
    ''' EstadoSalon leaves free tables' grids and label colours as they were.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If est = 2 Then
                ClearLabel()
                ClearGrid()
                est = est - 1
                EstadoSalon(est)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Next page. It only acts while est is 0 or 1, so the page never goes past 2. The controls are
    ''' cleared before redrawing, for the same reason as the previous-page button.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If est <= 1 And est >= 0 Then
                ClearLabel()
                ClearGrid()
                est = est + 1
                EstadoSalon(est)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
