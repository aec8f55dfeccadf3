' Shows the open tickets of rooms as fifteen grid-and-label pairs and settles them. Salon reads
' the room list from the web service and takes one batch of fifteen rows. For each room with a
' ticket, it binds the product lines to a grid, writes code, ticket and total to the matching
' label, and caches them in the ValTck, ValPre and ValMes arrays. The est field records which
' batch is on screen, so a double-click on grid k charges slot k or k+15. ProcCobrarTicket reads
' those arrays and runs the Cobros dialog; on success it saves and may print, then frees the room
' and resets the grid.
Imports Ayuda
Imports ClassDatos
Public Class Frmhab
    Dim C_datos As New Datos
    ''' <summary>
    ''' Must be set before the form loads, because Salon, called from Load, passes it to
    ''' GetProductosTicket1, and ProcCobrarTicket passes it on to the dialog, the printer and the
    ''' data calls.
    ''' </summary>
    Public Numcaja As Integer
    Dim bs As New BindingSource
    ''' <summary>
    ''' Per-slot caches indexed by slot 1 to 30, with index 0 left alone. Slots n and n+15 share one
    ''' grid and label, and est says which one is on screen. IniLabel fills these arrays and
    ''' ProcCobrarTicket reads them, then zeroes ticket and price after charging.
    ''' </summary>
    Dim ValTck(30) As Integer
    Dim ValPre(30) As Double
    Dim ValMes(30) As String
    Dim ws As New Service
    Dim DtT As New DataTable
    ''' <summary>
    ''' Holds ticket numbers as text; QuitarDeAbiertos removes a ticket once it has been charged.
    ''' </summary>
    Public abiertosBarra As New List(Of String)  'lista de los que hay en la barra
    ''' <summary>
    ''' 1 while slots 1-15 are shown, 2 while slots 16-30 are shown. Button3 and Button1 set it only
    ''' after Salon returns without error, so a failed reload keeps the previous value.
    ''' </summary>
    Dim est As Integer = 1

    ''' <summary>
    ''' Fixes the form's position and size, then shows the first batch, which matches est's starting
    ''' value of 1. Any error is shown in a message box and the form stays open.
    ''' </summary>
    Private Sub Salon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            MinimizeBox = False
            MaximizeBox = False
            Me.Top = 40
            Me.Left = 20
            Me.Width = 949
            Me.Height = 683

            Call Salon(1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads one batch of rooms into the fifteen grid and label pairs. Row i of the service table
    ''' becomes slot i+1, so BuscarGrid and BuscarLabel pick the control and IniLabel fills the
    ''' slot's cache entries. The service table must hold at least posFin+1 rows, or Rows(i) throws
    ''' and the caller's message box reports it.
    ''' </summary>
    Private Sub Salon(ByVal LIMITE As Integer)    '1:La primera tanda 15 mesas  2: la segunda tanda 15 mesas 

        Dim DsHabitacion As New DataSet
        Dim DtHabitacion As New DataTable
        DsHabitacion = ws.GetHabitacion
        DtHabitacion = DsHabitacion.Tables(0)


        Dim Ds As New DataSet
        Dim PosIni As Integer
        Dim posFin As Integer
        Dim importe As Double
       
        Ds = New DataSet

        ' LIMITE 1 reads rows 0-14 into slots 1-15, and LIMITE 2 reads rows 15-29 into slots
        ' 16-30. For example, LIMITE 2 with row 17 gives slot 18, shown in DataGridView3 and
        ' Label3. Any value without a case leaves both bounds at 0, so only row 0 is read.
        Select Case LIMITE
            Case 1
                PosIni = 0
                posFin = 14
            Case 2
                PosIni = 15
                posFin = 29
            Case 3
                PosIni = 30
                posFin = 44
        End Select

        For i As Integer = PosIni To posFin
            ' A TckMes above zero marks a room with an open ticket; zero or less is treated as a
            ' free room.
            If DtHabitacion.Rows(i).Item("TckMes") > 0 Then
                Ds = C_datos.GetProductosTicket1(DtHabitacion.Rows(i).Item("TckMes"), Numcaja, i + 1)
                ' Binds the table at position i of the returned dataset to the slot's grid.
                ProductosGrid(i, Ds.Tables(i))
                ' The label total comes from the same table the grid shows, so the two agree.
                importe = InmTicket(Ds.Tables(i))
                IniLabel(i + 1, DtHabitacion.Rows(i).Item("CodMes"), DtHabitacion.Rows(i).Item("TckMes"), importe)
            Else
                ' An empty ticket string tells IniLabel to show only the room code and to zero the
                ' slot's cached ticket and price.
                IniLabel(i + 1, DtHabitacion.Rows(i).Item("CodMes"), "", "")
            End If
        Next

    End Sub

    ''' <summary>
    ''' Binding has to come before IniGrid, because IniGrid finds columns by name and those columns
    ''' exist only once the table is bound. Grids loaded here are always styled green (c = 1).
    ''' </summary>
    Private Sub ProductosGrid(ByVal i As Integer, ByVal dta As DataTable)
        BuscarGrid(i + 1).DataSource = dta
        IniGrid(i + 1, 1)
    End Sub

    ''' <summary>
    ''' Maps a slot number to its grid. Slots 1-15 map directly and 16-30 wrap by subtracting 15, so
    ''' slot 22 gives DataGridView7. Any other number returns Nothing, and a caller that uses the
    ''' result then throws NullReferenceException.
    ''' </summary>
    Private Function BuscarGrid(ByVal n As Integer) As DataGridView
        Select Case n
            Case 1
                Return DataGridView1
            Case 2
                Return DataGridView2
            Case 3
                Return DataGridView3
            Case 4
                Return DataGridView4
            Case 5
                Return DataGridView5
            Case 6
                Return DataGridView6
            Case 7
                Return DataGridView7
            Case 8
                Return DataGridView8
            Case 9
                Return DataGridView9
            Case 10
                Return DataGridView10
            Case 11
                Return DataGridView11
            Case 12
                Return DataGridView12
            Case 13
                Return DataGridView13
            Case 14
                Return DataGridView14
            Case 15
                Return DataGridView15

            Case 16
                Return DataGridView1
            Case 17
                Return DataGridView2
            Case 18
                Return DataGridView3
            Case 19
                Return DataGridView4
            Case 20
                Return DataGridView5
            Case 21
                Return DataGridView6
            Case 22
                Return DataGridView7
            Case 23
                Return DataGridView8
            Case 24
                Return DataGridView9
            Case 25
                Return DataGridView10
            Case 26
                Return DataGridView11
            Case 27
                Return DataGridView12
            Case 28
                Return DataGridView13
            Case 29
                Return DataGridView14
            Case 30
                Return DataGridView15
        End Select
    End Function

    ''' <summary>
    ''' Same slot-to-control mapping as BuscarGrid, for labels: slot 16 gives Label1 and slot 30
    ''' gives Label15. Outside 1-30, L is never assigned and Nothing is returned.
    ''' </summary>
    Private Function BuscarLabel(ByVal n As Integer) As Label
        Dim L As Label
        Select Case n
            Case 1
                L = Label1
            Case 2
                L = Label2
            Case 3
                L = Label3
            Case 4
                L = Label4
            Case 5
                L = Label5
            Case 6
                L = Label6
            Case 7
                L = Label7
            Case 8
                L = Label8
            Case 9
                L = Label9
            Case 10
                L = Label10
            Case 11
                L = Label11
            Case 12
                L = Label12
            Case 13
                L = Label13
            Case 14
                L = Label14
            Case 15
                L = Label15

            Case 16
                L = Label1
            Case 17
                L = Label2
            Case 18
                L = Label3
            Case 19
                L = Label4
            Case 20
                L = Label5
            Case 21
                L = Label6
            Case 22
                L = Label7
            Case 23
                L = Label8
            Case 24
                L = Label9
            Case 25
                L = Label10
            Case 26
                L = Label11
            Case 27
                L = Label12
            Case 28
                L = Label13
            Case 29
                L = Label14
            Case 30
                L = Label15
        End Select
        Return L
    End Function

    ''' <summary>
    ''' Clears only the text; the gold background and black text of a free slot are restored by
    ''' LimpiarGrid, which ClearGrid calls next in both batch buttons.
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
    ''' Fifteen iterations cover every control, because slots 16-30 reuse the same grids and labels.
    ''' </summary>
    Private Sub ClearGrid()
        For i As Integer = 1 To 15
            LimpiarGrid(i)
        Next
    End Sub

    ''' <summary>
    ''' Hides the key, price, discount and tax columns and shows description, quantity and line
    ''' amount in that order. A c of 0 gives white cells and any other value gives light green.
    ''' Every column name used here must exist in the bound table; a missing one makes Columns
    ''' return Nothing and the assignment throws.
    ''' </summary>
    Private Sub IniGrid(ByVal i As Integer, ByVal c As Integer)

        BuscarGrid(i).Columns("Id").Visible = False
        Dim Estilo As New DataGridViewCellStyle

        BuscarGrid(i).BackgroundColor = Color.LightGreen
        BuscarGrid(i).Columns("PtkNum").Visible = False
        BuscarGrid(i).Columns("PtkCaj").Visible = False
        BuscarGrid(i).Columns("PtkPro").Visible = False
        BuscarGrid(i).Columns("PtkPre").Visible = False
        BuscarGrid(i).Columns("PtkDto").Visible = False
        BuscarGrid(i).Columns("PtkIva").Visible = False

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
        ' N2 shows the amount with two decimals and group separators, in the current culture's
        ' format.
        BuscarGrid(i).Columns("Importe").DefaultCellStyle.Format = "N2"
        If c = 0 Then
            BuscarGrid(i).Columns("Importe").DefaultCellStyle.BackColor = Color.White
        Else
            BuscarGrid(i).Columns("Importe").DefaultCellStyle.BackColor = Color.LightGreen
        End If

        DarColorGrid(i, c)

    End Sub

    ''' <summary>
    ''' Sets the selection colours equal to the background, so a selected row does not stand out.
    ''' RowsDefaultCellStyle styles the rows already in the grid, and RowTemplate styles rows added
    ''' later. A c of 0 means white; any other value means light green.
    ''' </summary>
    Private Sub DarColorGrid(ByVal i As Integer, ByVal c As Integer)
        Dim Estilo As New DataGridViewCellStyle
        If c = 0 Then   '' blanco
            Estilo.BackColor = Color.White
            Estilo.SelectionBackColor = Color.White
            Estilo.SelectionForeColor = Color.Black
            BuscarGrid(i).RowsDefaultCellStyle = Estilo
            BuscarGrid(i).RowTemplate.DefaultCellStyle.BackColor = Color.White
            BuscarGrid(i).RowTemplate.DefaultCellStyle.SelectionBackColor = Color.White
            BuscarGrid(i).RowTemplate.DefaultCellStyle.SelectionForeColor = Color.Black

        Else      '' verde
            Estilo.BackColor = Color.LightGreen
            Estilo.SelectionBackColor = Color.LightGreen
            Estilo.SelectionForeColor = Color.Black
            BuscarGrid(i).RowsDefaultCellStyle = Estilo
            BuscarGrid(i).RowTemplate.DefaultCellStyle.BackColor = Color.LightGreen
            BuscarGrid(i).RowTemplate.DefaultCellStyle.SelectionBackColor = Color.LightGreen
            BuscarGrid(i).RowTemplate.DefaultCellStyle.SelectionForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Unbinding the data source empties the grid. The gold label with black text marks a free
    ''' slot; IniLabel later turns occupied slots aqua.
    ''' </summary>
    Private Sub LimpiarGrid(ByVal i As Integer)
        BuscarGrid(i).DataSource = Nothing
        BuscarGrid(i).BackgroundColor = Color.White
        BuscarLabel(i).BackColor = Color.Gold
        BuscarLabel(i).ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Fills a slot's label and cache entries. The label shows the room code padded with spaces,
    ''' and for an occupied room also the ticket number and total. For example, code "12", ticket
    ''' "345" and amount 6 give "    12    TICKET 345    6.00".
    ''' </summary>
    Private Sub IniLabel(ByVal i As Integer, ByVal CodMesa As String, ByVal Numticket As String, ByVal Importe As String)

        Dim n As Integer = 3
        Dim stb As String = ""
        ' The loop runs for j = 0 to 3, so stb ends up as four spaces.
        For j As Integer = 0 To n
            stb += " "
        Next
        ' A free slot gets ticket and price 0, which makes ProcCobrarTicket ignore a click on it.
        If Numticket = "" Then
            BuscarLabel(i).Text = stb & CodMesa & stb
            ValTck(i) = 0
            ValPre(i) = 0
        Else
            ' Importe reaches here as text because Salon passes a Double to a String parameter;
            ' CDbl parses it back using the current culture before formatting with a thousands
            ' separator.
            BuscarLabel(i).Text = stb & CodMesa & stb & "TICKET " & Numticket & stb & Format(CDbl(Importe), "##,##0.00")
            BuscarLabel(i).BackColor = Color.Aqua
            ValTck(i) = CInt(Numticket)
            ValPre(i) = CDbl(Importe)
            ValMes(i) = CodMesa
        End If
        BuscarLabel(i).TextAlign = ContentAlignment.MiddleCenter
    End Sub

    ''' <summary>
    ''' Sums the line totals of a ticket. PtkDto is read as a percentage, so a discount of 10
    ''' multiplies that line by 0.9. All three columns must hold numbers.
    ''' </summary>
    Private Function InmTicket(ByVal Dt As DataTable) As Double
        Dim tot As Double
        Dim importe As Double
        For i As Integer = 0 To Dt.Rows.Count - 1
            ' The line total is quantity times unit price, less the line's discount. For example,
            ' 2 × 1.50 plus 1 × 3.00 gives 6.00. An empty table returns 0.
            importe = Dt.Rows(i).Item("PtkCan") * Dt.Rows(i).Item("PtkPre") * (1 - Dt.Rows(i).Item("PtkDto") / 100)
            tot += importe
        Next
        Return tot
    End Function

    ''' <summary>
    ''' Closes the form; any error is shown in a message box.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking grid 2 charges slot 2 when the first batch is shown and slot 17 when the
    ''' second is; any other est value does nothing.
    ''' </summary>
    Private Sub DataGridView2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(2)
                Case 2  ''
                    Call ProcCobrarTicket(17)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Charges the ticket of slot i (1-30) using the values IniLabel cached. It opens the Cobros
    ''' dialog with the ticket total, the till number, the product lines and the ticket number. If
    ''' the dialog reports success, it saves the ticket, may print it, frees the room and resets the
    ''' slot.
    ''' </summary>
    Private Sub ProcCobrarTicket(ByVal i As Integer)
        Dim Cb As New Cobros
        Dim dsp As DataSet
        Dim t As String
        Dim NumCli As Integer = 0
        Dim dt As New DataTable

        ' Zero means a free slot or a ticket already charged. Because the slot is zeroed after
        ' charging, a second click on the same slot does nothing.
        If ValTck(i) = 0 Then
            Exit Sub
        End If
        Cb.TotalTicket = ValPre(i)
        Cb.Numcaja = Numcaja
        ' The product lines are read again from the data layer by ticket and till number, not
        ' taken from the grid's bound table.
        dsp = C_datos.GetProductosTicket(ValTck(i), Numcaja)   ''Ojo 
        Cb.DtPt = dsp.Tables(0)
        Cb.Numt = ValTck(i)

        ' The service must return a string here, because t.Length on Nothing throws.
        t = ws.GetsillaTicket(Cb.Numt)

        Dim Sillas As String

        ' Sillas keeps the characters after the first one, e.g. "B100" gives "100". A result of
        ' one character or none leaves Sillas as Nothing when it reaches the printer.
        If t.Length >= 2 Then
            Sillas = t.Substring(1)
        End If


        ' The dialog is modal, so everything after this line runs only once the user has closed
        ' it.
        Cb.ShowDialog()
        If Cb.ret = True Then
            ' dt is a new, empty table. NuevoTicket therefore makes sure the ticket's header
            ' exists and then inserts whatever rows dt holds.
            Call NuevoTicket(ValTck(i), dt)

            If Cb.ImprimirTicket = True Then
                Dim imp As New Imprimir
                NumCli = Cb.numcli
                ' The number passed to the printer as Nc is read from the service each time a
                ' ticket is printed.
                Dim Nc As Integer = ws.GetNumContable(ValTck(i), Numcaja)
                ' Prints with the amount handed over, the number of copies and the client number
                ' from the dialog, and with the Sillas text worked out above.
                imp.ImprimirTicketTinUSB(10, ValTck(i), Now, Numcaja, Cb.entrega, Cb.NumCopias, NumCli, Nc, Sillas, "Barra")
            End If

            ' The cleanup steps still need ValTck(i) to hold the ticket number, so zeroing the
            ' slot has to come last.
            Call QuitarDeAbiertos(ValTck(i))
            ' Assigns ticket 0 to the room whose code IniLabel stored in ValMes, which marks that
            ' room as free on the service side.
            ws.AsignarTickethabitacion(0, ValMes(i))
            Call Inicializargrid(i)
            ValTck(i) = 0
            ValPre(i) = 0
        End If
    End Sub
    ''' <summary>
    ''' Opens COM1, writes one control string and closes the port. The Finally block closes and
    ''' disposes the port even when Open or Write fails; the exception still goes to the caller.
    ''' </summary>
    Private Sub AbrirCajon(ByVal p_puerto As Integer)
        Dim myport As IO.Ports.SerialPort = New IO.Ports.SerialPort
        Try
            myport.PortName = "COM1"
            myport.Open()
            ' The string is built with Chr so that control characters can be written together with
            ' the letters in one Write call.
            Dim cadena As String = Chr(27) & "p" & Chr(0) & Chr(10) & "d"
            myport.Write(cadena)
        Finally
            myport.Close()
            myport.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The integer ticket number arrives as its decimal text (345 becomes "345"). List.Remove
    ''' deletes only the first equal entry and does nothing if there is none.
    ''' </summary>
    Private Sub QuitarDeAbiertos(ByVal p_NumTicket As String)
        abiertosBarra.Remove(p_NumTicket)
    End Sub

    ''' <summary>
    ''' Leaves the slot looking free: unbound, white and with a gold label.
    ''' </summary>
    Private Sub Inicializargrid(ByVal j As Integer)

        LimpiarGrid(j)
        DarColorGrid(j, 0)
    End Sub

    ''' <summary>
    ''' ExistTicket returning 1 or more counts as an existing header, so only product lines are
    ''' added. Otherwise a header with the fixed text "EFECTIVO" is created first, so product rows
    ''' always have a ticket to belong to.
    ''' </summary>
    Private Sub NuevoTicket(ByVal numticket As Integer, ByVal dt As DataTable)
        If C_datos.ExistTicket(numticket, Numcaja) >= 1 Then
            C_datos.InsertarProductosTicket(dt)
        Else
            C_datos.InsertarTicket(numticket, Numcaja, "EFECTIVO")
            C_datos.InsertarProductosTicket(dt)
        End If
    End Sub

    
    ''' <summary>
    ''' Grid 1 charges slot 1 in the first batch and slot 16 in the second; each of the grid
    ''' handlers below follows the same k or k+15 pattern.
    ''' </summary>
    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(1)
                Case 2  ''
                    Call ProcCobrarTicket(16)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView3.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(3)
                Case 2  ''
                    Call ProcCobrarTicket(18)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView4.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(4)
                Case 2  ''
                    Call ProcCobrarTicket(19)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView5_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView5.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(5)
                Case 2  ''
                    Call ProcCobrarTicket(20)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView6_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView6.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(6)
                Case 2  ''
                    Call ProcCobrarTicket(21)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView7_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView7.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(7)
                Case 2  ''
                    Call ProcCobrarTicket(22)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView8_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView8.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(8)
                Case 2  ''
                    Call ProcCobrarTicket(23)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView9_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView9.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(9)
                Case 2  ''
                    Call ProcCobrarTicket(24)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView10_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView10.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(10)
                Case 2  ''
                    Call ProcCobrarTicket(25)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView11_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView11.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(11)
                Case 2  ''
                    Call ProcCobrarTicket(26)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView12_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView12.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(12)
                Case 2  ''
                    Call ProcCobrarTicket(27)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView13_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView13.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(13)
                Case 2  ''
                    Call ProcCobrarTicket(28)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView14_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView14.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(14)
                Case 2  ''
                    Call ProcCobrarTicket(29)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Grid 15 maps to slot 15 or slot 30, the highest index the cache arrays hold.
    ''' </summary>
    Private Sub DataGridView15_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView15.MouseDoubleClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(15)
                Case 2  ''
                    Call ProcCobrarTicket(30)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the first batch. The labels and grids are cleared first because IniLabel colours only
    ''' occupied slots, so without clearing, rooms from the other batch would stay aqua. est changes
    ''' only after Salon succeeds.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Call ClearLabel()
            Call ClearGrid()
            Call Salon(1)
            est = 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the second batch, slots 16-30, in the same fifteen controls, then sets est to 2 so
    ''' clicks charge slots k+15.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Call ClearLabel()
            Call ClearGrid()
            Call Salon(2)
            est = 2
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A click on cell content in grid 2 also starts charging, just like a double-click. In this
    ''' form, grid 2 is the only grid with this handler.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        Try
            Select Case est
                Case 1
                    Call ProcCobrarTicket(2)
                Case 2  ''
                    Call ProcCobrarTicket(17)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
