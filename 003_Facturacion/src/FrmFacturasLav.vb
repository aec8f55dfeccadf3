' Windows Forms screen for editing, saving, deleting and printing invoices, shown in UltraGrid1
' with header rows in the "facturaslav" band and line rows beneath them. The constructor maximizes
' the form and loads data through IniciarDatos. The toolbar search reloads it for a typed number.
' Saving runs guardar: focus leaves the grid, repasotabla drops rows with no client, then
' SaveFactura sends the bound DataSet to Ayuda.Listas.Ws and accepts it. Closing asks whether to
' save anything still pending. Printing reads the active invoice's keys, fetches DsImp through
' GetImpFacturalav and checks its four tables before opening a ticket viewer or a Crystal A4
' preview.
Imports System.IO
Imports System.Xml.XPath
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class FrmFacturasLav
    Inherits System.Windows.Forms.Form

    Dim Dp As String = "Facturaslav"
    Dim DDp As String = "ProductosFacturalav"
    ''' <summary>
    ''' Only its first table is used here: repasotabla scans it for rows without a client before
    ''' each save.
    ''' </summary>
    Dim DsPre As DataSet
    ''' <summary>
    ''' Its DataSource is read as a DataSet by Salir and SaveFactura to find pending changes, so it
    ''' must hold one once data is loaded.
    ''' </summary>
    Private PreBindingSource As BindingSource
    Dim Frel As String = ""
    ''' <summary>
    ''' Holds the last print data returned by GetImpFacturalav; both report methods overwrite it,
    ''' and DatosVacios pads its line table.
    ''' </summary>
    Dim DsImp As New ClassDatos.Dsfacturaslav
    Dim Dsn As New ClassDatos.Facturasimporte
    Dim ClAyuda As New Ayuda.Listas

    Private Sub FrmFacturas_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Salir()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Called after the form has closed, so it can only offer to save, not cancel the close. Only
    ''' the changed subset is sent, and the bound set is not accepted afterwards. GetChanges returns
    ''' Nothing when no row was changed, and then nothing is asked.
    ''' </summary>
    Private Sub Salir()
        Dim dsc As New DataSet
        Dim ds As New DataSet

        ds = PreBindingSource.DataSource
        dsc = ds.GetChanges

        If Not dsc Is Nothing Then
            Dim msgboxresut As MsgBoxResult
            msgboxresut = MsgBox("Hay modificaciones pendientes. ¿ Desea guardar los cambios ?", MsgBoxStyle.YesNo)
            If msgboxresut = vbYes Then
                Me.Cursor = Cursors.WaitCursor
                Ayuda.Listas.Ws.SaveAllFacturaslav(dsc)
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub
    Private Sub FrmFacturas_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' KeyPreview lets the form see key presses before the focused control does.
    ''' </summary>
    Private Sub inicio()
        Me.WindowState = FormWindowState.Maximized
        IniciarDatos("-1")

        Me.KeyPreview = True

    End Sub
    Public Sub New()

        ' Runs inside SuspendLayout/ResumeLayout, so the initial load and the maximize happen
        ' before layout is redone.
        Me.Controls.Clear()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.SuspendLayout()
        inicio()

        Me.ResumeLayout()


    End Sub

    ''' <summary>
    ''' Moves back to the first of the current month while keeping the time of day: on the 17th,
    ''' AddDays(-17 + 1) = AddDays(-16) lands on the 1st.
    ''' </summary>
    Private Sub inifecha()
        Dim dt As New Date
        dt = Date.Now
        dt = dt.AddDays(-dt.Day + 1)
        DateTimePicker1.Value = dt
    End Sub

    Private Sub BuscarToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles BuscarToolStripButton1.Click
        Try
            ' Empty text does nothing. Text that is not a whole number makes CInt throw, which
            ' resets the cursor and shows the message.
            If TxtBuscar.Text <> "" Then
                Me.Cursor = Cursors.WaitCursor
                IniciarDatos(CInt(TxtBuscar.Text))
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the whole image file at the fixed path into a byte array. If the file is missing,
    ''' OpenRead throws to the caller.
    ''' </summary>
    Private Function ImgenBinario() As Byte()
        Dim ImgenByte() As Byte
        Dim sw As FileStream
        Dim Arch As String = "C:\imagenes\App\logocdcOK-chico.png"
        sw = File.OpenRead(Arch)
        ReDim ImgenByte(sw.Length)
        sw.Read(ImgenByte, 0, ImgenByte.Length)
        sw.Close()
        Return ImgenByte
    End Function

    Private Sub ToolStripButton8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton8.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            guardar()
            ' After a successful save, a blank row is added to the top band so the next invoice
            ' can be typed at once; if guardar throws, no row is added.
            Dim rr As Infragistics.Win.UltraWinGrid.UltraGridRow = UltraGrid1.DisplayLayout.Bands(0).AddNew
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton7.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            guardar()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Any save failure shows this fixed message rather than the exception text, unlike the
            ' save-and-new button.
            MsgBox("ERROR AL GUARDAR LOS DATOS DE LA FACTURA. CONSULTE CON SU SOPORTE TÉCNICO", MsgBoxStyle.Information, "Información")
        End Try
    End Sub
    ''' <summary>
    ''' The order matters. Moving focus off the grid first lets a cell still being edited reach the
    ''' data before rows are checked, and client-less rows are removed before the changes are
    ''' collected.
    ''' </summary>
    Private Sub guardar()
        TxtNUmfac.Focus()
        repasotabla()
        SaveFactura()
    End Sub

    Private Sub repasotabla()
        ' Backwards, because deleting a row that was only added removes it from the collection.
        ' Rows already marked Deleted are skipped, since reading their items throws.
        For x As Integer = DsPre.Tables(0).Rows.Count - 1 To 0 Step -1

            ' ToString turns DBNull into "", so a row whose client is null is deleted the same way
            ' as one with empty text.
            If DsPre.Tables(0).Rows(x).RowState <> DataRowState.Deleted AndAlso DsPre.Tables(0).Rows(x).Item("faccli").ToString = "" Then
                DsPre.Tables(0).Rows(x).Delete()
            End If

        Next
    End Sub

    Private Sub SaveFactura()
        Dim dsc As New DataSet
        Dim ds As New DataSet

        ds = PreBindingSource.DataSource
        dsc = ds.GetChanges

        If Not dsc Is Nothing Then
            ' The bound set itself is saved, so its new rows take the Ids the database gives them.
            Ayuda.Listas.Ws.SaveAllFacturaslav(ds)
            ' Clearing the row states means a later GetChanges, for example in Salir on close,
            ' finds nothing. If the service call throws, this line is skipped and the changes stay
            ' pending.
            ds.AcceptChanges()
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Imprimir_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' The four tables are checked in order (header, lines, client, company); the first empty one
    ''' shows its message and stops. The ticket viewer opens only when all four have rows.
    ''' </summary>
    Private Sub ConfigureCrystalReports(ByVal NumFac As Integer, ByVal Numcli As Integer, ByVal Serie As String, ByVal Ano As String, ByVal tipo As Integer)
        DsImp = Ayuda.Listas.Ws.GetImpFacturalav(NumFac, Serie, Ano, Numcli)

        If DsImp.Tables("facturaslav").Rows.Count = 0 Then
            MsgBox("No hay datos del factura", MsgBoxStyle.Information, "Información")
        Else
            If DsImp.Tables("productosfacturalav").Rows.Count = 0 Then
                MsgBox("No hay detalle de factura", MsgBoxStyle.Information, "Información")
            Else

                If DsImp.Tables("cliente").Rows.Count = 0 Then
                    MsgBox("No hay información del cliente", MsgBoxStyle.Information, "Información")
                Else
                    If DsImp.Tables("empresa").Rows.Count = 0 Then
                        MsgBox("NO hay información de la empresa", MsgBoxStyle.Information, "Información")
                    Else

                        Dim Frep As New ReporteTicket
                        Frep.ds = DsImp
                        Frep.Show()
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same checks as the ticket path. The report file is loaded only after all four tables have
    ''' rows, and the company data set is then handed to its image subreports.
    ''' </summary>
    Private Sub ConfigureCrystalReportsA4(ByVal NumFac As Integer, ByVal Numcli As Integer, ByVal Serie As String, ByVal Ano As String, ByVal tipo As Integer)
        Dim FPrev As New FrmPreview
        Dim oReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument


        Dim arc As String = "C:\reportstpv\CRFacturaAgrupadaNEW.rpt"

        DsImp = Ayuda.Listas.Ws.GetImpFacturalav(NumFac, Serie, Ano, Numcli)

        If DsImp.Tables("facturaslav").Rows.Count = 0 Then
            MsgBox("No hay datos del factura", MsgBoxStyle.Information, "Información")
        Else
            If DsImp.Tables("productosfacturalav").Rows.Count = 0 Then
                MsgBox("No hay detalle de factura", MsgBoxStyle.Information, "Información")
            Else

                If DsImp.Tables("cliente").Rows.Count = 0 Then
                    MsgBox("No hay información del cliente", MsgBoxStyle.Information, "Información")
                Else
                    If DsImp.Tables("empresa").Rows.Count = 0 Then
                        MsgBox("NO hay información de la empresa", MsgBoxStyle.Information, "Información")
                    Else


                        oReport.Load(arc)
                        oReport.SetDataSource(DsImp)

                        Dim DsEmp As DataSet = Ayuda.Listas.Ws.GetEmpresa
                        Ensamblar_Informe_Imagenes_Explorar(oReport, DsEmp)

                        FPrev.CrystalReportViewer1.ReportSource = oReport
                        FPrev.Show()

                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every report object whose name starts with "ima" must be a subreport, or the cast throws.
    ''' The subreport name has ".rpt" stripped before OpenSubreport, and that subreport is bound to
    ''' the company data set.
    ''' </summary>
    Private Function Ensamblar_Informe_Imagenes_Explorar(ByRef Informe As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByRef ds As DataSet)

        For Each RO As CrystalDecisions.CrystalReports.Engine.ReportObject In Informe.ReportDefinition.ReportObjects

            If RO.Name.Substring(0, 3) = "ima" Then

                Dim Subrep As CrystalDecisions.CrystalReports.Engine.SubreportObject = RO
                Dim Nombre2 As String = Subrep.SubreportName.Replace(".rpt", "")
                Informe.OpenSubreport(Nombre2).SetDataSource(ds)
            End If
        Next

    End Function
    ''' <summary>
    ''' Pads the line table with blank rows so it holds 18 in all. With 5 rows the loop runs x = 5
    ''' to 17, adding 13; with 18 or more it adds none. Each blank row carries the invoice number
    ''' and an empty reference.
    ''' </summary>
    Private Sub DatosVacios(ByVal NumFac As Integer)
        For x As Integer = DsImp.Tables("productosfacturalav").Rows.Count To 17
            Dim dr As ClassDatos.Dsfacturaslav.productosfacturalavRow
            dr = DsImp.Tables("productosfacturalav").NewRow
            dr("PFaNum") = NumFac
            dr("PFaRef") = ""
            DsImp.Tables("productosfacturalav").Rows.Add(dr)
        Next
    End Sub

    Private Sub UltraGrid1_Error(sender As Object, e As Infragistics.Win.UltraWinGrid.ErrorEventArgs)
        Try
            ' Any grid data error shows this one generic message instead of the grid's own text.
            MsgBox("Error de validación de datos. Compruebe el valor introducido", MsgBoxStyle.Information, "Información")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' For the column just edited, each of the other three among PFaUnd, PFaVen, PFaBen and PFaCos
    ''' that shows as empty is set to 0. For "PFaBen" with PFaVen empty, PFaVen becomes 0 and PFaBen
    ''' itself is left alone. An unlisted name changes nothing, and an active row is required.
    ''' </summary>
    Private Sub controlnulos(ByVal cod As String)
        Select Case cod
            Case "PFaUnd"

                If UltraGrid1.ActiveRow.Cells("PFaVen").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaVen").Value = 0
                End If
                If UltraGrid1.ActiveRow.Cells("PFaBen").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaBen").Value = 0
                End If

                If UltraGrid1.ActiveRow.Cells("PFaCos").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaCos").Value = 0
                End If

            Case "PFaBen"
                If UltraGrid1.ActiveRow.Cells("PFaVen").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaVen").Value = 0
                End If
                If UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 0
                End If

                If UltraGrid1.ActiveRow.Cells("PFaCos").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaCos").Value = 0
                End If
            Case "PFaVen"
                If UltraGrid1.ActiveRow.Cells("PFaBen").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaBen").Value = 0
                End If
                If UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 0
                End If

                If UltraGrid1.ActiveRow.Cells("PFaCos").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaCos").Value = 0
                End If
            Case "PFaCos"
                If UltraGrid1.ActiveRow.Cells("PFaVen").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaVen").Value = 0
                End If
                If UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 0
                End If

                If UltraGrid1.ActiveRow.Cells("PFaBen").Value.ToString = "" Then
                    UltraGrid1.ActiveRow.Cells("PFaBen").Value = 0
                End If
        End Select
    End Sub

    Private Sub SalirToolStripButton11_Click(sender As System.Object, e As System.EventArgs) Handles SalirToolStripButton11.Click
        Try
            ' Closing raises FormClosed, so unsaved changes are still offered for saving through
            ' Salir.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub oim()
        ' Works only while the form is an MDI child whose parent holds a control with this key.
        With Me.MdiParent.Controls
            .Item("TableLayoutPanel1").Visible = True
        End With
    End Sub

    Private Sub ToolStripButton9_Click(sender As System.Object, e As System.EventArgs)
        Try
            If Not UltraGrid1.ActiveRow Is Nothing Then

                ' Only a header row with an invoice number opens the copy form, with that
                ' invoice's number, series and year.
                If UltraGrid1.ActiveRow.Band.Key = "facturaslav" Then
                    If Not UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString = "" Then


                        Dim o_numero As Integer
                        Dim o_serie As String
                        Dim o_anyo As String
                        Dim FRc As New FrmCopiaFac
                        o_numero = UltraGrid1.ActiveRow.Cells("FacNum").Value
                        o_serie = UltraGrid1.ActiveRow.Cells("FacSer").Value
                        o_anyo = UltraGrid1.ActiveRow.Cells("FacAno").Value
                        FRc.o_anyo = o_anyo
                        FRc.o_serie = o_serie
                        FRc.o_numero = o_numero
                        FRc.Show()

                    End If

                End If

            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub OpcionesDeImpresiónToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try


            If Not UltraGrid1.ActiveRow Is Nothing Then
                Dim emp As Integer
                Dim codCli As Integer
                Dim numFac As Integer
                Dim ser, an As String
                ' Keys come from the active row when it is a header, or from its ParentRow when a
                ' line row is active. Client and company stay 0 when their cells are empty. A
                ' header with an empty number leaves numFac at 0 and the series and year at
                ' Nothing, and the lookup still runs with them.
                If UltraGrid1.ActiveRow.Band.Key = "facturaslav" Then

                    If Not UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString = "" Then
                        numFac = UltraGrid1.ActiveRow.Cells("FacNum").Value
                        If Not UltraGrid1.ActiveRow.Cells("FacCli").Value.ToString = "" Then
                            codCli = UltraGrid1.ActiveRow.Cells("FacCli").Value
                        End If

                        ser = UltraGrid1.ActiveRow.Cells("FacSer").Value
                        an = UltraGrid1.ActiveRow.Cells("FacAno").Value
                        If Not UltraGrid1.ActiveRow.Cells("FacEmp").Value.ToString = "" Then
                            emp = UltraGrid1.ActiveRow.Cells("FacEmp").Value
                        End If
                    End If

                Else
                    numFac = UltraGrid1.ActiveRow.ParentRow.Cells("FacNum").Value
                    If Not UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value.ToString = "" Then
                        codCli = UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value
                    End If

                    ser = UltraGrid1.ActiveRow.ParentRow.Cells("FacSer").Value
                    an = UltraGrid1.ActiveRow.ParentRow.Cells("FacAno").Value

                    If Not UltraGrid1.ActiveRow.ParentRow.Cells("FacEmp").Value.ToString = "" Then
                        emp = UltraGrid1.ActiveRow.ParentRow.Cells("FacEmp").Value
                    End If
                End If

                Me.Cursor = Cursors.WaitCursor
                ' This menu item prints through the ticket path, not the A4 Crystal preview.
                ConfigureCrystalReports(numFac, codCli, ser, an, 0)

                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ConsultaEnPantallaToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Try
            ' Previews the grid as shown on screen, including its appearances, rather than a
            ' report.
            UltraGrid1.PrintPreview(Infragistics.Win.UltraWinGrid.RowPropertyCategories.Appearances)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            EliminarFactura()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub EliminarFactura()


        ' Needs an active row; without one the access throws, and the button handler shows the
        ' message. Only header rows with a number can be deleted here, and the deletion is saved
        ' at once through SaveFactura.
        If UltraGrid1.ActiveRow.Band.Key = "facturaslav" Then

            If Not UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString = "" Then
                Dim msg As MsgBoxResult = MsgBox("Está seguro que quiere eliminar la factura ", MsgBoxStyle.YesNo)
                If msg = MsgBoxResult.Yes Then
                    UltraGrid1.ActiveRow.Delete()
                    SaveFactura()
                End If
            End If
        End If
    End Sub

    Private Sub UltraGrid1_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs)
        ' Turns off the grid's own delete prompt, so the only confirmation is the one in
        ' EliminarFactura.
        e.DisplayPromptMsg = False
    End Sub

    Private Sub FacturasPorImporteToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim Dil As New Dialog1
        Try

            Dil.ShowDialog()
            ' Only OK proceeds; the dialog supplies the start and end dates as text and an amount
            ' for Impfacturasimporte.
            If Dil.DialogResult = Windows.Forms.DialogResult.OK Then
                Dim fi, ff As String
                Dim imp As Double

                fi = Dil.fi
                ff = Dil.ff
                imp = Dil.imp
                Me.Cursor = Cursors.WaitCursor
                Impfacturasimporte(fi, ff, imp)
                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
