' Handles the invoice grid of the partial form FrmFacturasLav: editing header rows of band
' facturaslav and their detail lines, recalculating line amounts, loading invoices through the Ws
' service and printing them. Edit-mode events on UltraGrid1 drive the editing: leaving a header's
' FacDat cell sets year and number, while leaving a detail cell looks up a product or recomputes
' Importe, impiva and total through calculottotal. The four search buttons each replace the shared
' DsPre with a service result and then call enlaceDatos, in that order. Printing reads the invoice
' key from the active header row, or from the parent of an active detail row. The amount report
' keeps its ReportDocument alive until the preview form closes, where Frepor_FormClosed releases
' it.
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing
Imports ClassDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports Ayuda.Listas
Partial Public Class FrmFacturasLav
    Inherits System.Windows.Forms.Form

''' <summary>
''' Shows a preview of invoices for the date range fi to ff and the amount imp. The service result
''' goes into the shared Dsn; when its facturaslav table is empty the user gets a message and both
''' the report and the preview form are disposed unused.
''' </summary>
Private Sub Impfacturasimporte(ByVal fi As Date, ByVal ff As Date, ByVal imp As Double)
    Dim Frepor As FrmPreview = New FrmPreview
    Dim reporte As New ReportDocument
    ' The report definition is loaded from this fixed local path at run time.
    Dim ficheroReporte As String = "C:\reports\" + "Facturasimporte" + ".rpt"
    Dsn = Ws.GetFacturasImporte(imp, fi, ff)
    If Dsn.Tables("facturaslav").Rows.Count = 0 Then
        MsgBox("No hay datos de facturas", MsgBoxStyle.Information, "Información")
        reporte.Dispose()
        Frepor.Dispose()
    Else
        ' lee el informe
        reporte.Load(ficheroReporte)
        ' establece la conexión
        reporte.SetDataSource(Dsn)
        ' Dates reach the report as day-month-year text rather than Date values, and @fecha
        ' carries the date of printing.
        reporte.SetParameterValue("@fi", Format(fi, "dd-MM-yyyy"))
        reporte.SetParameterValue("@ff", Format(ff, "dd-MM-yyyy"))
        reporte.SetParameterValue("@fecha", Format(Now, "dd-MM-yyyy"))
        reporte.SetParameterValue("@imp", imp)
        ' lo envia al report
        Frepor.CrystalReportViewer1.ReportSource = reporte
        ' muestra el report
        AddHandler Frepor.FormClosed, AddressOf Frepor_FormClosed
        ' Show is non-modal, so this method returns while the report is still on screen; the
        ' report has to stay open until Frepor_FormClosed closes and disposes it.
        Frepor.Show()
    End If

End Sub
''' <summary>
''' Recovers the report from the closing viewer itself instead of from a field, so each preview form
''' releases only its own report. It relies on ReportSource still holding the ReportDocument set by
''' Impfacturasimporte.
''' </summary>
Private Sub Frepor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
    Dim rep As ReportDocument = DirectCast(DirectCast(sender, FrmPreview).CrystalReportViewer1.ReportSource, ReportDocument)
    rep.Close()
    rep.Dispose()
End Sub
Private Sub UltraGrid1_AfterRowInsert(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowEventArgs)

End Sub

Private Sub UltraGrid1_BeforeRowsDeleted_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGrid1.BeforeRowsDeleted
    ' Turns off the grid's own confirmation prompt, so selected rows are deleted without asking.
    e.DisplayPromptMsg = False
End Sub

Private Sub UltraGrid1_CellDataError(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles UltraGrid1.CellDataError

End Sub

''' <summary>
''' Runs when a cell leaves edit mode and reacts only to the column just edited. Header rows (band
''' facturaslav) react only to FacDat; every other band is treated as a detail line. Any exception,
''' from service calls or value conversions, is shown in a message box, and cells already set before
''' it stay set.
''' </summary>
Private Sub UltraGrid1_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterExitEditMode
    Dim Lis As Ayuda.Listas = New Ayuda.Listas
    Try

        If UltraGrid1.ActiveRow IsNot Nothing Then
            If UltraGrid1.ActiveRow.Band.Key = "facturaslav" Then
                If UltraGrid1.ActiveCell.Column.Key = "FacDat" Then
                    If UltraGrid1.ActiveRow.Cells("FacSer").Value.ToString <> "" Then

                        If UltraGrid1.ActiveRow.Cells("FacDat").Value.ToString <> "" Then
                            Dim fecha As Date = CDate(UltraGrid1.ActiveRow.Cells("FacDat").Value)
                            ' FacAno takes the year's text from its third character on, so a
                            ' four-digit year keeps its last two digits, the same value passed to
                            ' the numbering service.
                            UltraGrid1.ActiveRow.Cells("FacAno").Value = fecha.Year.ToString.Substring(2)
                            Dim serie As String = UltraGrid1.ActiveRow.Cells("FacSer").Value
                            ' The new number is one above the highest number the service returns
                            ' for this series and two-digit year. A header with an empty FacSer
                            ' gets no number, and a saved invoice keeps its own.
                            Dim drv As DataRowView = TryCast(UltraGrid1.ActiveRow.ListObject, DataRowView)
                            If drv Is Nothing OrElse Not drv.Row.HasVersion(DataRowVersion.Original) Then
                                UltraGrid1.ActiveRow.Cells("FacNum").Value = Ws.GetNumMaxFacturalav(serie, fecha.Year.ToString.Substring(2)) + 1
                            End If
                        End If
                    End If
                End If
            Else
                ' On a detail line, editing the product code fills the rest of the line from the
                ' product lookup.
                If UltraGrid1.ActiveCell.Column.Key = "PFaCod" Then
                    If UltraGrid1.ActiveRow.Cells("PFaCod").Value.ToString <> "" Then
                        Dim val As String = CStr(UltraGrid1.ActiveRow.Cells("PFaCod").Value)

                        ' Codes of twelve or more characters go through tratarcodigo and then
                        ' GetCodProducto, and the result is written back into PFaCod; shorter
                        ' codes are looked up as typed.
                        If val.Length >= 12 Then
                            val = Ws.tratarcodigo(val)
                            val = Ws.GetCodProducto(val)
                            UltraGrid1.ActiveRow.Cells("PFaCod").Value = val

                        End If
                        ' This check comes after the conversion, so an empty result from
                        ' GetCodProducto skips the lookup and leaves only the emptied code cell
                        ' changed.
                        If val <> "" Then
                            Dim Ds As DataSet = Ws.GetDesConceptocli(val, 0)
                            ' Only exactly one match fills the line; no match and several matches
                            ' both give the same message and leave the other cells as they were.
                            If Ds.Tables(0).Rows.Count = 1 Then
                                UltraGrid1.ActiveRow.Cells("PFaCon").Value = Ds.Tables(0).Rows(0).Item(0)

                                ' Units start at 1 and the other cells are taken by position from
                                ' the first result table (items 0, 1, 4, 5, 6 and 7), so the
                                ' service's column order must match; the amounts are then
                                ' recomputed from units.
                                UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 1
                                UltraGrid1.ActiveRow.Cells("PFaCos").Value = Ds.Tables(0).Rows(0).Item(1)
                                UltraGrid1.ActiveRow.Cells("FacUnd").Value = Ds.Tables(0).Rows(0).Item(4)
                                UltraGrid1.ActiveRow.Cells("PFaVen").Value = Ds.Tables(0).Rows(0).Item(5)
                                UltraGrid1.ActiveRow.Cells("FamMat").Value = Ds.Tables(0).Rows(0).Item(6)
                                UltraGrid1.ActiveRow.Cells("PFaBen").Value = Ds.Tables(0).Rows(0).Item(7)
                                calculottotal("unidades")
                            Else
                                MsgBox("No se encuentran productos para este código", MsgBoxStyle.Information, "Información")
                            End If
                        End If
                    End If
                End If
                ' Units and price edits recompute forward from units times price; controlnulos
                ' runs on the edited column before the arithmetic reads it.
                If UltraGrid1.ActiveCell.Column.Key = "PFaUnd" Then
                    controlnulos("PFaUnd")
                    calculottotal("unidades")

                End If
                If UltraGrid1.ActiveCell.Column.Key = "PFaVen" Then
                    controlnulos("PFaVen")
                    calculottotal("precio")
                End If
                ' Editing the total works backwards: a blank total becomes 0, then calculottotal
                ' derives base, tax and unit price from it.
                If UltraGrid1.ActiveCell.Column.Key = "total" Then
                    controlnulos("PFaCos")
                    If Convert.ToString(UltraGrid1.ActiveRow.Cells("total").Value) = "" Then UltraGrid1.ActiveRow.Cells("total").Value = 0
                    calculottotal("total")
                End If

            End If
        End If
    Catch ex As Exception
        MsgBox(ex.Message)

    End Try
End Sub

''' <summary>
''' A new header row gets today's date as soon as its FacDat cell is entered, so leaving that cell
''' lets AfterExitEditMode assign FacAno and FacNum without the user typing a date.
''' </summary>
Private Sub UltraGrid1_AfterEnterEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterEnterEditMode
    If UltraGrid1.ActiveRow.IsAddRow Then
        If UltraGrid1.ActiveCell.Column.Key = "FacDat" Then
            UltraGrid1.ActiveCell.Value = Now.Date
        End If
    End If
End Sub
''' <summary>
''' Recomputes the active line's money cells, using PFaBen as a percentage on the base without tax.
''' The mode names which value drives the rest: unidades and precio both take base = PFaUnd ×
''' PFaVen, so 3 units at 10 with PFaBen 21 give Importe 30, impiva 6.3 and total 36.3. Mode total
''' runs the other way: total 121 with PFaBen 21 gives base 100 and impiva 21, and PFaVen becomes
''' 100 divided by PFaUnd, 25 for 4 units.
''' </summary>
Private Sub calculottotal(ByVal val As String)
    ' crear datasets y adaptadores
    Dim Ds As DsConfig = New DsConfig
    Dim preciobase As Double
    Dim impiva As Double
    Select Case val

        Case "poriva"
            impiva = preciobase * (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100)

            UltraGrid1.ActiveRow.Cells("impiva").Value = impiva

            UltraGrid1.ActiveRow.Cells("total").Value = preciobase + impiva
        Case "unidades"

            preciobase = UltraGrid1.ActiveRow.Cells("PFaUnd").Value * UltraGrid1.ActiveRow.Cells("PFaVen").Value ' base sin iva
            UltraGrid1.ActiveRow.Cells("Importe").Value = preciobase
            impiva = preciobase * (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100)
            UltraGrid1.ActiveRow.Cells("impiva").Value = impiva

            UltraGrid1.ActiveRow.Cells("total").Value = preciobase + impiva
        Case "precio"

            preciobase = UltraGrid1.ActiveRow.Cells("PFaUnd").Value * UltraGrid1.ActiveRow.Cells("PFaVen").Value ' base sin iva
            UltraGrid1.ActiveRow.Cells("Importe").Value = preciobase
            impiva = preciobase * (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100)
            UltraGrid1.ActiveRow.Cells("impiva").Value = impiva
            UltraGrid1.ActiveRow.Cells("total").Value = preciobase + impiva
        Case "total"
            ' Dividing by 1 plus the rate takes the tax back out of the total; PFaUnd must be
            ' non-zero for the unit price on the last step.
            preciobase = UltraGrid1.ActiveRow.Cells("total").Value / (1 + (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100))
            UltraGrid1.ActiveRow.Cells("Importe").Value = preciobase
            impiva = UltraGrid1.ActiveRow.Cells("total").Value - preciobase

            UltraGrid1.ActiveRow.Cells("impiva").Value = impiva

            UltraGrid1.ActiveRow.Cells("PFaVen").Value = preciobase / UltraGrid1.ActiveRow.Cells("PFaUnd").Value
    End Select
End Sub
''' <summary>
''' Derives the price from the total without dividing by units: total 121 with PFaBen 21 sets PFaVen
''' to 100, and then with 2 units Importe becomes 200 and impiva 42. The total cell itself is not
''' rewritten.
''' </summary>
Private Sub calculottotalinv()
    ' crear datasets y adaptadores
    Dim Ds As DsConfig = New DsConfig
    Dim preciobase As Double
    Dim preciovenda As Double
    preciovenda = UltraGrid1.ActiveRow.Cells("total").Value / (1 + (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100))

    UltraGrid1.ActiveRow.Cells("PFaVen").Value = preciovenda
    preciobase = UltraGrid1.ActiveRow.Cells("PFaUnd").Value * UltraGrid1.ActiveRow.Cells("PFaVen").Value ' base sin iva
    Dim impiva As Double
    impiva = preciobase * (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100)

    UltraGrid1.ActiveRow.Cells("Importe").Value = preciobase
    UltraGrid1.ActiveRow.Cells("impiva").Value = impiva
End Sub
Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    ' Opens the Factura form modally and waits until the user closes it.
    Dim importa As Factura = New Factura
    importa.ShowDialog()

End Sub


''' <summary>
''' Loads invoices from the date in the picker and sets Frel to "T"; the flag is set only when both
''' the query and enlaceDatos succeed, because an exception jumps straight to the handler.
''' </summary>
Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Try

        Cursor = Cursors.WaitCursor

        consultaDesdeFecha()


        enlaceDatos()


        Frel = "T"
        Cursor = Cursors.Default
    Catch ex As Exception
        ' The cursor is restored on both paths, so a failed query does not leave the wait cursor
        ' showing.
        Cursor = Cursors.Default
        MsgBox(ex.Message)

    End Try
End Sub


''' <summary>
''' Loads the invoices of the client chosen in UltraCombo1; unlike Button2 it leaves Frel untouched.
''' </summary>
Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    Try
        Cursor = Cursors.WaitCursor

        consultaPorCliente()



        enlaceDatos()


        Cursor = Cursors.Default
    Catch ex As Exception
        Cursor = Cursors.Default
        MsgBox(ex.Message)


    End Try
End Sub
''' <summary>
''' The picker date is sent to the service as text in year/month/day order, not as a Date.
''' </summary>
Private Sub consultaDesdeFecha()
    Dim Fecha As String
    Fecha = Format(DateTimePicker1.Value, "yyyy/MM/dd")
    DsPre = Ws.GetFacturaslav(Fecha)
End Sub
Private Sub consultaPorCliente()

    ' Actualizo la consulta en el adaptador de pr
    Dim Cli As String = CStr(UltraCombo1.Value)
    DsPre = Ws.GetFacturaslavCli(Cli)

End Sub
''' <summary>
''' Looks up one invoice by the typed number in series "F" and the current two-digit year. An empty
''' box leaves DsPre as it was, and non-numeric text makes CInt throw, which the calling button
''' reports.
''' </summary>
Private Sub consultaPorNumero()
    If TxtNUmfac.Text <> "" Then
        DsPre = Ws.GetFacturalavf(CInt(TxtNUmfac.Text), "F", Now.Year.ToString.Substring(2))

    End If

End Sub
Private Sub consultaPorfechaycliente()
    Dim Cli As String
    Dim Fecha As String
    Fecha = Format(DateTimePicker1.Value, "yyyy/MM/dd")
    Cli = CStr(UltraCombo1.Value)
    ' Fecha always has text here because it comes from Format, so the check only matters for the
    ' client. With no client chosen CStr yields Nothing, which compares equal to "", and DsPre
    ' keeps its previous contents.
    If Fecha <> "" And Cli <> "" Then
        DsPre = Ws.GetFacturaslavFeyCli(Fecha, Cli)
    End If

End Sub

''' <summary>
''' Each search button keeps the same order: replace DsPre, then call enlaceDatos, then restore the
''' cursor.
''' </summary>
Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    Try

        Cursor = Cursors.WaitCursor

        consultaPorNumero()

        enlaceDatos()

        Cursor = Cursors.Default
    Catch ex As Exception
        Cursor = Cursors.Default
        MsgBox(ex.Message)

    End Try
End Sub

Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Try

        Cursor = Cursors.WaitCursor

        consultaPorfechaycliente()

        enlaceDatos()

        Cursor = Cursors.Default
    Catch ex As Exception
        Cursor = Cursors.Default
        MsgBox(ex.Message)

    End Try
End Sub

Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

End Sub

''' <summary>
''' Prints the invoice of the active row on the ticket report. A header row supplies its own FacNum,
''' FacCli, FacSer and FacAno, and a detail row reads them from its parent header. A blank FacCli
''' leaves the client at 0, and a header with a blank FacNum leaves the number at 0 with serie and
''' ano unset, yet the report is still configured.
''' </summary>
Private Sub ImprimirImpresoraTicketsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirImpresoraTicketsToolStripMenuItem.Click
    Dim ano As String
    Dim fac As Integer
    Dim clien As Integer
    Dim empre As Integer
    Dim serie As String

    Try
        If UltraGrid1.ActiveRow IsNot Nothing Then
            If UltraGrid1.ActiveRow.Band.Key = "facturaslav" Then


                If UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString <> "" Then
                    fac = CInt(UltraGrid1.ActiveRow.Cells("FacNum").Value)

                    If UltraGrid1.ActiveRow.Cells("FacCli").Value.ToString <> "" Then
                        clien = CInt(UltraGrid1.ActiveRow.Cells("FacCli").Value)
                    End If
                    serie = CStr(UltraGrid1.ActiveRow.Cells("FacSer").Value)

                    ano = CStr(UltraGrid1.ActiveRow.Cells("FacAno").Value)
                    If UltraGrid1.ActiveRow.Cells("FacEmp").Value.ToString <> "" Then

                        empre = CInt(UltraGrid1.ActiveRow.Cells("FacEmp").Value)


                    End If
                End If
            Else
                ' Detail rows take the invoice key from their parent header row instead of their
                ' own cells.
                fac = CInt(UltraGrid1.ActiveRow.ParentRow.Cells("FacNum").Value)
                If UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value.ToString <> "" Then
                    clien = CInt(UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value)
                End If
                serie = CStr(UltraGrid1.ActiveRow.ParentRow.Cells("FacSer").Value)

                ano = CStr(UltraGrid1.ActiveRow.ParentRow.Cells("FacAno").Value)
                If UltraGrid1.ActiveRow.ParentRow.Cells("FacEmp").Value.ToString <> "" Then

                    empre = CInt(UltraGrid1.ActiveRow.ParentRow.Cells("FacEmp").Value)


                End If
            End If

            Cursor = Cursors.WaitCursor
            ' The wait cursor covers only the report setup; an exception there is caught below,
            ' which resets it.
            ConfigureCrystalReports(fac, clien, serie, ano, 0)
            Cursor = Cursors.Default
        End If

    Catch ex As Exception
        Cursor = Cursors.Default
        MsgBox(ex.Message)
    End Try
End Sub

''' <summary>
''' Uses the same key extraction as the ticket print, but sends the invoice to
''' ConfigureCrystalReportsA4 instead.
''' </summary>
Private Sub ImpresoraA4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpresoraA4ToolStripMenuItem.Click
    Dim ano As String
    Dim fac As Integer
    Dim clien As Integer
    Dim empre As Integer
    Dim serie As String

    Try
        If UltraGrid1.ActiveRow IsNot Nothing Then
            If UltraGrid1.ActiveRow.Band.Key = "facturaslav" Then
                If UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString <> "" Then
                    fac = CInt(UltraGrid1.ActiveRow.Cells("FacNum").Value)

                    If UltraGrid1.ActiveRow.Cells("FacCli").Value.ToString <> "" Then
                        clien = CInt(UltraGrid1.ActiveRow.Cells("FacCli").Value)
                    End If
                    serie = CStr(UltraGrid1.ActiveRow.Cells("FacSer").Value)

                    ano = CStr(UltraGrid1.ActiveRow.Cells("FacAno").Value)
                    If UltraGrid1.ActiveRow.Cells("FacEmp").Value.ToString <> "" Then

                        empre = CInt(UltraGrid1.ActiveRow.Cells("FacEmp").Value)


                    End If
                End If
            Else
                fac = CInt(UltraGrid1.ActiveRow.ParentRow.Cells("FacNum").Value)
                If UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value.ToString <> "" Then
                    clien = CInt(UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value)
                End If
                serie = CStr(UltraGrid1.ActiveRow.ParentRow.Cells("FacSer").Value)

                ano = CStr(UltraGrid1.ActiveRow.ParentRow.Cells("FacAno").Value)
                If UltraGrid1.ActiveRow.ParentRow.Cells("FacEmp").Value.ToString <> "" Then

                    empre = CInt(UltraGrid1.ActiveRow.ParentRow.Cells("FacEmp").Value)


                End If
            End If
            Cursor = Cursors.WaitCursor
            ConfigureCrystalReportsA4(fac, clien, serie, ano, 0)
            Cursor = Cursors.Default
        End If

    Catch ex As Exception
        Cursor = Cursors.Default
        MsgBox(ex.Message)
    End Try
End Sub

End Class
