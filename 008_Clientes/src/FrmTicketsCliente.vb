Imports System.Windows.Forms
Public Class FrmTicketsCliente
    ''' <summary>
    ''' Numcli and Nomcli are read in inicio during Load, so the caller must set them before the
    ''' form is shown; Fecha is overwritten from the calendar on each print.
    ''' </summary>
    Public Numcli As Integer
    Public Nomcli As String
    Public Fecha As DateTime
    Dim TicketBindingSource As BindingSource
    Private Ws As New ClassDatos.Service
    Private DsCT As DataSet
    Dim Dc As String = "cajas"
    Dim Dt As String = "Tickets"
    ''' <summary>
    ''' CADTck and CADTckCaja hold parallel parenthesised, comma-separated lists of ticket numbers
    ''' and their cajas, rebuilt by ObtSelTickets before each print.
    ''' </summary>
    Dim CADTck As String = "("
    Dim CADTckCaja As String = "("
    Dim CADTckFecha As String = "("
    ' Serie ("F"/"B") del número de factura que muestra TxtNumfac.
    Dim Clase As String = "F"
    Private Sub FrmTicketsCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            inicio()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
       
    End Sub
    ''' <summary>
    ''' Builds the form state in order: the grid and total need DsCT loaded first, and the IVA combo
    ''' must be bound before its value can pick the serie.
    ''' </summary>
    Private Sub inicio()
        Dim tipo As String = "F"
        Clase = tipo
        Me.CenterToScreen()
        Me.Text = Me.Text & "  " & Nomcli
        DsCT = Ws.GetticketsClente(Numcli)
        enlaceDatos()
        total()
        GetIva()
        ' A non-numeric IVA text leaves the serie as "F"; only a value of zero or less switches it
        ' to "B".
        If IsNumeric(CmbIVA.Text) AndAlso CInt(CmbIVA.Text) <= 0 Then tipo = "B"
        Clase = tipo
        ' The year argument is the last two digits of the current year, e.g. 2024 gives "24"; the
        ' box shows one more than the number the service returns.
        TxtNumfac.Text = Ws.GetNumMaxFactura(tipo, Date.Now.Year.ToString.Substring(2)) + 1
        UltraCalendarCombo1.Value = Now
    End Sub
    Private Sub enlaceDatos()
        DataGridView1.DataSource = DsCT.Tables(0)
    End Sub
    ''' <summary>
    ''' Sums the importe column of every loaded ticket, not only the selected ones, and shows it
    ''' with thousands separators.
    ''' </summary>
    Private Sub total()
        Dim Total_F As Double = 0
        For I As Integer = 0 To DsCT.Tables(0).Rows.Count - 1
            Total_F += CDbl(DsCT.Tables(0).Rows(I).Item("importe"))
        Next
        TextBox1.Text = Format(Total_F, "n")
    End Sub
    ''' <summary>
    ''' Walks all grid rows and appends the number and caja of each selected row whose TckNum is
    ''' above zero, keeping both lists in the same order.
    ''' </summary>
    Private Sub ObtSelTickets()
        Dim tck As Integer
        Dim caja As Integer
        Dim Primera As Boolean = True
        CADTck = "("
        CADTckCaja = "("
        For I As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(I).Selected Then
                If DataGridView1.Rows(I).Cells("TckNum").Value > 0 Then
                    tck = DataGridView1.Rows(I).Cells("TckNum").Value
                    caja = DataGridView1.Rows(I).Cells("TckCaj").Value
                    CADTck = CADTck & tck.ToString & ","
                    CADTckCaja = CADTckCaja & caja.ToString & ","
                Else
                    Continue For
                End If
            End If
        Next
        ' Closing each list with -50 absorbs the trailing comma, e.g. tickets 12 and 15 on caja 3
        ' give "(12,15,-50)" and "(3,3,-50)"; with nothing selected the list is "(-50)".
        CADTck = CADTck & "-50)"
        CADTckCaja = CADTckCaja & "-50)"
    End Sub
    Private Sub ImprimirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripButton.Click
        Dim DsPT2 As New DataSet
        Try
            Me.Cursor = Cursors.WaitCursor
            ObtSelTickets()
            ' The character after the opening parenthesis is "-" only when no ticket was added, so
            ' printing stops here with an empty selection.
            If CADTck.Substring(1, 1) = "-" Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            DsPT2 = Ws.GetProdticketsClente(Numcli, CADTck, CADTckCaja)
            Dim Imp As New CImp
            Imp.g_Iva = CmbIVA.Text
            Imp.g_NumFac = TxtNumfac.Text
            Imp.DtPt2 = DsPT2.Tables(0)
            Fecha = UltraCalendarCombo1.Text
            Imp.g_Fecha = Fecha
            Imp.serie = Clase
            Imp.ImprimirFactura(-1, -1, Numcli)
            ' After the invoice is printed the printed tickets are detached from the client, and
            ' the list and total are reloaded so they no longer appear.
            Ws.QuitarTicketsCliente(Numcli, CADTck, CADTckCaja)
            DsCT = Ws.GetticketsClente(Numcli)
            enlaceDatos()
            total()
            ' Calling the handler directly recomputes the serie and the next invoice number from
            ' the current IVA value.
            CmbIVA_TextChanged(CmbIVA, EventArgs.Empty)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub GetIva()
        Dim DsRE As New DataSet
        DsRE = Ws.GetRE
        CmbIVA.DataSource = DsRE.Tables(0)
        CmbIVA.DisplayMember = "valor"
        CmbIVA.ValueMember = "valor"
    End Sub
    Private Sub CmbIVA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbIVA.TextChanged
        Try
            If CmbIVA IsNot Nothing Then
                ' The combo text can show the row type name rather than a value while binding;
                ' such text is ignored, and any other non-numeric text makes CInt throw into the
                ' catch.
                If CmbIVA.Text <> "System.Data.DataRowView" Then
                    If CInt(CmbIVA.Text) > 0 Then
                        Clase = "F"
                    Else
                        Clase = "B"
                    End If
                    TxtNumfac.Text = Ws.GetNumMaxFactura(Clase, Date.Now.Year.ToString.Substring(2)) + 1
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub AbrirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        Try
            DsCT = Ws.GetticketsClente(Numcli)
            enlaceDatos()
            total()
            TxtNumfac.Text = Ws.GetNumMaxFactura(Clase, Date.Now.Year.ToString.Substring(2)) + 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click

        Try
            Dim Result As MsgBoxResult = MsgBox("¿Esta seguro de querer desasignar el ticket del cliente?", MsgBoxStyle.YesNo, "Advertencia")
            Select Case Result
                Case MsgBoxResult.Yes
                    ' Acts on the current row only, not the whole selection, passing 0 as the
                    ' third argument.
                    Ws.ActClienteTicket(DataGridView1.CurrentRow.Cells("TckNum").Value, DataGridView1.CurrentRow.Cells("TckCaj").Value, 0)
                    DsCT = Ws.GetticketsClente(Numcli)
                    enlaceDatos()
                    total()
                Case MsgBoxResult.No
                    Exit Sub
            End Select
        Catch ex As Exception
            MsgBox("No se ha podido desasignar el ticket")
        End Try

    End Sub
    Private Function CalculoSeleccion(ByVal DRC As DataGridViewSelectedRowCollection) As Double
        Dim Total As Double
        For I As Integer = 0 To DRC.Count - 1
            Total += DRC(I).Cells("importe").Value
        Next
        Return Total
    End Function
    ''' <summary>
    ''' Replaces the full total written by total with the sum of the selected rows, so TextBox1
    ''' shows whichever of the two ran last.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        Try
            Dim DRC As DataGridViewSelectedRowCollection = DataGridView1.SelectedRows
            Dim Total As Double = CalculoSeleccion(DRC)
            TextBox1.Text = Format(Total, "n")
        Catch ex As Exception
            MsgBox("No se ha podido recalcular el total de filas seleccionadas")
        End Try
    End Sub
End Class
