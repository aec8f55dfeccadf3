''' <summary>
''' Shows, in three linked grids, the cajas in a date range with the sum of their product lines, the
''' tickets of the selected caja, and the product lines of the selected ticket, with a total box for
''' each grid. The search button builds the caja query from the two date pickers and binds it
''' through bs. Selecting or clicking a caja reloads its tickets via ActTickets, and selecting a
''' ticket reloads its products via ActProductos. Each reload is followed by CalculoTotales, which
''' re-sums whatever rows the grids now show. The load handler binds every grid once before its
''' Inicializar routine runs, because those routines reach columns by name.
''' </summary>
Public Class Tickets

    ''' <summary>
    ''' Binding source for the caja grid; the search button rebinds DataGridView1 to it each time it
    ''' runs.
    ''' </summary>
    Private bs As New BindingSource
    ''' <summary>
    ''' Holds the tickets of the selected caja for DataGridView2. The toolbar handler casts its
    ''' DataSource back to DataTable, so it must hold one when that button is pressed.
    ''' </summary>
    Private bs2 As New BindingSource
    ''' <summary>
    ''' Holds the product lines of the selected ticket for DataGridView3, and is read back as a
    ''' DataTable the same way as bs2.
    ''' </summary>
    Private bs3 As New BindingSource

    Private Sub Tickets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'No dejamos maximizar y Minimizar
            Me.WindowState = FormWindowState.Maximized
            ' The form is already maximized, so removing both caption boxes takes away the buttons
            ' for changing its size.
            Me.MaximizeBox = False
            Me.MinimizeBox = False

            ' Iniciamos los controles de fecha con la fecha actual del sistema
            Me.Fecha1.Checked = True
            ' Both pickers start checked and set to today, so an immediate search filters CajDat
            ' >= today and <= today.
            Me.Fecha2.Checked = True
            Me.Fecha1.Value = Now.Date
            Me.Fecha2.Value = Now.Date

            ' This local variable, not the field bs, is what the caja grid is bound to at load;
            ' the field is bound only by the search button.
            Dim bs As New BindingSource

            'Inicialización de Grid Cajas y tickets
            bs.DataSource = IniGrig()
            Me.DataGridView1.DataSource = bs

            'Incializar el Grid Cajas
            InicializarGridCaja()
            ' Binds the tickets grid with caja number -1 so that its TckNum and Expr1 columns
            ' exist before InicializarGridTickets configures them.
            Tickets_Caja(-1)

            'Incializar el grid Tickets
            InicializarGridTickets()
            ' Ticket -100 in caja -1 binds DataGridView3's columns, so
            ' InicializarGridProductosTicket can hide and format them by name.
            Productos_Tickets(-100, -1)

            'Incializar el grid productos tickets
            InicializarGridProductosTicket()

            'Calculo de totales
            CalculoTotales()
            Me.DataGridView1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets order, caption, width and alignment of the caja grid's columns by name. A name missing
    ''' from the bound query makes Columns(name) return Nothing, and the next property access then
    ''' throws. Expr1 uses the format ##,##0.00, so 1234.5 shows as 1,234.50, with separators from
    ''' the current culture.
    ''' </summary>
    Private Sub InicializarGridCaja()
        ' Se genera las columnas del Grids de Cajas
        Me.DataGridView1.Columns("CajNum").DisplayIndex = 0
        Me.DataGridView1.Columns("CajNum").HeaderText = "CAJA Nº"
        Me.DataGridView1.Columns("CajNum").Width = 100
        Me.DataGridView1.Columns("CajNum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        Me.DataGridView1.Columns("CajDat").DisplayIndex = 1
        Me.DataGridView1.Columns("CajDat").HeaderText = "FECHA CAJA"
        Me.DataGridView1.Columns("CajDat").Width = 160
        Me.DataGridView1.Columns("CajDat").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Me.DataGridView1.Columns("CajCer").DisplayIndex = 2
        Me.DataGridView1.Columns("CajCer").HeaderText = "ESTADO CAJA"
        Me.DataGridView1.Columns("CajCer").Width = 140
        Me.DataGridView1.Columns("CajCer").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Me.DataGridView1.Columns("Expr1").DisplayIndex = 3
        Me.DataGridView1.Columns("Expr1").HeaderText = "IMPORTE"
        Me.DataGridView1.Columns("Expr1").Width = 100
        Me.DataGridView1.Columns("Expr1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("Expr1").DefaultCellStyle.Format = "##,##0.00"

    End Sub

    ''' <summary>
    ''' Same layout for the tickets grid, which expects the ticket query to return TckNum and Expr1
    ''' columns.
    ''' </summary>
    Private Sub InicializarGridTickets()
        ' Se genera las columnas del Grids de tickets
        Me.DataGridView2.Columns("TckNum").DisplayIndex = 0
        Me.DataGridView2.Columns("TckNum").HeaderText = "TICKET Nº"
        Me.DataGridView2.Columns("TckNum").Width = 100
        Me.DataGridView2.Columns("TckNum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        Me.DataGridView2.Columns("Expr1").DisplayIndex = 1
        Me.DataGridView2.Columns("Expr1").HeaderText = "IMPORTE"
        Me.DataGridView2.Columns("Expr1").Width = 100
        Me.DataGridView2.Columns("Expr1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView2.Columns("Expr1").DefaultCellStyle.Format = "##,##0.00"

    End Sub

    ''' <summary>
    ''' Hides Id, PtkNum and Ptkcaj, which the product query returns but the grid does not display.
    ''' The remaining columns are shown in the order code, description, quantity, price, amount.
    ''' </summary>
    Private Sub InicializarGridProductosTicket()
        ' Se genera las columnas del Grids de productos
        Me.DataGridView3.Columns("Id").Visible = False
        Me.DataGridView3.Columns("PtkNum").Visible = False
        Me.DataGridView3.Columns("Ptkcaj").Visible = False

        Me.DataGridView3.Columns("PtkPro").DisplayIndex = 0
        Me.DataGridView3.Columns("PtkPro").HeaderText = "CODIGO"
        Me.DataGridView3.Columns("PtkPro").Width = 110

        Me.DataGridView3.Columns("Despro").DisplayIndex = 1
        Me.DataGridView3.Columns("Despro").HeaderText = "ARTÍCULO"
        Me.DataGridView3.Columns("Despro").Width = 175

        Me.DataGridView3.Columns("PtkCan").DisplayIndex = 2
        Me.DataGridView3.Columns("PtkCan").HeaderText = "CANT"
        Me.DataGridView3.Columns("PtkCan").Width = 65
        Me.DataGridView3.Columns("PtkCan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        Me.DataGridView3.Columns("PtkPre").DisplayIndex = 3
        Me.DataGridView3.Columns("PtkPre").HeaderText = "PRECIO"
        Me.DataGridView3.Columns("PtkPre").Width = 65
        Me.DataGridView3.Columns("PtkPre").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView3.Columns("PtkPre").DefaultCellStyle.Format = "##,##0.00"

        Me.DataGridView3.Columns("Importe").DisplayIndex = 4
        Me.DataGridView3.Columns("Importe").HeaderText = "IMPORTE"
        Me.DataGridView3.Columns("Importe").Width = 85
        Me.DataGridView3.Columns("Importe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView3.Columns("Importe").DefaultCellStyle.Format = "##,##0.00"

    End Sub

    ''' <summary>
    ''' Adds up the EXPR1 cell of every caja row, skipping missing cells, Nothing and values whose
    ''' text is empty. A DBNull value prints as an empty string, so it is skipped: rows holding
    ''' 10.5, DBNull and 4 give 14.5. A non-numeric text would make CDbl throw.
    ''' </summary>
    Private Function Totalcajas() As Double
        ' Función que calcula el total de las cajas
        Dim Fila As Integer
        Dim nPrecio As Double
        Totalcajas = 0
        For Fila = 0 To DataGridView1.Rows.Count - 1
            If Not DataGridView1.Rows(Fila).Cells.Item("EXPR1") Is Nothing Then
                If Not DataGridView1.Rows(Fila).Cells.Item("EXPR1").Value Is Nothing Then
                    If DataGridView1.Rows(Fila).Cells.Item("EXPR1").Value.ToString <> "" Then
                        nPrecio = CDbl(DataGridView1.Rows(Fila).Cells.Item("EXPR1").Value)
                        Totalcajas = Totalcajas + nPrecio
                    End If
                End If
            End If
        Next Fila

    End Function

    ''' <summary>
    ''' Same sum over the ticket grid. Unlike Totalcajas it does not check that the cell exists, so
    ''' the EXPR1 column must already be bound, which the load handler's early binding provides.
    ''' </summary>
    Private Function TotalTickets() As Double
        ' Función que calcula el total de las tickets
        Dim Fila As Integer
        Dim nPrecio As Double
        TotalTickets = 0
        For Fila = 0 To DataGridView2.Rows.Count - 1
            ' The empty Then branch is what makes Nothing values be skipped.
            If DataGridView2.Rows(Fila).Cells.Item("EXPR1").Value Is Nothing Then
            ElseIf DataGridView2.Rows(Fila).Cells.Item("EXPR1").Value.ToString <> "" Then
                nPrecio = CDbl(DataGridView2.Rows(Fila).Cells.Item("EXPR1").Value)
                TotalTickets = TotalTickets + nPrecio
            End If
        Next Fila

    End Function

    ''' <summary>
    ''' Sums the Importe column, which the product query computes per line as quantity times price:
    ''' lines of 3 × 2.50 and 1 × 4.00 give 11.50.
    ''' </summary>
    Private Function TotalProductos() As Double
        ' Función que calcula el total de productos
        Dim Fila As Integer
        Dim nPrecioProducto As Double
        TotalProductos = 0
        For Fila = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(Fila).Cells.Item("Importe").Value Is Nothing Then
            ElseIf DataGridView3.Rows(Fila).Cells.Item("Importe").Value.ToString <> "" Then
                nPrecioProducto = CDbl(DataGridView3.Rows(Fila).Cells.Item("Importe").Value)
                TotalProductos = TotalProductos + nPrecioProducto
            End If
        Next Fila

    End Function

    ''' <summary>
    ''' Refreshes all three total boxes from the rows the grids hold right now, so it must run after
    ''' any rebinding; every event handler calls it right after reloading.
    ''' </summary>
    Private Sub CalculoTotales()
        ' Calculo de totales
        Me.TxttotalCajas.Text = Format(Totalcajas(), "##,##0.00")
        Me.TxtTotalTickets.Text = Format(TotalTickets(), "##,##0.00")
        Me.TxtTotalProductos.Text = Format(TotalProductos(), "##,##0.00")
    End Sub

    ''' <summary>
    ''' Builds the text for a #...# literal by swapping the first two two-character fields of
    ''' f.ToString and keeping four characters from position 6. It reads fixed positions, so it
    ''' expects that text to begin with two-digit day, two-digit month and four-digit year separated
    ''' by single characters: 25/03/2024 0:00:00 becomes 03/25/2024.
    ''' </summary>
    Private Function FormatoFecha(ByVal f As Date) As String
        Dim whereFecha As String
        Dim cFecha As String
        whereFecha = f.ToString
        cFecha = whereFecha.Substring(3, 2)
        cFecha = cFecha & "/"
        cFecha = cFecha & whereFecha.Substring(0, 2)
        cFecha = cFecha & "/"
        cFecha = cFecha & whereFecha.Substring(6, 4)
        Return cFecha
    End Function

    ''' <summary>
    ''' Appends conditions on Cajas.CajDat from whichever pickers are checked: both give a closed
    ''' range, one gives a single bound. p_control1 says a WHERE has been opened. p_control2 says a
    ''' condition already follows it and so decides whether the first new condition needs a leading
    ''' and; it is ByRef so the caller learns that a condition was added.
    ''' </summary>
    Private Function ControlParamFecha(ByVal p_strSql As String, ByVal p_control1 As Boolean, ByRef p_control2 As Boolean) As String
        Dim whereFecha As String
        ' No condition yet: the first condition is written without and, and p_control2 becomes
        ' True so later conditions are joined with and. With neither picker checked nothing is
        ' appended and p_control2 stays False.
        If p_control1 = True And p_control2 = False Then
            If (Fecha1.Checked = True And Fecha2.Checked = True) Then
                'Se consultan una fecha concreta
                whereFecha = " Cajas.CajDat >= #"
                p_strSql = p_strSql & whereFecha
                whereFecha = FormatoFecha(Fecha1.Value)
                p_strSql = p_strSql & whereFecha & "#"

                whereFecha = " and Cajas.CajDat <= #"
                p_strSql = p_strSql & whereFecha
                whereFecha = FormatoFecha(Fecha2.Value)
                p_strSql = p_strSql & whereFecha & "#"

                p_control2 = True
            ElseIf Fecha1.Checked = True Then
                'Se seleccionan los valores mayores a la fecha
                whereFecha = " Cajas.CajDat >= #"
                p_strSql = p_strSql & whereFecha
                whereFecha = FormatoFecha(Fecha1.Value)
                p_strSql = p_strSql & whereFecha & "#"

                p_control2 = True
            ElseIf Fecha2.Checked = True Then
                ' Serán menores
                whereFecha = " Cajas.CajDat <= #"
                p_strSql = p_strSql & whereFecha
                whereFecha = FormatoFecha(Fecha2.Value)
                p_strSql = p_strSql & whereFecha & "#"
                p_control2 = True
            End If
        ElseIf p_control1 = True And p_control2 = True Then
            If (Fecha1.Checked = True And Fecha2.Checked = True) Then
                'Se consultan una fecha concreta
                whereFecha = " and Cajas.CajDat >= #"
                p_strSql = p_strSql & whereFecha
                whereFecha = FormatoFecha(Fecha1.Value)
                p_strSql = p_strSql & whereFecha & "#"

                whereFecha = " and Cajas.CajDat <= #"
                p_strSql = p_strSql & whereFecha
                whereFecha = FormatoFecha(Fecha2.Value)
                p_strSql = p_strSql & whereFecha & "#"

            ElseIf Fecha1.Checked = True Then
                ' Serán mayores
                whereFecha = " and Cajas.CajDat >= #"
                p_strSql = p_strSql & whereFecha
                whereFecha = FormatoFecha(Fecha1.Value)
                p_strSql = p_strSql & whereFecha & "#"

            ElseIf Fecha2.Checked = True Then
                ' Serán menores
                whereFecha = " and Cajas.CajDat <= #"
                p_strSql = p_strSql & whereFecha
                whereFecha = FormatoFecha(Fecha2.Value)
                p_strSql = p_strSql & whereFecha & "#"

            End If
        End If
        Return (p_strSql)
    End Function

    Private Function ObtCajas() As DataTable
        Dim bd As New Ayuda.Datos
        Dim dtClientes As New DataTable
        Dim strGroup As String
        Dim strselect As String

        strselect = "SELECT Cajas.CajNum, Cajas.CajDat, Cajas.CajCer, SUM(ProductosTicket.Ptkcan * ProductosTicket.PtkPre) AS Expr1 " _
                     & "FROM ((Cajas " _
                              & " INNER JOIN Tickets ON Tickets.Tckcaj = Cajas.CajNum) " _
                     & "INNER JOIN ProductosTicket ON  (Tickets.TckNum = ProductosTicket.PtkNum and Tickets.Tckcaj = ProductosTicket.PtkCaj))"
        strGroup = " GROUP BY Cajas.CajNum, Cajas.CajDat, Cajas.CajCer"
        Dim Filtro As Boolean = False               ' Controla si hay filtros por parametros.
        Dim control_anter As Boolean = False        ' Controla si ya hay un where al pasar la función
        ' Primero se estudia si hay algun filtro de control las fechas
        If (Fecha1.Checked = True Or Fecha2.Checked = True) Then
            strselect = strselect & " where "
            Filtro = True
        Else
            strselect = strselect & strGroup
        End If

        ' Si ha llegado a p_strSql un where se lo pasamos a la funcion de control de where.
        If Filtro = True Then
            ' control_anter starts False because nothing follows the WHERE yet, so the first date
            ' condition gets no leading and. GROUP BY has to come after the WHERE conditions, and
            ' ORDER BY last.
            strselect = ControlParamFecha(strselect, Filtro, control_anter)
            strselect = strselect & strGroup
            strselect = strselect & (" order by Cajas.CajNum")
        End If

        dtClientes = bd.GetCajas(strselect)

        Return dtClientes
    End Function

    ''' <summary>
    ''' Loads the tickets of one caja through Ayuda.Datos into bs2 and rebinds DataGridView2,
    ''' replacing the previous caja's tickets.
    ''' </summary>
    Private Sub Tickets_Caja(ByVal p_CajaNum As Integer)
        Dim bs As New Ayuda.Datos
        Me.bs2.DataSource = bs.GetTicketsCaja(p_CajaNum)
        Me.DataGridView2.DataSource = bs2

    End Sub

    ''' <summary>
    ''' Selects product lines by both ticket number and caja, matching the two keys the caja search
    ''' joins tickets to lines on. Importe is computed in SQL as quantity times price, and rows come
    ''' ordered by Id.
    ''' </summary>
    Private Sub Productos_Tickets(ByVal p_NumTicket As Integer, ByVal p_CajaNum As Integer)
        Dim strSql As String
        Dim db As New Ayuda.Datos

        strSql = "SELECT ProductosTicket.Id, ProductosTicket.PtkPro, Productos.DesPro, ProductosTicket.PtkCan, ProductosTicket.PtkPre, ProductosTicket.PtkNum,  " _
                 & "ProductosTicket.PtkCaj, ProductosTicket.PtkCan * ProductosTicket.PtkPre AS Importe " _
                 & "FROM         (ProductosTicket INNER JOIN " _
                 & " Productos ON ProductosTicket.PtkPro = Productos.CodPro) " _
                 & "WHERE ProductosTicket.PtkNum = " & p_NumTicket _
                 & " and ProductosTicket.PtkCaj = " & p_CajaNum _
                 & " order by ProductosTicket.Id"

        Me.bs3.DataSource = db.GetProdTicket(strSql)
        Me.DataGridView3.DataSource = Me.bs3
    End Sub

    ''' <summary>
    ''' Returns the caja query result restricted to a CajDat of 01/01/1900; only the load handler
    ''' calls it, to give the caja grid its columns.
    ''' </summary>
    Private Function IniGrig() As DataTable
        Dim db As New Ayuda.Datos
        Dim strsql As String
        strsql = "SELECT Cajas.CajNum, Cajas.CajDat, Cajas.CajCer, SUM(ProductosTicket.Ptkcan * ProductosTicket.PtkPre) AS Expr1 " _
                          & "FROM ((Cajas  " _
                          & "INNER JOIN Tickets ON Tickets.Tckcaj = Cajas.CajNum) INNER JOIN ProductosTicket ON Tickets.TckNum = ProductosTicket.PtkNum) " _
        & "WHERE Cajdat=#01/01/1900# GROUP BY Cajas.CajNum, Cajas.CajDat, Cajas.CajCer"
        Dim dt As DataTable = db.GetCajas(strsql)
        Return dt
    End Function

    Private Sub ActTickets()
        '-----------------------------------------------------------------------
        ' Procedimiento para actualizar la informacion de Tickets en función de 
        ' la selección en el grid de cajas
        '-----------------------------------------------------------------------
        If Not Me.DataGridView1.CurrentRow Is Nothing AndAlso Not Me.DataGridView1.CurrentRow.Cells("CajNum") Is Nothing AndAlso Not Me.DataGridView1.CurrentRow.Cells("CajNum").Value Is Nothing Then
            If Me.DataGridView1.CurrentRow.Cells("CajNum").Value.ToString <> "" Then
                Me.Tickets_Caja(CInt(Me.DataGridView1.CurrentRow.Cells("CajNum").Value))
                ' Products are reloaded only when the caja has tickets, using DataGridView2's
                ' current row after the rebinding together with the same caja number; otherwise
                ' the product grid is left as it was.
                If Me.DataGridView2.Rows.Count >= 1 Then
                    Me.Productos_Tickets(CInt(Me.DataGridView2.CurrentRow.Cells("TckNum").Value), CInt(Me.DataGridView1.CurrentRow.Cells("CajNum").Value))
                End If
            End If
        End If
    End Sub

    Private Sub ActProductos()
        '-----------------------------------------------------------------------
        ' Procedimiento para actualizar la informacion de productos en función de 
        ' la selección en el Grid de tickets
        '-----------------------------------------------------------------------
        If Not Me.DataGridView2.CurrentRow Is Nothing AndAlso Not Me.DataGridView2.CurrentRow.Cells("TckNum").Value Is Nothing Then
            If Me.DataGridView2.CurrentRow.Cells("TckNum").Value.ToString <> "" Then
                Me.Productos_Tickets(CInt(Me.DataGridView2.CurrentRow.Cells("TckNum").Value), CInt(Me.DataGridView1.CurrentRow.Cells("CajNum").Value))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Search: rebinds the caja grid through the field bs, reloads the tickets of its current row,
    ''' and recomputes totals. The cursor is reset on both the normal and the error path.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dt As New DataTable
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = ObtCajas()
            Me.bs.DataSource = dt
            Me.DataGridView1.DataSource = bs

            'Pasamos el foco al grid
            Me.DataGridView1.Focus()
            ' With no cajas found ActTickets is skipped, so the ticket and product grids keep
            ' their earlier rows while the totals are recomputed from them.
            If Me.DataGridView1.Rows.Count >= 1 Then
                ActTickets()
            End If
            CalculoTotales()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the caja that is already selected raises no SelectionChanged, so this handler makes
    ''' a click still refresh its tickets.
    ''' </summary>
    Private Sub DataGridView1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ActTickets()
            CalculoTotales()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same for the ticket grid: a click on the current ticket still reloads its products.
    ''' </summary>
    Private Sub DataGridView2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ActProductos()
            CalculoTotales()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard moves and rebinding of the caja grid raise this event, which reloads the tickets
    ''' and totals for the new current caja.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        Try
            Me.Cursor = Cursors.WaitCursor
            ActTickets()
            CalculoTotales()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ActTickets rebinding DataGridView2 can raise this event too, so products may be reloaded
    ''' again for the new current ticket.
    ''' </summary>
    Private Sub DataGridView2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.SelectionChanged
        Try
            Me.Cursor = Cursors.WaitCursor
            ActProductos()
            CalculoTotales()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the product-line table behind bs3 to Ayuda.Datos first, then the ticket table behind
    ''' bs2. CType throws if either DataSource holds something other than a DataTable, and the
    ''' message is shown.
    ''' </summary>
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Dim db As New Ayuda.Datos
        Try
            'Actualización de base de datos
            db.ActproductosTicket(CType(bs3.DataSource, DataTable))
            db.ActTicket(CType(bs2.DataSource, DataTable))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
    End Sub

    Private Sub ImprimirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripButton.Click
        Try
            For i = 0 To DataGridView2.Rows.Count - 1

            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
