' Drives the paging and ticket actions of the point-of-sale form. One seven-button panel shows
' families, salon tables or bar seats, a family's products show in pages, lines in UltraGrid1 are
' recalculated, tickets are charged by invoice, and tickets are parked and reopened. The text of
' LB0 tells the arrow handlers which kind of page is on the panel. Salon and bar views share the
' g_hojasalon counter, while family pages are asked of the web service Ws by family code. A family
' button sets famActual and resets indiceHoja, which the product arrows then move before
' cambiarhoja redraws the products. Parked ticket numbers live in abiertos, which is filled when a
' ticket is parked, listed by the suspended-tickets dialog and handed to and back from the Salon
' form.
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class Fprincipal7
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Turns the family page number indiceHojaFam into the zero-based position of that page's first
    ''' family, at 7 families a page, and pulls indiceHojaFam into 1..Numhojasfam on the way. Page 3
    ''' of 5 gives 14. A request for page 9 of 5 is set back to page 5 and gives 28. Page 0 becomes
    ''' page 1 and gives 0.
    ''' </summary>
    Private Function ObtFamiliaHoja() As Integer
        Dim totHojas As Integer
        Dim posLista As Integer

        'Init
        posLista = 0

        If indiceHojaFam > 0 And indiceHojaFam <= Numhojasfam Then
            posLista = 7 * (indiceHojaFam - 1)
        End If

        If indiceHojaFam <= 0 Then
            posLista = 0
            indiceHojaFam = 1
        End If

        If indiceHojaFam > Numhojasfam Then
            posLista = 7 * (Numhojasfam - 1)
            indiceHojaFam = Numhojasfam
        End If

        Return posLista
    End Function

    ''' <summary>
    ''' Asks the web service for the page that holds the family on the first button, so btnfam1's
    ''' Tag must hold a family code.
    ''' </summary>
    Private Function Obthojaactualfamilia() As Integer
        Dim codfamilia As String
        codfamilia = btnfam1.Tag
        Return Ws.Gethojafamilia(codfamilia)
    End Function

    ''' <summary>
    ''' Moves g_hojasalon one page back (-1) or forward (1); any other dir keeps the current page.
    ''' Returns the 1-based number of the first table on that page, at g_familiashoja tables a page:
    ''' with 7 a page, page 3 gives 15. A page below 1 is raised to 1. Past Numhojassal the counter
    ''' is set back to the last page, and since no value is assigned on that branch, the function
    ''' returns 0.
    ''' </summary>
    Private Function Obthojaactualsalon(ByVal dir As Integer) As Integer

        Select Case dir
            Case -1
                g_hojasalon = g_hojasalon - 1
            Case 1
                g_hojasalon = g_hojasalon + 1
        End Select

        If g_hojasalon <= 0 Then
            g_hojasalon = 1
        End If

        If g_hojasalon <= Numhojassal Then
            If g_hojasalon = 1 Then
                Obthojaactualsalon = 1
            Else
                Obthojaactualsalon = (g_hojasalon - 1) * g_familiashoja + 1

            End If


        Else
            g_hojasalon = Numhojassal

        End If
    End Function

    ''' <summary>
    ''' Same paging as Obthojaactualsalon, bounded by Numhojasbar. Both functions move the one
    ''' g_hojasalon counter, so the page reached in one view is where the other view's next arrow
    ''' click starts from.
    ''' </summary>
    Private Function ObthojaactualHab(ByVal dir As Integer) As Integer

        Select Case dir
            Case -1
                g_hojasalon = g_hojasalon - 1
            Case 1
                g_hojasalon = g_hojasalon + 1
        End Select

        If g_hojasalon <= 0 Then
            g_hojasalon = 1
        End If

        If g_hojasalon <= Numhojasbar Then
            If g_hojasalon = 1 Then
                ObthojaactualHab = 1
            Else
                ObthojaactualHab = (g_hojasalon - 1) * g_familiashoja + 1

            End If


        Else
            g_hojasalon = Numhojasbar

        End If
    End Function


    ''' <summary>
    ''' Reads the kind of page from the label of the panel's first button. M1, M8 … M36 mean salon
    ''' tables (S), the same numbers with B mean bar seats (B), and any other text, such as a family
    ''' name, means families (T). Each listed number is 1 plus a multiple of 7, the first place on a
    ''' 7-button page, and the values listed cover the first six pages.
    ''' </summary>
    Private Function Obttipovista() As String
        If LB0.Text = "M1" Or LB0.Text = "M8" Or LB0.Text = "M15" Or LB0.Text = "M22" Or LB0.Text = "M29" _
        Or LB0.Text = "M36" Then
            Return "S"
        ElseIf LB0.Text = "B1" Or LB0.Text = "B8" Or LB0.Text = "B15" Or LB0.Text = "B22" Or LB0.Text = "B29" _
        Or LB0.Text = "B36" Then
            Return "B"
        Else
            Return "T"
        End If

    End Function

    ''' <summary>
    ''' Goes back one product page of famActual. indiceHoja is changed here without bounds before
    ''' cambiarhoja reads it.
    ''' </summary>
    Private Sub PBPant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBPant.Click
        Try

            indiceHoja = indiceHoja - 1
            cambiarhoja()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Acts on the column whose edit just ended. A product code loads the product line, while a
    ''' quantity or price recomputes the line amount and the ticket total. Rows with no product code
    ''' are left alone. Any error, including having no active cell, is shown in a message box.
    ''' </summary>
    Private Sub UltraGrid1_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterExitEditMode
        Try
            Dim Importe As Double
            Dim indgrid As Integer
            Dim cod As String
            If UltraGrid1.ActiveCell.Column.Key = "PtkPro" Then
                If Not UltraGrid1.ActiveRow.Cells("PtkPro").Value Is Nothing Then
                    If Not UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString = "" Then
                        cod = UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString
                        indgrid = UltraGrid1.ActiveRow.Index
                        ' The keypad is reset and the line filled for this row index, then the
                        ' code cell of the same row is made active and put back in edit mode, so
                        ' typing continues there.
                        Me.Initeclado()
                        Me.LineaProd(cod, indgrid)
                        UltraGrid1.Rows(indgrid).Cells("PtkPro").Activate()
                        UltraGrid1.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
                    End If

                End If
            End If

            If UltraGrid1.ActiveCell.Column.Key = "PtkCan" Then
                ' controlnulos puts 0 into a blank quantity or price first, so the multiplications
                ' below never meet an empty cell.
                controlnulos("PtkCan")
                If Not UltraGrid1.ActiveRow.Cells("PtkPro").Value Is Nothing Then
                    If Not UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString = "" Then
                        indgrid = UltraGrid1.ActiveRow.Index

                        ' A blank discount is stored as 0 before use.
                        If UltraGrid1.ActiveRow.Cells("PtkDto").Value.ToString = "" Then
                            UltraGrid1.ActiveRow.Cells("PtkDto").Value = 0
                        End If
                        ' Importe first holds the discount: price × quantity × Dto/100, which is
                        ' then taken off price × quantity. A price of 2.50, quantity 4 and 10 %
                        ' discount give 1.00 off 10.00, so the line shows 9.00.
                        Importe = UltraGrid1.ActiveRow.Cells("PtkPre").Value * UltraGrid1.ActiveRow.Cells("PtkCan").Value * (UltraGrid1.ActiveRow.Cells("PtkDto").Value / 100)

                        UltraGrid1.ActiveRow.Cells("Importe").Value = UltraGrid1.ActiveRow.Cells("PtkPre").Value * UltraGrid1.ActiveRow.Cells("PtkCan").Value - Importe
                        Me.CalculoTotalTicket()

                    End If

                End If
            End If
            ' Same recalculation when the price is the edited cell.
            If UltraGrid1.ActiveCell.Column.Key = "PtkPre" Then
                controlnulos("PtkPre")
                If Not UltraGrid1.ActiveRow.Cells("PtkPro").Value Is Nothing Then
                    If Not UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString = "" Then
                        indgrid = UltraGrid1.ActiveRow.Index
                        If UltraGrid1.ActiveRow.Cells("PtkDto").Value.ToString = "" Then
                            UltraGrid1.ActiveRow.Cells("PtkDto").Value = 0
                        End If
                        Importe = UltraGrid1.ActiveRow.Cells("PtkPre").Value * UltraGrid1.ActiveRow.Cells("PtkCan").Value * (UltraGrid1.ActiveRow.Cells("PtkDto").Value / 100)

                        UltraGrid1.ActiveRow.Cells("Importe").Value = UltraGrid1.ActiveRow.Cells("PtkPre").Value * UltraGrid1.ActiveRow.Cells("PtkCan").Value - Importe
                        Me.CalculoTotalTicket()

                    End If
                End If
            End If

            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For cod PtkCan or PtkPre alike, writes 0 into whichever of quantity and price is blank on
    ''' the active row; the two cases differ only in which is checked first, and any other cod does
    ''' nothing. A DBNull value's ToString is empty, so DBNull counts as blank.
    ''' </summary>
    Private Sub controlnulos(ByVal cod As String)

        Select Case cod
            Case "PtkCan"
                If UltraGrid1.ActiveRow.Cells("PtkCan").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PtkCan").Value = 0
                End If
                If UltraGrid1.ActiveRow.Cells("PtkPre").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PtkPre").Value = 0
                End If
            Case "PtkPre"
                If UltraGrid1.ActiveRow.Cells("PtkPre").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PtkPre").Value = 0
                End If
                If UltraGrid1.ActiveRow.Cells("PtkCan").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PtkCan").Value = 0
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Charge by invoice, then give the focus back to the product code entry.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try

            ProcCobrarFactura()
            Me.btnActivateCellwithCode_Click()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Charges the current ticket as an invoice through CobrosFac2, which receives the total, the
    ''' form's dt3, the ticket number as text and as an integer, the till and the table. When the
    ''' dialog returns ret = True, the payment is marked FACTURA, a new ticket is started, the
    ''' ticket is printed with the dialog's customer and invoice number, stock is updated and the
    ''' closing steps run. Otherwise IniFila restarts line entry. With an empty grid nothing
    ''' happens.
    ''' </summary>
    Private Sub ProcCobrarFactura()
        Dim cfrm As CobrosFac2
        Dim dc As Integer
        Dim nl As Integer
        Dim imprimir As Ayuda.Imprimir
        Dim numclien As Integer

        cfrm = New CobrosFac2
        nl = UltraGrid1.Rows.Count

        If nl > 0 Then
            UltraGrid1.ActiveCell = UltraGrid1.Rows(nl - 1).Cells("PtkPro")

            cfrm.TotalTicket = CDbl(TxtTotal.Text)
            cfrm.DtPt = Me.dt3
            cfrm.Numt = TxtNumTicket.Text
            ' CInt needs a whole number in TxtNumTicket; other text raises, and Button2_Click_1
            ' shows the message.
            cfrm.NumTicket = CInt(TxtNumTicket.Text)
            cfrm.NumCaja = Me.NumCajaActual
            cfrm.mesa = TxtNumMesa.Text


            cfrm.ShowDialog()

            If cfrm.ret = True Then
                numclien = cfrm.numcli
                FormaP = "FACTURA"
                NuevoTicket()
                imprimir = New Ayuda.Imprimir
                ' Printing and stock use TxtNumTicket as it stands after NuevoTicket has run.
                imprimir.ImprimirTicketTinUSB(21, CInt(TxtNumTicket.Text), Now, Me.NumCajaActual, 0, 1, numclien, cfrm.NumFac, TxtNumMesa.Text, LbMesas.Text)
                Me.actstock(Me.NumCajaActual, TxtNumTicket.Text)
                Call Me.finAccionesCobro()
            Else
                IniFila()

            End If
            ' The dialog is disposed after both outcomes.
            cfrm.Dispose()

            Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Shows the number after the till's last ticket: a last ticket of 120 shows 121.
    ''' </summary>
    Private Sub ObtTicketSig(ByVal caja As Integer)
        Dim numt As Integer
        numt = GetUltimoTicket(caja)
        TxtNumTicket.Text = numt + 1
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Forward one product page, the counterpart of PBPant_Click.
    ''' </summary>
    Private Sub PBPsig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBPsig.Click
        Try
            indiceHoja = indiceHoja + 1
            cambiarhoja()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Redraws the products of famActual on the page Obtproductohoja gives, and a negative result
    ''' leaves the panel as it is. Errors are shown here, not passed to the arrow handlers.
    ''' </summary>
    Private Sub cambiarhoja()
        Try
            Dim numhoja As Integer

            numhoja = Obtproductohoja()

            If numhoja >= 0 Then
                ProductosFamilia(famActual, numhoja)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Initeclado()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the active line's quantity from the Frmcomensales dialog and recomputes its amount and
    ''' the ticket total. With an empty grid, only the focus goes back to the code entry.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            If UltraGrid1.Rows.Count > 0 Then

                Dim CantAct As Integer
                CantAct = UltraGrid1.ActiveRow.Index
                Dim cfrm As New Frmcomensales
                cfrm.ShowDialog()
                ' With a price of 3.00, 2 chosen and 0 % discount, the line becomes 6.00.
                UltraGrid1.ActiveRow.Cells("PtkCan").Value = cfrm.resultado
                ' The line's discount PtkDto is taken off, as when the quantity is typed in the grid.
                UltraGrid1.ActiveRow.Cells("Importe").Value = UltraGrid1.ActiveRow.Cells("PtkPre").Value * UltraGrid1.ActiveRow.Cells("PtkCan").Value * (1 - UltraGrid1.ActiveRow.Cells("PtkDto").Value / 100)
                Me.CalculoTotalTicket()
            End If
            Me.btnActivateCellwithCode_Click()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Cerrar
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Parks the ticket on the grid so it can be reopened: its lines are saved, it is linked to
        ' its table or bar seat when it has one, its number is kept in abiertos, and the table
        ' heading and grid are cleared. A blank or "0" table code skips the linking, as does a
        ' code starting with any letter other than M or B. An empty grid only moves the focus.
        Dim mesa As String = ""
        Try
            If UltraGrid1.Rows.Count > 0 Then
                Me.ActualizarPrdTicket()
                mesa = CodMesaActual
                If mesa = "" Or mesa = "0" Then
                Else
                    ' The code's first letter tells the location, whatever Elegir Mesa or Elegir
                    ' Barra left in the heading: a table ("M") is written to both the database and
                    ' the web service; a bar seat ("B") gets the ticket in habitaciones.
                    Select Case mesa.Substring(0, 1)
                        Case "M"
                            C_datos.AsignarTicketMesa(CInt(TxtNumTicket.Text), mesa) 'Actualizamos la BD 
                            Ws.ActNumcom(CInt(TxtNumTicket.Text), NumCajaActual, 0, mesa) 'Actualizamos el Webservice
                        Case "B"
                            Ws.AsignarTickethabitacion(CInt(TxtNumTicket.Text), mesa)
                    End Select
                End If
                ' A number already in abiertos is a ticket parked again, so only the till's
                ' current ticket number is fetched. A new one is added to abiertos and the till's
                ' next ticket is created, so this path keeps each number once in abiertos.
                If ObtenerEnAbiertos(TxtNumTicket.Text) Then
                    Call ObtenerNumeroUltimoTicket(Me.NumCajaActual)
                Else
                    Call IncluirEnAbiertos(TxtNumTicket.Text)
                    Call InsertarTicketSiguiente(NumCajaActual)
                End If
                ' Clears the table shown and empties the grid for the next sale.
                VerNumMesa(0, "")
                vaciarGrid()
            End If

            Me.btnActivateCellwithCode_Click()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Sets caption, order, width and centring of the three columns of the suspended list, with the
    ''' amount in two decimals. The data must have the columns TckNum, importe and mesa. A missing
    ''' one stops the setup at that column and the exception is dropped, so the dialog opens with
    ''' the remaining columns left as they were.
    ''' </summary>
    Private Sub InicializarGridSuspensos(ByVal dtg As Infragistics.Win.UltraWinGrid.UltraGrid)
        Try


            dtg.DisplayLayout.Bands(0).Columns("TckNum").Header.Caption = "TICKET"
            dtg.DisplayLayout.Bands(0).Columns("TckNum").Header.VisiblePosition = 0
            dtg.DisplayLayout.Bands(0).Columns("TckNum").Width = 100
            dtg.DisplayLayout.Bands(0).Columns("TckNum").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

            dtg.DisplayLayout.Bands(0).Columns("importe").Header.Caption = "IMPORTE"
            dtg.DisplayLayout.Bands(0).Columns("importe").Header.VisiblePosition = 1
            dtg.DisplayLayout.Bands(0).Columns("importe").Width = 100
            dtg.DisplayLayout.Bands(0).Columns("importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            dtg.DisplayLayout.Bands(0).Columns("importe").Format = "N2"


            dtg.DisplayLayout.Bands(0).Columns("mesa").Header.Caption = "UBICACIÓN"
            dtg.DisplayLayout.Bands(0).Columns("mesa").Header.VisiblePosition = 2
            dtg.DisplayLayout.Bands(0).Columns("mesa").Width = 100
            dtg.DisplayLayout.Bands(0).Columns("mesa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists the suspended tickets of this till and switches the sale to the one chosen, with its
    ''' table or bar seat.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            ' Each parked ticket is fetched from the web service and merged into one table: the
            ' first merge brings the columns, and later ones add rows. With abiertos empty, the
            ' table has no columns and the grid setup stops at its first column.
            Dim dt As New DataTable
            For Each tck As String In abiertos
                dt.Merge(Ws.Getticket(tck, NumCajaActual).Tables(0))
            Next
            Dim frm As New FrmSuspensos
            frm.UltraGrid1.DataSource = dt
            InicializarGridSuspensos(frm.UltraGrid1)
            frm.ShowDialog()
            If frm.ret Then
                ' The dialog's active row, read after it closes, gives the ticket number and its
                ' location.
                CambiarAbiertos(frm.UltraGrid1.ActiveRow.Cells("TckNum").Value, frm.UltraGrid1.ActiveRow.Cells("mesa").Value.ToString)
            End If
            Me.btnActivateCellwithCode_Click()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' abiertos holds this till's parked ticket numbers as text, and Button5_Click checks
    ''' ObtenerEnAbiertos before adding one.
    ''' </summary>
    Private Sub IncluirEnAbiertos(ByVal p_NumTicket As String)
        abiertos.Add(p_NumTicket)
    End Sub
    Private Sub QuitarDeAbiertos(ByVal p_NumTicket As String)
        abiertos.Remove(p_NumTicket)
    End Sub
    Private Function ObtenerEnAbiertos(ByVal p_NumTicket As String) As Boolean
        If abiertos.Contains(p_NumTicket) Then
            Return True
        Else
            Return False
        End If

    End Function


    ''' <summary>
    ''' F4 opens the product search and writes its code and description into the active row. The
    ''' values are written however the dialog was closed, and the dialog is disposed when the Using
    ''' block ends.
    ''' </summary>
    Private Sub UltraGrid1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UltraGrid1.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.F4
                    Using cfrm As New Ayuda.F4
                        cfrm.ShowDialog()
                        UltraGrid1.ActiveRow.Cells("PtkPro").Value = cfrm.Codpro
                        UltraGrid1.ActiveRow.Cells("PtkDes").Value = cfrm.DesPro
                    End Using
            End Select



        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a table and sets the heading to MESA:, while Button13 does the same with HAB/COM:.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            BtnAbrirSal()
            LbMesas.Text = "MESA:"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            BtnVerSal()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the salon with this till's parked tickets. When it closes, abiertos is replaced by the
    ''' Salon form's abiertossalon, so tickets opened or closed there are seen by the suspended list
    ''' and by the parking check.
    ''' </summary>
    Private Sub BtnVerSal()
        Dim cfrm As Salon
        cfrm = New Salon()
        cfrm.abiertossalon = abiertos
        cfrm.Numcaja = NumCajaActual
        cfrm.ShowDialog()

        abiertos = cfrm.abiertossalon
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            BtnCerrarSal()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            AbrirHab()
            LbMesas.Text = "HAB/COM:"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            VerHab()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            CerrarHab()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts the family on its first product page and counts its pages at 13 products a page,
    ''' rounding up: 27 products give 3 pages, 26 give 2, and none gives 0. The count comes from the
    ''' web service before ProcProdFamilias fills the panel.
    ''' </summary>
    Private Sub botonfamilia(ByVal familia As String, ByVal panel As String)

        indiceHoja = 1 'Indica que hoja es
        ContProdFam = Ws.GetProductosfamilia(familia)
        HojasFam = Math.Ceiling(ContProdFam / 13)

        Me.ProcProdFamilias(familia, panel)


    End Sub
    ''' <summary>
    ''' Makes fam the family cambiarhoja pages through, and shows its description in capitals as the
    ''' heading.
    ''' </summary>
    Private Sub selecfam(ByVal fam As String, ByVal desfam As String)
        Dim cod As String

        famActual = fam
        Label5.Text = desfam.ToUpper

        Me.botonfamilia(fam, Me.panelFamilia)

    End Sub
    ''' <summary>
    ''' Each of the seven family buttons passes its Tag as the family code and the label beside it
    ''' as the description, from btnfam1 with LB0 to btnfam7 with LB6.
    ''' </summary>
    Private Sub btnfam1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfam1.Click
        Try

            Me.selecfam(btnfam1.Tag, LB0.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnfam2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfam2.Click
        Try

            Me.selecfam(btnfam2.Tag, LB1.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnfam3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfam3.Click
        Try

            Me.selecfam(btnfam3.Tag, LB2.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnfam4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfam4.Click
        Try

            Me.selecfam(btnfam4.Tag, LB3.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnfam5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfam5.Click

        Try

            Me.selecfam(btnfam5.Tag, LB4.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnfam6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfam6.Click
        Try
            Me.selecfam(btnfam6.Tag, LB5.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnfam7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfam7.Click
        Try
            Me.selecfam(btnfam7.Tag, LB6.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Page arrows of the family panel, which also shows the salon tables and the bar seats.
    ''' Family pages are read by hoja: the next page holds the 7 families after the last one
    ''' shown, and flechaant steps back from the hoja after the first one shown.
    ''' </summary>
    Private Sub PBflechasig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBflechasig.Click
        Try
            Select Case Obttipovista()
                Case "S"
                    ' Salon and bar pass the first place number of the next page, or 0 when the
                    ' step would pass the last page.
                    flechasig(Obthojaactualsalon(1), "S", 1)
                Case "B"
                    flechasig(ObthojaactualHab(1), "B", 1)
                Case Else
                    ' A later button with a non-empty Tag always replaces the one found before,
                    ' even after an empty button in between.
                    Dim ultima As String = btnfam1.Tag
                    For Each b As Button In New Button() {btnfam2, btnfam3, btnfam4, btnfam5, btnfam6, btnfam7}
                        If b.Tag <> "" Then ultima = b.Tag
                    Next
                    flechasig(Ws.Gethojafamilia(ultima), "T", -1)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PBflechaant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBflechaant.Click
        Try
            Select Case Obttipovista()
                Case "S"
                    ' Salon and bar step the shared counter back, never below page 1.
                    flechaant(Obthojaactualsalon(-1), "S", -1)
                Case "B"
                    flechaant(ObthojaactualHab(-1), "B", -1)
                Case Else
                    flechaant(Obthojaactualfamilia() + 1, "T", 1)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
