' Lists cash sessions and their tickets for a chosen date range in an Infragistics grid, and lets
' the user save edits, reprint tickets, open ticket details and start a session close. A search
' formats the two date pickers, fetches a typed dataset from a web service and binds its sessions
' table to the grid. Saving later sends only the rows changed since that load. Each row action
' reads the grid's active row and checks its band key to tell a session row ("Cajas") from a
' ticket row ("Cajas_Tickets"). Handlers catch exceptions and show their message in a message box.
Imports Infragistics.Win.UltraWinGrid
Public Class FrmControlTickets

    Private datini As String
    Private datfin As String
    ''' <summary>
    ''' Helper whose SaveCajas and GetTicketsCaja calls store edited sessions and list a session's
    ''' tickets.
    ''' </summary>
    Private Cdatos As New Ayuda.Datos

    ''' <summary>
    ''' Dataset shown in the grid. A search replaces it, and its row states track user edits until
    ''' they are saved.
    ''' </summary>
    Private DsCT As ClassDatos.DsControlTickets
    ''' <summary>
    ''' Holds only the rows changed in DsCT at save time, or Nothing when there are none.
    ''' </summary>
    Private DsCTcambios As ClassDatos.DsControlTickets
    ''' <summary>
    ''' Name of the table in DsCT that the grid shows at its top level.
    ''' </summary>
    Private Dc As String = "cajas"
    Private Dt As String = "Tickets"
    Private Dpt As String = "ProductosTicket"

    Private CajaBindingSource As BindingSource
    Private TicketsBindingSource As BindingSource
    Private RelBindingSource As BindingSource

    Private Numcaja As Integer
    Private Numticket As Integer
    Private FechaTicket As Date
    Private NCon As Integer

    ''' <summary>
    ''' Wraps the current DsCT in a new BindingSource on each call, so the grid shows the most
    ''' recently loaded dataset rather than an earlier one.
    ''' </summary>
    Private Sub enlaceDatos()
        CajaBindingSource = New BindingSource(DsCT, Dc)
        UltraGrid1.DataSource = CajaBindingSource
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click

        Dim ResultadoDt As New DataSet


        Try

            Me.Cursor = Cursors.WaitCursor

            ' capturar la actualizacion de los datos

            DsCTcambios = CType(DsCT.GetChanges(), ClassDatos.DsControlTickets)

            ' asignar los datos al dataset original
            If DsCTcambios IsNot Nothing Then

                ' Only the changed rows are passed on. GetChanges yields Nothing when no row was
                ' added, edited or deleted, and that case goes to the message below.
                Cdatos.SaveCajas(DsCTcambios)

                ' AcceptChanges runs only after SaveCajas returns. A failed save leaves the rows
                ' marked as changed, so the next save sends them again. After a successful save, a
                ' second click finds no changes.
                DsCT.AcceptChanges()

            Else
                Me.Cursor = Cursors.Default
                MsgBox("No se han detectado cambios que guardar")
            End If
            ' Resets the cursor on the save path. The other path already reset it before showing
            ' its message box.
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception

            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub AbrirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        Try


            buscar()
        Catch ex As Exception

            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub buscar()
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Each picker value is sent to the service as text, year first, then two-digit month and
        ' day.
        datini = Format(dtini.Value, "yyyy/MM/dd")
        datfin = Format(dtfin.Value, "yyyy/MM/dd")

        ' Assigning the new dataset drops any unsaved edits held in the previous DsCT.
        DsCT = Ayuda.Listas.Ws.GetCajas222(datini, datfin)
        ' The grid is rebound even with no sessions in the range, so it shows the new, empty set
        ' held in DsCT.
        enlaceDatos()
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            Me.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Prints every ticket of the selected session. It fetches the session's tickets through
    ''' GetTicketsCaja and calls the printer once per returned row, in table order. For a ticket row
    ''' it does nothing.
    ''' </summary>
    Private Sub ImprimirCajaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim imp As New Ayuda.Imprimir
        Dim datosTicket As New DataTable
        Dim Numcaja As Integer
        Dim Numticket As Integer
        Dim contador As Integer
        Dim Cantidad As Integer
        Try

            If UltraGrid1.ActiveRow IsNot Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "Cajas" Then

                    If UltraGrid1.ActiveRow.Cells("CajNum").Value.ToString <> "" Then


                        ' The empty-text check above keeps a blank (DBNull) cell from reaching
                        ' this implicit Integer conversion.
                        Numcaja = UltraGrid1.ActiveRow.Cells("CajNum").Value
                        datosTicket = Cdatos.GetTicketsCaja(Numcaja)

                        For i As Integer = 0 To datosTicket.Rows.Count - 1
                            Numticket = datosTicket.Rows(i).Item("TckNum")
                            ' A ticket whose Fecha is empty prints with a fixed fallback date
                            ' instead of failing the conversion.
                            If datosTicket.Rows(i).Item("Fecha").ToString <> "" Then
                                FechaTicket = datosTicket.Rows(i).Item("Fecha").ToString
                            Else
                                FechaTicket = CDate("01/01/1900")
                            End If
                            ' Printing a whole session passes 21 as the first argument, where the
                            ' single-ticket reprints pass 10. The last two arguments are "S" and
                            ' an empty label.
                            imp.ImprimirTicketTinUSB(21, Numticket, FechaTicket, Numcaja, 0, 1, False, False, "S", "")
                        Next

                    Else
                        MsgBox("Seleccione una caja")
                    End If
                Else
                    'SMS Seleccione una caja
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reprints one ticket from a ticket row, using its number, session and date cells.
    ''' </summary>
    Private Sub ImprimirTicketToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            If UltraGrid1.ActiveRow IsNot Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "Cajas_Tickets" Then

                    If UltraGrid1.ActiveRow.Cells("TckNum").Value.ToString <> "" Then


                        Dim Numticket As Integer = UltraGrid1.ActiveRow.Cells("TckNum").Value
                        Dim Numcaja As Integer = UltraGrid1.ActiveRow.Cells("TckCaj").Value
                        ' Fecha goes into the form-level FechaTicket field, so the value stays
                        ' after the handler returns until the next print overwrites it.
                        FechaTicket = UltraGrid1.ActiveRow.Cells("Fecha").Value


                        Dim imp As New Ayuda.Imprimir
                        imp.ImprimirTicketTinUSB(10, Numticket, FechaTicket, Numcaja, 0, 1, False, False, "S", "")


                    Else
                        MsgBox("Seleccione un ticket")
                    End If
                Else
                    'SMS Seleccione una caja
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Opens FrmDetalleTicket modally for the selected ticket, using the same checks as
    ''' ToolStripButton4_Click.
    ''' </summary>
    Private Sub VerDetalleDelTicketToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If UltraGrid1.ActiveRow IsNot Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "Cajas_Tickets" Then

                    If UltraGrid1.ActiveRow.Cells("TckNum").Value.ToString <> "" Then


                        Dim Numticket As Integer = UltraGrid1.ActiveRow.Cells("TckNum").Value
                        Dim Numcaja As Integer = UltraGrid1.ActiveRow.Cells("TckCaj").Value

                        Dim det As New FrmDetalleTicket
                        ' Both values are set before ShowDialog, so they are in place before the
                        ' detail form appears.
                        det.g_numcaja = Numcaja
                        det.g_numticket = Numticket
                        det.ShowDialog()

                    Else
                        MsgBox("Seleccione un ticket")
                    End If
                Else
                    'SMS Seleccione una caja
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens FrmListadoImportes without blocking this form. Each click creates a separate window.
    ''' </summary>
    Private Sub ListadoDeImportesIvaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim igcaja As New FrmListadoImportes
        Try
            igcaja.Show()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' Runs the same search as the open button.
            buscar()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub FrmControlTickets_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.WindowState = FormWindowState.Maximized
            ' Both pickers start on today's date, so a search made straight away asks for a single
            ' day.
            dtini.Value = Now.Date
            dtfin.Value = Now.Date
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ExportarCajasAExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub graficoV()

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim igcaja As New FrmListadoImportes
        Try
            igcaja.Show()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim igcaja As New FrmListadoImportes
        Try
            igcaja.Show()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UltraGrid1_BeforeRowsDeleted(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGrid1.BeforeRowsDeleted
        ' Turning off the grid's built-in prompt leaves this dialog as the only confirmation. For
        ' example, deleting three rows asks "Borrando 3 fila(s). Continuar ?", and No cancels the
        ' whole deletion. Deleted rows stay pending in DsCT until the save button sends them.
        e.DisplayPromptMsg = False
        Dim result As DialogResult = MessageBox.Show("Borrando " + e.Rows.Length.ToString() + " fila(s). Continuar ?", "Eliminar ticket?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If (DialogResult.No = result) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Reprints the selected ticket together with its table or bar location, which comes from the
    ''' mesa cell.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim mesa As String = ""
        Dim Numcaja As Integer
        Dim Numticket As Integer
        Dim contador As Integer
        Dim Cantidad As Integer
        Dim mesabarra As String = "0"
        Dim MesaOBarra As String = ""
        Try

            If UltraGrid1.ActiveRow IsNot Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "Cajas_Tickets" Then

                    If UltraGrid1.ActiveRow.Cells("TckNum").Value.ToString <> "" Then

                        Numticket = UltraGrid1.ActiveRow.Cells("TckNum").Value
                        Numcaja = UltraGrid1.ActiveRow.Cells("TckCaj").Value
                        FechaTicket = UltraGrid1.ActiveRow.Cells("Fecha").Value
                        ' mesa must hold at least one character. An empty string makes
                        ' Substring(0, 1) throw, and the catch shows the message.
                        mesa = UltraGrid1.ActiveRow.Cells("mesa").Value


                        Dim imp As New Ayuda.Imprimir
                        Dim cad As String = mesa.Substring(0, 1)
                        ' A location starting with "M" prints as MESA, and one starting with "B"
                        ' prints as BARRA. Everything after the prefix is kept, so "M3" gives "3"
                        ' and "M12" gives "12". Any other prefix prints with "0" and no label.
                        Select Case cad
                            Case "M"
                                MesaOBarra = "MESA"
                                mesabarra = mesa.Substring(1)
                            Case "B"
                                MesaOBarra = "BARRA"
                                mesabarra = mesa.Substring(1)
                        End Select
                        ' Unlike the other reprints, the location number and its label take the
                        ' place of "S" and the empty string.
                        imp.ImprimirTicketTinUSB(10, Numticket, FechaTicket, Numcaja, 0, 1, False, False, mesabarra, MesaOBarra)


                    Else
                        MsgBox("Seleccione un ticket")
                    End If
                Else
                    'SMS Seleccione una caja
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' ProcCierreCaja shows no error message of its own, so any exception it throws is reported
    ''' here.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Trap any exception that may occur.
        Try
            ProcCierreCaja()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the modal ticket detail for a ticket row. It follows the same steps as
    ''' VerDetalleDelTicketToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            If UltraGrid1.ActiveRow IsNot Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "Cajas_Tickets" Then

                    If UltraGrid1.ActiveRow.Cells("TckNum").Value.ToString <> "" Then


                        Dim Numticket As Integer = UltraGrid1.ActiveRow.Cells("TckNum").Value
                        Dim Numcaja As Integer = UltraGrid1.ActiveRow.Cells("TckCaj").Value

                        Dim det As New FrmDetalleTicket
                        det.g_numcaja = Numcaja
                        det.g_numticket = Numticket
                        det.ShowDialog()

                    Else
                        MsgBox("Seleccione un ticket")
                    End If
                Else
                    'SMS Seleccione una caja
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each click creates a separate FrmListadoImportes window, shown without blocking this
        ' form.
        Dim IrCaja As New FrmListadoImportes
        Try
            IrCaja.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Opens CerrarCaja modally for the active session row and passes it that session's number and
    ''' date. For a ticket row, no active row or an empty CajNum, it returns without a message.
    ''' </summary>
    Private Sub ProcCierreCaja()

        If UltraGrid1.ActiveRow IsNot Nothing Then

            If UltraGrid1.ActiveRow.Band.Key = "Cajas" Then

                If UltraGrid1.ActiveRow.Cells("CajNum").Value.ToString <> "" Then

                    Dim ac As CerrarCaja
                    Dim NCaja As Integer
                    Dim Fecha As Date


                    ac = New CerrarCaja()

                    ac.v_Numcaja = UltraGrid1.ActiveRow.Cells("CajNum").Value
                    ac.v_fechaCaja = UltraGrid1.ActiveRow.Cells("CajDat").Value
                    ac.StartPosition = FormStartPosition.CenterScreen
                    ac.ShowDialog()

                End If
            End If
        End If

    End Sub
End Class
