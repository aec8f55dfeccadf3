' Lists supplier invoices in an Infragistics grid, with header rows in the "facturasprov" band and
' product lines in a child band, lets the user edit them, and saves the edits back through a
' ClassDatos web service. IniciarDatos fetches DsPre, either by the calendar date or by invoice
' number, and binds it through PreBindingSource to the grid and the navigator. Saving, deleting
' and closing the form all diff that binding source's DataSet with GetChanges and send only the
' changed rows to SaveAllFacturasProv. When a cell leaves edit mode, AfterExitEditMode numbers new
' invoices from the service, fills product descriptions and costs, and recomputes line amounts.
' Printing fetches a separate dataset and shows it through Crystal Reports in an FrmPreview
' window.
Imports System.IO

Public Class FrmFacturasProv
    ''' <summary>
    ''' One service client, shared by every load, save, numbering, lookup and report call in the
    ''' form.
    ''' </summary>
    Private Ws As New ClassDatos.Service
    ''' <summary>
    ''' DataMember name used when IniciarDatos binds DsPre, so it must match the header table's name
    ''' in the returned DataSet.
    ''' </summary>
    Private Dp As String = "Facturasprov"
    Private DDp As String = "ProductosFacturaprov"

    '--------------------------------------------------------------------
    'FUNCTION IniciarDatos. Inicia los datasets con sus correspondientes
    'datos, enlazar los bindingsource con los datasets y los datagridview
    'con los bindingsource
    'ENTRADA : Numpre (indica el numero de la factura; "" para consultar
    'por la fecha del calendario)
    'RETURN : -------
    '--------------------------------------------------------------------

    Dim DsPre, DsRef, DsCli As DataSet
    ''' <summary>
    ''' Of these, only PreBindingSource is assigned in this form. Salir and SaveFactura take its
    ''' DataSource as the DataSet to diff, so IniciarDatos must have run before either one.
    ''' </summary>
    Dim RefBindingSource, CliBindingSource, PreBindingSource, DetpreBindingSource, _
        RelBindingSource As BindingSource
    Dim FacturaReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    ''' <summary>
    ''' The four-argument ConfigureCrystalReports replaces this with fetched print data; the
    ''' five-argument overload reads it as it stands.
    ''' </summary>
    Private DsImp As New ClassDatos.DsFacturasProv
    ''' <summary>
    ''' Replaced on each Impfacturasimporte call with the rows the service returns for that amount
    ''' and date range.
    ''' </summary>
    Private Dsn As New ClassDatos.FacturasProvImporte
    ''' <summary>
    ''' Set to True only after SaveFactura has sent changes and accepted them.
    ''' </summary>
    Private Guardado As Boolean = False


    Private Sub IniciarDatos(ByVal Numpre As String)
        If Numpre <> "" Then 'Si se pide solo una factura, buscar esa factura y sus datos
            ' Searches by number only within series "F" and the current year, which is passed as
            ' its last two digits (Substring(2) of the four-digit year). CInt throws on
            ' non-numeric text, and every caller catches that.
            DsPre = Ws.GetFacturaProv(CInt(Numpre), "F", Now.Year.ToString.Substring(2))

        Else 'si no se pide una factura en concreto traer las facturas de la fecha indicada. 


            ' Only the date part of the calendar value is sent, formatted year/month/day, so any
            ' time of day the calendar holds is dropped.
            Dim Fecha As String = Format(UltraCalendarCombo1.Value, "yyyy/MM/dd")
            DsPre = Ws.GetFacturasProv(Fecha)
        End If
        ' Each call builds a new binding source over the newly fetched DsPre. Edits that were not
        ' saved in the previous DataSet are no longer reached by Salir or SaveFactura.
        PreBindingSource = New BindingSource(DsPre, Dp)
        Me.BindingNavigator1.BindingSource = Me.PreBindingSource

        UltraGrid1.DataSource = PreBindingSource
        ' The value lists are attached after DataSource is set, because the grid's bands and
        ' columns exist only once it is bound. They are found by column position, so reordering
        ' the returned columns moves the lists onto other columns.
        listaProv()
        getiva()
    End Sub
    '---Cargar las referencias en las lista desplegable---
    Private Sub listaReferencias()

        Dim objListas As New Ayuda.Listas
        ' Band 1 is the detail band; this attaches the reference list to its third column.
        UltraGrid1.DisplayLayout.Bands.Item(1).Columns(2).ValueList = Ayuda.Listas.listaReferencias
    End Sub
    Private Sub listaProv()

        Dim objListas As New Ayuda.Listas
        ' Third column of the header band gets the supplier list, so the grid shows names in place
        ' of codes.
        UltraGrid1.DisplayLayout.Bands.Item(0).Columns(2).ValueList = objListas.listaProveedores
    End Sub
    Private Sub getiva()

        Dim objListas As New Ayuda.Listas
        ' Fifth column of the header band gets the VAT list.
        UltraGrid1.DisplayLayout.Bands.Item(0).Columns(4).ValueList = Ayuda.Listas.GetIva
    End Sub
    Private Sub listaSeries()
        Dim objListas As New Ayuda.Listas
        UltraGrid1.DisplayLayout.Bands.Item(0).Columns(8).ValueList = Ayuda.Listas.listaSeries

    End Sub
    Private Sub listaEstados()
        Dim objListas As New Ayuda.Listas


        UltraGrid1.DisplayLayout.Bands.Item(0).Columns(7).ValueList = Ayuda.Listas.listaEstados
    End Sub

    ''' <summary>
    ''' Reloads the invoices for the date currently shown in the calendar.
    ''' </summary>
    Private Sub AbrirToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            IniciarDatos("")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FrmFacturas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Con todas las operaciones realizadas guardamos los cambios
            'usando GetChanges para guardar solo los cambios hechos
            Salir()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Prompts only when GetChanges finds added, modified or deleted rows. Answering No discards
    ''' them, because the form is closing. oim runs in both cases.
    ''' </summary>
    Private Sub Salir()
        Dim cambiosactuales, cambios As New DataSet
        Dim res As MsgBoxResult

        'Comprobar si hay cambios antes de guardar
        cambios = PreBindingSource.DataSource
        ' GetChanges returns Nothing when no row has changed since the last load or AcceptChanges.
        cambiosactuales = cambios.GetChanges


        If Not cambiosactuales Is Nothing Then
            res = MsgBox("Hay modificaciones pendientes. ¿ Desea guardar los cambios ?", MsgBoxStyle.YesNo)
            Select Case res
                Case MsgBoxResult.Yes
                    Me.Cursor = Cursors.WaitCursor
                    'llamada al WebService para que guarde el dataset
                    Ws.SaveAllFacturasProv(cambiosactuales)
                    Me.Cursor = Cursors.Default
            End Select
        End If
        ' oim shows the MDI parent's "TableLayoutPanel1" again. It needs MdiParent to be set.
        ' Otherwise FormClosed shows the exception's message.
        oim()
    End Sub

    ''' <summary>
    ''' F4 opens the product lookup dialog and writes the chosen code and description into the
    ''' active row. KeyPreview, set in Load, lets the form see the key before the grid does. If
    ''' there is no active row, or it lacks PFaCod or PFaCon, the exception is shown as a message.
    ''' </summary>
    Private Sub FrmFacturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Using f4form As New Ayuda.F4
                Select Case e.KeyCode
                    Case Keys.F4
                        f4form.ShowDialog()
                        UltraGrid1.ActiveRow.Cells("PFaCod").Value = f4form.Codpro
                        UltraGrid1.ActiveRow.Cells("PFaCon").Value = f4form.DesPro
                End Select
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '---------------------------------------------------------------------
    'Llamar a iniciardatos 
    '---------------------------------------------------------------------

    Private Sub FrmFacturas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.WindowState = FormWindowState.Maximized

            ' inifecha must run before IniciarDatos(""), because the date query reads the calendar
            ' value it sets.
            inifecha()
            IniciarDatos("")
            Me.KeyPreview = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '--------------------------------------------------------------------
    'Inicializar el calendario con el primer día del mes actual
    '--------------------------------------------------------------------
    Private Sub inifecha()
        Dim vfechaini As New DateTime
        vfechaini = DateTime.Now
        ' Moves back Day-1 days to reach the first of the month. On the 17th this is AddDays(-16);
        ' on the 1st it is AddDays(0). The time of day is kept.
        vfechaini = vfechaini.AddDays((vfechaini.Day - 1) * -1) ' Pirmer dia delmes actual
        Me.UltraCalendarCombo1.Value = vfechaini

    End Sub

    Private Sub BuscarToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuscarToolStripButton1.Click
        Try
            If TxtBuscar.Text <> "" Then
                Me.Cursor = Cursors.WaitCursor
                'Iniciar datos con el valor de la cadena buscar
                IniciarDatos(CInt(TxtBuscar.Text))
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the logo file at a fixed path into a byte array and closes the stream before returning
    ''' it.
    ''' </summary>
    Private Function ImgenBinario() As Byte()
        Dim strArchivo As String
        Dim streamArchivo As FileStream
        Dim binArchivo() As Byte
        strArchivo = "C:\imagenes\App\logoempresaOK-chico.png"

        streamArchivo = File.OpenRead(strArchivo)

        ReDim binArchivo(CInt(streamArchivo.Length))
        streamArchivo.Read(binArchivo, 0, binArchivo.Length)
        streamArchivo.Close()

        ImgenBinario = binArchivo

    End Function


    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            IniciarDatos("")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' repasotabla must run first, so that rows with an empty facprv are already deleted
            ' when SaveFactura collects the changes.
            Call repasotabla()
            Call SaveFactura()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("ERROR AL GUARDAR LOS DATOS DEL PEDIDO. CONSULTE CON SU SOPORTE TÉCNICO", _
                                      MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    Private Sub repasotabla()
        Dim i As Integer

        ' Walks backwards because deleting a newly added row removes it from the collection and
        ' shifts the later indexes. Starting from the end keeps the indexes not yet visited valid.
        For i = DsPre.Tables(0).Rows.Count - 1 To 0 Step -1
            ' Reading a field of a row already marked Deleted throws, so those rows are skipped.
            If DsPre.Tables(0).Rows(i).RowState <> DataRowState.Deleted Then
                ' DBNull.ToString gives "", so both null and empty facprv rows are removed. Added
                ' rows vanish outright; loaded rows become deletions that are sent to the service.
                If (DsPre.Tables(0).Rows(i).Item("facprv").ToString = "") Then
                    DsPre.Tables(0).Rows(i).Delete()
                End If
            End If
        Next
    End Sub

    Private Sub SaveFactura()
        Dim cambios, cambiosactuales As New DataSet


        'Comprobar si hay cambios antes de guardar
        cambios = PreBindingSource.DataSource
        cambiosactuales = cambios.GetChanges

        If Not cambiosactuales Is Nothing Then

            ' If the service throws, AcceptChanges is skipped and the changes stay pending for a
            ' retry; the exception reaches the caller's Catch.
            Ws.SaveAllFacturasProv(cambiosactuales)
            ' Accepting marks every row Unchanged, so the same edits are not sent again. It also
            ' gives added rows an Original version, which AfterExitEditMode uses to stop
            ' renumbering them.
            cambios.AcceptChanges()
            Guardado = True

        Else
            Me.Cursor = Cursors.Default
            MsgBox("No se han detectado cambios que guardar", _
                                      MsgBoxStyle.Information, "Información")
        End If
    End Sub


    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        Try
            If tBuscar.Text <> "" Then
                Me.Cursor = Cursors.WaitCursor
                'Iniciar datos con el valor de la cadena buscar
                IniciarDatos(CInt(tBuscar.Text))
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Picks CRFactura for tipo 0 and CRNotas for any other value. It checks DsImp's four tables in
    ''' order and stops at the first empty one with a message; otherwise it loads the report over
    ''' DsImp, which it does not fetch, and shows the preview.
    ''' </summary>
    Private Sub ConfigureCrystalReports(ByVal NumFac As Integer, ByVal Numcli As Integer, ByVal Serie As String, ByVal Ano As String, ByVal tipo As Integer)
        Dim vistaprevia As New FrmPreview
        Dim reporte As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim rutainforme As String


        If tipo = 0 Then
            rutainforme = "C:\reports\CRFactura.rpt"
        Else
            rutainforme = "C:\reports\CRNotas.rpt"

        End If


        If DsImp.Tables("facturas").Rows.Count = 0 Then
            MsgBox("No hay datos del pedido", MsgBoxStyle.Information, "Información")
            Exit Sub
        ElseIf DsImp.Tables("productosfactura").Rows.Count = 0 Then
            MsgBox("No hay detalle del pedido", MsgBoxStyle.Information, "Información")
            Exit Sub
        ElseIf DsImp.Tables("cliente").Rows.Count = 0 Then
            MsgBox("No hay información del cliente", MsgBoxStyle.Information, "Información")
            Exit Sub
        ElseIf DsImp.Tables("empresa").Rows.Count = 0 Then
            MsgBox("NO hay información de la empresa", MsgBoxStyle.Information, "Información")
            Exit Sub
        End If

        reporte.Load(rutainforme)
        reporte.SetDataSource(DsImp)

        vistaprevia.CrystalReportViewer1.ReportSource = reporte
        vistaprevia.Show()
    End Sub

    ''' <summary>
    ''' Pads productosfactura with blank lines until it holds 18 rows. The loop runs from the
    ''' current count up to 17 inclusive: with 5 rows it adds 13 (indexes 5 to 17), and with 18 or
    ''' more it adds none.
    ''' </summary>
    Private Sub DatosVacios(ByVal NumFac As Integer)
        Dim nuevaligneafac As ClassDatos.DsFacturas.productosfacturaRow
        Dim i As Integer


        For i = DsImp.Tables("productosfactura").Rows.Count To 17
            nuevaligneafac = DsImp.Tables("productosfactura").NewRow
            nuevaligneafac("PFaNum") = NumFac
            nuevaligneafac("PFaRef") = ""
            DsImp.Tables("productosfactura").Rows.Add(nuevaligneafac)
        Next

    End Sub

    ''' <summary>
    ''' Replaces the grid's error detail with one generic validation message.
    ''' </summary>
    Private Sub UltraGrid1_Error(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ErrorEventArgs)
        Try
            MsgBox("Error de validación de datos. Compruebe el valor introducido", MsgBoxStyle.Information, "Información")
        Catch ex As Exception
        End Try
    End Sub


    Private Sub SalirToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripButton11.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub oim()
        ' Finds the MDI parent's panel by control name, so renaming that control there makes the
        ' lookup fail.
        Dim controles As Control.ControlCollection = Me.MdiParent.Controls
        controles("TableLayoutPanel1").Visible = True
    End Sub

    ''' <summary>
    ''' Opens FrmCopiaFac for the active header row's number, series and year. Only rows of the band
    ''' keyed "facturas" with a non-empty FacNum are handled.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If Not UltraGrid1.ActiveRow Is Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "facturas" Then
                    If UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString <> "" Then
                        Dim f As New FrmCopiaFac
                        Dim num As Integer = UltraGrid1.ActiveRow.Cells("FacNum").Value


                        Dim serie As String = UltraGrid1.ActiveRow.Cells("FacSer").Value
                        Dim anyo As String = UltraGrid1.ActiveRow.Cells("FacAno").Value
                        f.o_anyo = anyo
                        f.o_serie = serie
                        f.o_numero = num

                        f.Show()


                    End If

                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' For a detail row, the invoice keys are read from its ParentRow, so printing works from
    ''' either band. tipo 0 selects the invoice report.
    ''' </summary>
    Private Sub OpcionesDeImpresiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim serie As String
        Dim numc As Integer
        Dim numf As Integer
        Dim ano As String


        Try
            If Not UltraGrid1.ActiveRow Is Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "facturas" Then
                    If UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString <> "" Then
                        numf = UltraGrid1.ActiveRow.Cells("FacNum").Value
                        numc = UltraGrid1.ActiveRow.Cells("FacCli").Value
                        serie = UltraGrid1.ActiveRow.Cells("FacSer").Value
                        ano = UltraGrid1.ActiveRow.Cells("FacAno").Value
                    End If

                Else
                    numf = UltraGrid1.ActiveRow.ParentRow.Cells("FacNum").Value
                    numc = UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value
                    serie = UltraGrid1.ActiveRow.ParentRow.Cells("FacSer").Value
                    ano = UltraGrid1.ActiveRow.ParentRow.Cells("FacAno").Value
                End If

                Me.Cursor = Cursors.WaitCursor

                ConfigureCrystalReports(numf, numc, serie, ano, 0)

                Me.Cursor = Cursors.Default

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same key lookup as the invoice print, but tipo 1 selects the notes report.
    ''' </summary>
    Private Sub NotaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim serie As String
        Dim numc As Integer
        Dim numf As Integer
        Dim ano As String


        Try
            If Not UltraGrid1.ActiveRow Is Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "facturas" Then
                    If UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString <> "" Then
                        numf = UltraGrid1.ActiveRow.Cells("FacNum").Value
                        numc = UltraGrid1.ActiveRow.Cells("FacCli").Value
                        serie = UltraGrid1.ActiveRow.Cells("FacSer").Value
                        ano = UltraGrid1.ActiveRow.Cells("FacAno").Value
                    End If

                Else
                    numf = UltraGrid1.ActiveRow.ParentRow.Cells("FacNum").Value
                    numc = UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value
                    serie = UltraGrid1.ActiveRow.ParentRow.Cells("FacSer").Value
                    ano = UltraGrid1.ActiveRow.ParentRow.Cells("FacAno").Value
                End If


                Me.Cursor = Cursors.WaitCursor
                ConfigureCrystalReports(numf, numc, serie, ano, 1)
                Me.Cursor = Cursors.Default

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ConsultaEnPantallaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultaEnPantallaToolStripMenuItem.Click
        Try
            ' Previews the grid itself, with row appearances, rather than a Crystal report.
            UltraGrid1.PrintPreview(Infragistics.Win.UltraWinGrid.RowPropertyCategories.Appearances)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UltraGrid1_InitializePrintPreview(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CancelablePrintPreviewEventArgs) Handles UltraGrid1.InitializePrintPreview
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' A header that still has detail rows is refused, so its lines must be deleted first.
            ' If no row is active, the exception ends in the message.
            If UltraGrid1.ActiveRow.ChildBands.HasChildRows Then
                MsgBox("Antes de eliminar el pedido debe borrar su detalle", _
                                      MsgBoxStyle.Information, "Información")
            Else
                EliminarFactura()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes only header rows of the "facturasprov" band that have a number, after confirmation.
    ''' It then saves straight away, so the deletion reaches the service without pressing save.
    ''' </summary>
    Private Sub EliminarFactura()
        If UltraGrid1.ActiveRow.Band.Key = "facturasprov" Then

            If UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString <> "" Then
                Dim res As MsgBoxResult
                res = MsgBox("Está seguro que quiere eliminar el pedido ", _
                             MsgBoxStyle.YesNo)
                Select Case res
                    Case MsgBoxResult.Yes
                        ' This fires BeforeRowsDeleted, which turns off the grid's own prompt,
                        ' because the user has already confirmed above.
                        UltraGrid1.ActiveRow.Delete()
                        Call SaveFactura()
                        MsgBox("PEDIDO ELIMINADO", _
                                      MsgBoxStyle.Information, "Información")
                End Select

            End If
        End If

    End Sub

    Private Sub UltraGrid1_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGrid1.BeforeRowsDeleted
        ' Suppresses the grid's built-in delete confirmation for every deletion, including those
        ' made by pressing Delete in the grid.
        e.DisplayPromptMsg = False

    End Sub

    Private Sub FacturasPorImporteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C1 As New Dialog1


        Try
            C1.ShowDialog()
            ' The dialog returns its dates as text, which CDate parses with the current culture's
            ' date format.
            If C1.DialogResult = DialogResult.OK Then
                Dim fi As String = C1.fi
                Dim ff As String = C1.ff
                Dim importe As Double = C1.imp
                Me.Cursor = Cursors.WaitCursor
                Impfacturasimporte(CDate(fi), CDate(ff), importe)
                Me.Cursor = Cursors.Default
            End If


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Impfacturasimporte(ByVal fi As Date, _
                          ByVal ff As Date, _
                          ByVal imp As Double)

        Dim vistaprevia As New FrmPreview
        Dim reporte As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim rutainforme As String
        rutainforme = "C:\reports\FacturasProvimporte.rpt"


        Dsn = Ws.GetfacturasProvImporte(imp, fi, ff)

        If Dsn.Tables("facturasprov").Rows.Count = 0 Then
            MsgBox("No hay datos del pedido", MsgBoxStyle.Information, "Información")
            ' The preview is never shown when there are no rows, so both objects are disposed
            ' here; the FormClosed handler would not run for them.
            reporte.Dispose()
            vistaprevia.Dispose()
            Exit Sub
        End If

        reporte.Load(rutainforme)
        reporte.SetDataSource(Dsn)


        ' Parameter names must match those defined in FacturasProvimporte.rpt. The dates are
        ' passed as day-month-year text, not as Date values.
        reporte.SetParameterValue("@fi", Format(fi, "dd-MM-yyyy"))
        reporte.SetParameterValue("@ff", Format(ff, "dd-MM-yyyy"))
        reporte.SetParameterValue("@fecha", Format(Now, "dd-MM-yyyy"))
        reporte.SetParameterValue("@imp", imp)
        vistaprevia.CrystalReportViewer1.ReportSource = reporte
        ' The handler closes and disposes the report when the preview window closes.
        AddHandler vistaprevia.FormClosed, AddressOf vistaprevia_FormClosed
        vistaprevia.Show()
    End Sub
    Private Sub vistaprevia_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        ' Recovers the report from the closing preview's viewer. Only previews opened by
        ' Impfacturasimporte get this handler, so the cast always meets a ReportDocument there.
        Dim rep As CrystalDecisions.CrystalReports.Engine.ReportDocument = DirectCast(DirectCast(sender, FrmPreview).CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        rep.Close()
        rep.Dispose()
    End Sub

    ''' <summary>
    ''' For header rows, editing the date of a new invoice sets its year and its next number. For
    ''' detail rows, it fills product data from the code and recomputes the line amount. Errors from
    ''' the service or from conversions are shown as messages.
    ''' </summary>
    Private Sub UltraGrid1_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterExitEditMode
        Dim Lista As New Ayuda.Listas
        Dim anyo As Integer
        Dim cod As String
        Dim ds As DataSet
        Dim numrow As Integer
        Dim base As Double
        Dim serie, numfac As String
        Dim Fecha As Date
        Dim maxnum As String

        Try
            If Not UltraGrid1.ActiveRow Is Nothing Then
                If UltraGrid1.ActiveRow.Band.Key = "facturasprov" Then
                    If UltraGrid1.ActiveCell.Column.Key = "FacDat" Then
                        ' No number is assigned until a series is chosen, because numbering is per
                        ' series.
                        If UltraGrid1.ActiveRow.Cells("FacSer").Value.ToString <> "" Then
                            ' A row with no DataRowView behind it is treated as new.
                            Dim vista As DataRowView = TryCast(UltraGrid1.ActiveRow.ListObject, DataRowView)
                            ' HasVersion(Original) is False only for rows added since the last
                            ' load or AcceptChanges, so editing the date of a saved invoice
                            ' changes neither its year nor its number.
                            If UltraGrid1.ActiveRow.Cells("FacDat").Value.ToString <> "" AndAlso _
                               (vista Is Nothing OrElse Not vista.Row.HasVersion(DataRowVersion.Original)) Then

                                'Cambiar el año
                                Fecha = UltraGrid1.ActiveRow.Cells("FacDat").Value
                                ' Stores the two-digit year, the same form IniciarDatos and
                                ' GetNumMaxFacturaProv use.
                                UltraGrid1.ActiveRow.Cells("FacAno").Value = Fecha.Year.ToString.Substring(2)


                                serie = UltraGrid1.ActiveRow.Cells("FacSer").Value
                                ' The number is the highest stored for this series and two-digit
                                ' year plus one. If the service returns 57, the row gets 58. This
                                ' runs only for invoices not yet saved, so an existing invoice
                                ' keeps its number.
                                UltraGrid1.ActiveRow.Cells("FacNum").Value = Ws.GetNumMaxFacturaProv(serie, Fecha.Year.ToString.Substring(2)) + 1
                            End If
                        End If
                    End If
                Else

                    'Actualizar linea detalle
                    numrow = UltraGrid1.ActiveRow.Index

                    If UltraGrid1.ActiveCell.Column.Key = "PFaCod" Then

                        If UltraGrid1.ActiveRow.Cells("PFaCod").Value.ToString <> "" Then
                            cod = UltraGrid1.ActiveRow.Cells("PFaCod").Value
                            'Hemos introducido una cadena de barras de mas de 12 cifras y nos devuelve la cadena
                            'de barras sin los ultimos siete digitos
                            If cod.Length >= 12 Then
                                ' Codes of 12 or more characters are treated as barcodes and
                                ' replaced by the product code the service returns; shorter codes
                                ' are used as typed. An empty result falls through to the
                                ' invalid-data message.
                                cod = Ws.GetCodProducto(cod)
                                UltraGrid1.ActiveRow.Cells("PFaCod").Value = cod
                            End If

                            If cod <> "" Then ' Introducimos un cod correcto

                                ds = Ws.GetDesConcepto(cod)
                                ' Exactly one matching row is required; column 0 holds the
                                ' description and column 1 the cost.
                                If ds.Tables(0).Rows.Count = 1 Then
                                    UltraGrid1.ActiveRow.Cells("PFaCon").Value = ds.Tables(0).Rows(0).Item(0)

                                    ' Units above 1 are kept and the cost is left alone. Units
                                    ' that are empty or at most 1 become 1, and the product's cost
                                    ' is filled in. For example, 3 units stays 3 with its cost,
                                    ' while an empty quantity becomes 1 at catalogue cost.
                                    If UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString <> "" AndAlso UltraGrid1.ActiveRow.Cells("PFaUnd").Value > 1 Then

                                    Else
                                        UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 1
                                        UltraGrid1.ActiveRow.Cells("PFaCos").Value = ds.Tables(0).Rows(0).Item(1)
                                    End If
                                Else
                                    MsgBox("Código erróneo", MsgBoxStyle.Information, "Información")
                                End If

                            Else
                                MsgBox("Los datos de código de producto o código de proveedor no son válidos", MsgBoxStyle.Information, "Información")
                            End If
                        End If
                    End If

                    If UltraGrid1.ActiveCell.Column.Key = "PFaUnd" Then
                        ' Each numeric edit first fills an empty partner factor with 0, then
                        ' recomputes Importe for the row.
                        controlnulos("PFaUnd")
                        Me.calculottotal(numrow)
                    End If

                    If UltraGrid1.ActiveCell.Column.Key = "PFaVen" Then
                        controlnulos("PFaVen")
                        Me.calculottotal(numrow)
                    End If

                    If UltraGrid1.ActiveCell.Column.Key = "PFaBen" Then
                        controlnulos("PFaBen")
                        Me.calculottotal(numrow)
                    End If

                    If UltraGrid1.ActiveCell.Column.Key = "PFaCos" Then
                        controlnulos("PFaCos")
                        Me.calculottotal(numrow)
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Editing units fills an empty cost with 0, and editing cost fills empty units with 0, so
    ''' calculottotal multiplies two values. PFaBen and PFaVen change nothing.
    ''' </summary>
    Private Sub controlnulos(ByVal cod As String)
        Select Case cod

            Case "PFaUnd"
                If UltraGrid1.ActiveRow.Cells("PFaCos").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaCos").Value = 0
                End If
            Case "PFaBen"

            Case "PFaVen"


            Case "PFaCos"
                If UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 0
                End If


        End Select


    End Sub
    Private Sub calculottotal(ByVal i As Integer)
        ' Importe is units times cost. For example, 4 units at 2.5 give 10.
        UltraGrid1.ActiveRow.Cells("Importe").Value = UltraGrid1.ActiveRow.Cells("PFaUnd").Value * UltraGrid1.ActiveRow.Cells("PFaCos").Value

    End Sub

    ''' <summary>
    ''' Prints the purchase document from a header row or from a detail row's parent. The supplier
    ''' comes from FacPrv and is passed where the other print handlers pass the client.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Dim serie As String
        Dim numc As Integer
        Dim numf As Integer
        Dim ano As String
        Dim numcli As Integer


        Try
            If Not UltraGrid1.ActiveRow Is Nothing Then

                If UltraGrid1.ActiveRow.Band.Key = "facturasprov" Then
                    If UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString <> "" Then
                        numf = UltraGrid1.ActiveRow.Cells("FacNum").Value
                        numc = UltraGrid1.ActiveRow.Cells("FacPrv").Value
                        serie = UltraGrid1.ActiveRow.Cells("FacSer").Value
                        ano = UltraGrid1.ActiveRow.Cells("FacAno").Value
                    End If

                Else
                    numf = UltraGrid1.ActiveRow.ParentRow.Cells("FacNum").Value
                    numc = UltraGrid1.ActiveRow.ParentRow.Cells("FacPrv").Value
                    serie = UltraGrid1.ActiveRow.ParentRow.Cells("FacSer").Value
                    ano = UltraGrid1.ActiveRow.ParentRow.Cells("FacAno").Value
                End If

                Me.Cursor = Cursors.WaitCursor

                ConfigureCrystalReports(numf, numc, serie, ano)

                Me.Cursor = Cursors.Default

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub ConfigureCrystalReports(ByVal NumFac As Integer, ByVal Numcli As Integer, ByVal Serie As String, ByVal Ano As String)
        Dim vistaprevia As New FrmPreview
        Dim reporte As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim rutainforme As String


        rutainforme = "C:\reports\Crcompra.rpt"
        ' Fetches the print data every time and overwrites DsImp, so the five-argument overload
        ' afterwards sees this invoice's tables.
        DsImp = Ws.GetImpFacturaprov(NumFac, Serie, Ano, Numcli)

        ' Tables are checked in order: header, lines, supplier and company. The first empty one
        ' stops the print with its own message.
        If DsImp.Tables("facturasprov").Rows.Count = 0 Then
            MsgBox("No hay datos de pedido", MsgBoxStyle.Information, "Información")
            Exit Sub
        ElseIf DsImp.Tables("productosfacturaprov").Rows.Count = 0 Then
            MsgBox("No hay detalle de pedido", MsgBoxStyle.Information, "Información")
            Exit Sub
        ElseIf DsImp.Tables("proveedores").Rows.Count = 0 Then
            MsgBox("No hay información del proveedor", MsgBoxStyle.Information, "Información")
            Exit Sub
        ElseIf DsImp.Tables("empresa").Rows.Count = 0 Then
            MsgBox("NO hay información de la empresa", MsgBoxStyle.Information, "Información")
            Exit Sub
        End If

        reporte.Load(rutainforme)
        reporte.SetDataSource(DsImp)

        vistaprevia.CrystalReportViewer1.ReportSource = reporte
        vistaprevia.Show()

    End Sub

    Private Sub UltraGrid1_AfterEnterEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterEnterEditMode
        ' Entering the date cell of the grid's new-row line fills it with today's date. Leaving
        ' edit mode then lets AfterExitEditMode assign the year and number.
        If UltraGrid1.ActiveRow.IsAddRow Then
            If UltraGrid1.ActiveCell.Column.Key = "FacDat" Then
                UltraGrid1.ActiveCell.Value = Now.Date
            End If

        End If
    End Sub

End Class
