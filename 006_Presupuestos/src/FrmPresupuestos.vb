' Maintains quotes and their detail lines in a two-level grid, loading and saving them through the
' web service exposed as Listas.Ws. The form-wide data set DsPre is bound through PreBindingSource
' to both the grid and the navigator. IniciarDatos replaces DsPre, but first calls Salir so
' pending changes can be saved, and the save paths call AcceptChanges so later checks see no
' pending changes. Leaving an edited cell in the detail band can trigger a product lookup and a
' recalculation of base, tax and total for that row. Printing fetches a print data set, loads a
' report file, binds image subreports to company data and shows it in a viewer form.
Imports ClassDatos
Imports Ayuda
Imports Infragistics.Win.UltraWinGrid
Public Class FrmPresupuestos
    ''' <summary>
    ''' Name of the table in DsPre that PreBindingSource binds to; the header band key checked
    ''' elsewhere is the same text.
    ''' </summary>
    Dim Dp As String = "presupuestos"
    Dim DDp As String = "detallepresupuesto"
    Dim DsPre As DataSet
    Dim PreBindingSource As BindingSource
    Dim DetpreBindingSource As BindingSource
    ''' <summary>
    ''' Set to "C" when a single quote is loaded and to "T" when all quotes are loaded.
    ''' </summary>
    Dim Frel As String = ""
    Dim PresupuestoReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Dim CodTar = "T1"
    Dim CosteUnd As Double
    Dim VentaUnd As Double
    Dim CosteSum, BenSum, VentaSum As Double
    ''' <summary>
    ''' Sends the whole data set to the service, then marks it unchanged so Salir does not offer to
    ''' save the same edits again; on failure the data set keeps its changes.
    ''' </summary>
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Moves focus off the grid before saving, so an edit in progress there can end before
            ' the data set is sent.
            TxtBuscar.Focus()

            Listas.Ws.SaveAllPresupuestos(DsPre)
            DsPre.AcceptChanges()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For a row in the "det_pre_fk" band, sums Importe over the sibling rows whose PprRef is "SP",
    ''' writes that to the parent's Base and adds IvaPre percent for Total. Example: SP rows of 50
    ''' and 30 plus one other row of 20, with IvaPre 21, give Base 80 and Total 80 + 16.8 = 96.8.
    ''' </summary>
    Private Sub consolidarDatos(ByVal rr As UltraGridRow)
        Dim sumbase As Double
        Dim row As UltraGridRow = Nothing
        If rr Is Nothing = False Then
            If rr.Band.Key = "det_pre_fk" Then
                row = rr.ParentRow
                If Not Nothing Is row.ChildBands Then
                    Dim uband As UltraGridChildBand = Nothing
                    For Each uband In row.ChildBands
                        ' The sum restarts for each child band, so the value written is the one
                        ' from the last band iterated; with one child band it is the sum over all
                        ' detail rows.
                        sumbase = 0

                        For j As Integer = 0 To uband.Rows.Count - 1
                            If uband.Rows(j).Cells("PprRef").Value = "SP" Then
                                sumbase += uband.Rows(j).Cells("Importe").Value
                            End If
                        Next
                    Next
                End If
                row.Cells("Base").Value = sumbase
                row.Cells("Total").Value = sumbase + (sumbase * (row.Cells("IvaPre").Value / 100))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any non-empty number loads just that quote; an empty string loads every quote. Salir runs
    ''' first only when a data set already exists, so the user is asked about unsaved edits before
    ''' they are replaced.
    ''' </summary>
    Private Sub IniciarDatos(ByVal Numpre As String)
        If DsPre IsNot Nothing Then Salir()
        If Numpre <> "" Then
            DsPre = Listas.Ws.GetPresupuesto(Numpre)
            Frel = "C"
        Else
            DsPre = Listas.Ws.GetPresupuestos()
            Frel = "T"
        End If


        PreBindingSource = New BindingSource(DsPre, Dp)


        ' The navigator and grid share one binding source, so moving in either keeps the other on
        ' the same quote.
        BindingNavigator1.BindingSource = PreBindingSource
        UltraGrid1.DataSource = PreBindingSource
        ' Runs after the grid's DataSource is set, because the bands and columns it indexes are
        ' built from that binding.
        listaClientes()
    End Sub

    Private Sub listaReferencias()
        ' Attaches the reference list to the second column of the detail band; indexes are
        ' positional, so reordering grid columns changes which column gets it.
        UltraGrid1.DisplayLayout.Bands(1).Columns(1).ValueList = Listas.listaReferencias()
    End Sub

    Private Sub listaClientes()
        ' Attaches the client list to the fourth column of the header band.
        UltraGrid1.DisplayLayout.Bands(0).Columns(3).ValueList = Listas.listaClientesNew()
    End Sub

    Private Sub getiva()
        ' Attaches the tax list to the sixth column of the header band.
        UltraGrid1.DisplayLayout.Bands(0).Columns(5).ValueList = Listas.GetIva
    End Sub

    Private Sub AbrirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' An empty argument makes IniciarDatos load the full list of quotes.
            IniciarDatos("")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FrmPresupuestos_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try
            ' Offers to save pending changes before the form goes away.
            Salir()
    
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' F4 opens the article search from anywhere on the form; this works while the grid has focus
    ''' because Load sets KeyPreview.
    ''' </summary>
    Private Sub FrmPresupuestos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.F4 'Buscar Refernecia 
                    Using bus As New Buscar
                        bus.TipoBusqueda = "ARTICULO"
                        bus.ShowDialog()
                        If bus.P_ACEPTAR = True Then
                            ' Writes the chosen code and description into the grid's active row.
                            poner(bus.Cod, bus.Desc)
                        End If
                    End Using

            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FrmPresupuestos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.WindowState = FormWindowState.Maximized
            ' The integer converts to the string "-100", which is not empty, so the form opens
            ' through GetPresupuesto with that value and Frel "C".
            IniciarDatos(-100)
            KeyPreview = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function GetDesConcepto(ByVal ref As String, ByVal Code As String) As DataSet

    End Function

    ''' <summary>
    ''' CInt throws on non-numeric text, which lands in the Catch and is shown; a number such as "
    ''' 12" becomes 12 and reaches IniciarDatos as "12".
    ''' </summary>
    Private Sub BuscarToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuscarToolStripButton1.Click
        Try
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
    ''' Takes the quote number and client from the active header row, or from the parent when a
    ''' detail row is active. If the header's NumPre is empty both stay zero and the report is still
    ''' requested with them.
    ''' </summary>
    Private Sub ImprimirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripButton.Click
        Dim numpre As Integer
        Dim cliente As Integer
        Try
            If UltraGrid1.ActiveRow Is Nothing = False Then
                If UltraGrid1.ActiveRow.Band.Key = "presupuestos" Then
                    If UltraGrid1.ActiveRow.Cells("NumPre").Value.ToString <> "" Then
                        numpre = UltraGrid1.ActiveRow.Cells("NumPre").Value
                        cliente = UltraGrid1.ActiveRow.Cells("CliPre").Value
                    End If
                Else
                    numpre = UltraGrid1.ActiveRow.ParentRow.Cells("NumPre").Value
                    cliente = UltraGrid1.ActiveRow.ParentRow.Cells("CliPre").Value
                End If
                Me.Cursor = Cursors.WaitCursor
                ConfigureCrystalReports(numpre, cliente)
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the service for the print data set of the quote and client, loads the report file from
    ''' a fixed path and binds it. Then it binds the company data set to the image subreports and
    ''' shows the result in a new viewer form.
    ''' </summary>
    Private Sub ConfigureCrystalReports(ByVal Numpre As Integer, ByVal cliente As Integer)
        Dim inftar As New Form1
        Dim ds As DataSet
        Dim DsImp As New DsImpPresupuesto

        PresupuestoReport = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim strrpt As String = "C:\Reportstpv\Crpre.rpt"

        DsImp = listas.Ws.GetImpPresupuesto(numpre, cliente)
        PresupuestoReport.Load(strrpt)
        PresupuestoReport.SetDataSource(DsImp)

        ds = Listas.Ws.GetEmpresa()
        ' Must follow SetDataSource on the main report, since it binds data to subreports of the
        ' report just loaded.
        Ensamblar_Informe_Imagenes_Explorar(PresupuestoReport, ds)
        inftar.CrystalReportViewer1.ReportSource = PresupuestoReport
        inftar.Show()
    End Sub
    ''' <summary>
    ''' Every report object whose name starts with "ima" is cast to a subreport and its data source
    ''' is set to ds. Such objects must be subreports, and Substring(0, 3) needs names of at least
    ''' three characters, or an exception stops the loop.
    ''' </summary>
    Private Function Ensamblar_Informe_Imagenes_Explorar(ByRef Informe As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByRef ds As DataSet)
        Dim strSubReportName As String
        For Each rptObject As CrystalDecisions.CrystalReports.Engine.ReportObject In Informe.ReportDefinition.ReportObjects
            If rptObject.Name.Substring(0, 3) = "ima" Then
                Dim subSR As CrystalDecisions.CrystalReports.Engine.SubreportObject = CType(rptObject, CrystalDecisions.CrystalReports.Engine.SubreportObject)
                ' OpenSubreport is called with the subreport name with any ".rpt" text removed.
                strSubReportName = subSR.SubreportName.Replace(".rpt", "")
                Informe.OpenSubreport(strSubReportName).SetDataSource(ds)
            End If
        Next
    End Function
    ''' <summary>
    ''' Opens an image file at a fixed path, reads its bytes into an array sized from the stream
    ''' length and closes the stream.
    ''' </summary>
    Private Function ImgenBinario() As Byte()
        'Esta funcion se utilizada para enviar u recuperar algún archivo inagen sql
        Dim strArchivo As String = "C:\imagenes\App\logocdcOK-chico.png"
        Dim stream As System.IO.FileStream = _
            System.IO.File.OpenRead(strArchivo)
        Dim imageData As Byte() = New Byte(stream.Length) {}
        stream.Read(imageData, 0, imageData.Length)
        stream.Close()

        Return imageData
    End Function
    Private Sub CrearOrdenToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SalirToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' If DsPre has changes, asks whether to save; Yes sends the whole data set to the service, and
    ''' No leaves the changes in memory without saving. It does not call AcceptChanges.
    ''' </summary>
    Private Sub Salir()
        Dim res As MsgBoxResult
        If DsPre.HasChanges = True Then

            res = MsgBox("Hay modificaciones pendientes. ¿ Desea guardar los cambios ?", MsgBoxStyle.YesNo)
            Select Case res

                Case MsgBoxResult.Yes
                    Me.Cursor = Cursors.WaitCursor
                    Listas.Ws.SaveAllPresupuestos(DsPre)
                    Me.Cursor = Cursors.Default
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation and then saves through SavePre; any exception is discarded without a
    ''' message.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim res As MsgBoxResult = MsgBox("¿ Está seguro que quiere eliminar el presupuesto ?", MsgBoxStyle.YesNo)

            Select Case res

                Case MsgBoxResult.Yes
                    Me.Cursor = Cursors.WaitCursor
                    SavePre()
                    Me.Cursor = Cursors.Default
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Needs MdiParent to be set and to contain a control with this name.
    ''' </summary>
    Private Sub oim()
        Dim controls As Form.ControlCollection = DirectCast(MdiParent.Controls, Form.ControlCollection)
        controls("TableLayoutPanel1").Visible = True
    End Sub

    Private Sub UltraGrid1_AfterRowExpanded(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles UltraGrid1.AfterRowExpanded
        Try

        Catch ex As Exception
            MsgBox("No se pueden mostrar los sumatorios")
        End Try

    End Sub

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout

    End Sub

    ''' <summary>
    ''' Runs when a cell leaves edit mode. In the header band it checks a typed quote number against
    ''' the service. In the detail band it resolves a typed product code, or recalculates the row
    ''' after a numeric cell changes.
    ''' </summary>
    Private Sub UltraGrid1_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterExitEditMode
        Dim La As New Ayuda.Listas
        Dim Codigo As String
        Dim Ds As DataSet
        Dim index As Integer
        Dim Ref As String
        Try
            If UltraGrid1.ActiveRow Is Nothing = False Then

                If UltraGrid1.ActiveRow.Band.Key = "presupuestos" Then
                    If UltraGrid1.ActiveCell.Column.Key = "NumPre" Then
                        If UltraGrid1.ActiveRow.Cells("Numpre").Value.ToString <> "" Then

                            Dim num As Integer = UltraGrid1.ActiveRow.Cells("Numpre").Value
                            If num > 0 Then
                                ' A result of 1 or more means the number is taken; the message is
                                ' shown and handling stops, but the typed value stays in the cell.
                                Dim ext As Integer = Listas.Ws.ExistePresupuesto(num)
                                If ext >= 1 Then
                                    MsgBox("Ya existe un presupuesto con este número")
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If

                Else
                    index = UltraGrid1.ActiveRow.Index
                    If UltraGrid1.ActiveCell.Column.Key = "PPrCod" Then
                        If UltraGrid1.ActiveRow.Cells("PPrCod").Value.ToString <> "" Then
                            Ref = UltraGrid1.ActiveRow.Cells("PPrRef").Value.ToString
                            Codigo = UltraGrid1.ActiveRow.Cells("PPrCod").Value.ToString
                            'Esto es para ajustar el codigo al introducido
                            If Codigo.Length >= 12 Then
                                Codigo = Listas.Ws.tratarcodigo(Codigo)
                                Codigo = Listas.Ws.GetCodProducto(Codigo)
                                UltraGrid1.ActiveRow.Cells("PPrCod").Value = Codigo
                            End If

                            Ds = Listas.Ws.GetDesConceptocli(Codigo, 0)
                            ' The product is accepted only when exactly one row comes back; no
                            ' rows or several rows both give the "does not exist" message.
                            If Ds.Tables(0).Rows.Count = 1 Then
                                ' When the row already has more than one unit, the lookup result
                                ' is ignored, so existing data on that line is not overwritten.
                                If UltraGrid1.ActiveRow.Cells("PPrUnd").Value.ToString <> "" AndAlso UltraGrid1.ActiveRow.Cells("PPrUnd").Value > 1 Then

                                Else

                                    ' The lookup columns are taken by position: 0 is the concept,
                                    ' 1 the cost, 5 the sale price and 7 the percentage placed in
                                    ' PPrBen. Units are reset to 1 before the row is recalculated.
                                    UltraGrid1.ActiveRow.Cells("PPrCon").Value = Ds.Tables(0).Rows(0).Item(0)
                                    UltraGrid1.ActiveRow.Cells("PPrUnd").Value = 1
                                    UltraGrid1.ActiveRow.Cells("PPrCos").Value = Ds.Tables(0).Rows(0).Item(1)
                                    UltraGrid1.ActiveRow.Cells("PPrVen").Value = Ds.Tables(0).Rows(0).Item(5)
                                    UltraGrid1.ActiveRow.Cells("PPrBen").Value = Ds.Tables(0).Rows(0).Item(7)
                                    calculottotal("unidades")

                                End If
                            Else
                                MsgBox("El producto no existe")
                            End If
                        End If
                    End If
                    ' These checks use ActiveCell, so only the one that matches the edited column
                    ' recalculates the row.
                    If UltraGrid1.ActiveCell.Column.Key = "PPrUnd" Then
                        controlnulos("PPrUnd")
                        calculottotal()
                    End If
                    If UltraGrid1.ActiveCell.Column.Key = "PPrVen" Then
                        controlnulos("PPrVen")
                        calculottotal()
                    End If
                    If UltraGrid1.ActiveCell.Column.Key = "PPrBen" Then
                        controlnulos("PPrBen")

                        calculottotal()
                    End If
                    If UltraGrid1.ActiveCell.Column.Key = "PPrCos" Then
                        controlnulos("PPrCos")

                        calculottotal()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets to zero any blank numeric cell among units, sale price, PPrBen and cost, other than the
    ''' one just edited, so the calculation that follows multiplies numbers instead of empty values.
    ''' The edited cell itself is not checked.
    ''' </summary>
    Private Sub controlnulos(ByVal cod As String)
        Select Case cod
            Case "PPrUnd"
                If UltraGrid1.ActiveRow.Cells("PPrVen").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrVen").Value = 0
                If UltraGrid1.ActiveRow.Cells("PPrBen").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrBen").Value = 0
                If UltraGrid1.ActiveRow.Cells("PPrCos").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrCos").Value = 0
            Case "PPrBen"
                If UltraGrid1.ActiveRow.Cells("PPrVen").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrVen").Value = 0
                If UltraGrid1.ActiveRow.Cells("PPrUnd").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrUnd").Value = 0
                If UltraGrid1.ActiveRow.Cells("PPrCos").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrCos").Value = 0

            Case "PPrVen"
                If UltraGrid1.ActiveRow.Cells("PPrBen").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrBen").Value = 0
                If UltraGrid1.ActiveRow.Cells("PPrUnd").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrUnd").Value = 0
                If UltraGrid1.ActiveRow.Cells("PPrCos").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrCos").Value = 0

            Case "PPrCos"
                If UltraGrid1.ActiveRow.Cells("PPrVen").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrVen").Value = 0
                If UltraGrid1.ActiveRow.Cells("PPrUnd").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrUnd").Value = 0
                If UltraGrid1.ActiveRow.Cells("PPrBen").Value.ToString = "" Then UltraGrid1.ActiveRow.Cells("PPrBen").Value = 0
        End Select
    End Sub

    ''' <summary>
    ''' Base is units times sale price, Iva is Base times PPrBen percent, and Total is their sum.
    ''' Example: 3 units at 10 with PPrBen 21 give Base 30, Iva 6.3 and Total 36.3.
    ''' </summary>
    Private Sub calculottotal()
        Dim iva As Double
        Dim tb As Double = UltraGrid1.ActiveRow.Cells("PPrUnd").Value * UltraGrid1.ActiveRow.Cells("PPrVen").Value
        iva = tb * (UltraGrid1.ActiveRow.Cells("PPrBen").Value / 100)
        UltraGrid1.ActiveRow.Cells("Base").Value = tb
        UltraGrid1.ActiveRow.Cells("Iva").Value = iva
        UltraGrid1.ActiveRow.Cells("Total").Value = tb + iva
    End Sub

    Private Sub UltraGrid1_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles UltraGrid1.BeforeRowsDeleted
        ' Turns off the grid's own delete confirmation, so rows removed by the delete cell button
        ' or by EliminarPresupuesto go without a grid prompt.
        e.DisplayPromptMsg = False
    End Sub
    ''' <summary>
    ''' Adds a header row numbered one above the highest number the service returns, dated today.
    ''' The number is not checked here against numbers typed but not yet saved.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try


            Dim numpre As Integer = Listas.Ws.GetMaxNumPresupuesto()
            Dim Newrow As UltraGridRow = Me.UltraGrid1.DisplayLayout.Bands(0).AddNew
            Newrow.Cells("numpre").Value = numpre + 1
            Newrow.Cells("datpre").Value = Now.Date

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the calculation by the given mode; "unidades" and "precio" give the same result as
    ''' the overload without a mode. "total" works backwards from the Total cell.
    ''' </summary>
    Private Sub calculottotal(ByVal val As String)
        Dim tb As Double
        Dim iva As Double

        Select Case val
            Case "poriva"


                iva = tb * (UltraGrid1.ActiveRow.Cells("PPrBen").Value / 100)
                UltraGrid1.ActiveRow.Cells("Iva").Value = iva

                UltraGrid1.ActiveRow.Cells("Total").Value = tb + iva
            Case "unidades"
                tb = UltraGrid1.ActiveRow.Cells("PPrUnd").Value * UltraGrid1.ActiveRow.Cells("PPrVen").Value
                UltraGrid1.ActiveRow.Cells("Base").Value = tb
                iva = tb * (UltraGrid1.ActiveRow.Cells("PPrBen").Value / 100)
                UltraGrid1.ActiveRow.Cells("Iva").Value = iva

                UltraGrid1.ActiveRow.Cells("Total").Value = tb + iva
            Case "precio"
                tb = UltraGrid1.ActiveRow.Cells("PPrUnd").Value * UltraGrid1.ActiveRow.Cells("PPrVen").Value
                UltraGrid1.ActiveRow.Cells("Base").Value = tb
                iva = tb * (UltraGrid1.ActiveRow.Cells("PPrBen").Value / 100)
                UltraGrid1.ActiveRow.Cells("Iva").Value = iva

                UltraGrid1.ActiveRow.Cells("Total").Value = tb + iva
            Case "total"

                ' Reverse case: Total 121 with PPrBen 21 gives Base 100 and Iva 21. The sale price
                ' becomes Base divided by units, so 2 units give 50.
                tb = UltraGrid1.ActiveRow.Cells("total").Value / (1 + (UltraGrid1.ActiveRow.Cells("PPrBen").Value / 100))
                UltraGrid1.ActiveRow.Cells("Base").Value = tb

                iva = UltraGrid1.ActiveRow.Cells("total").Value - tb
                UltraGrid1.ActiveRow.Cells("Iva").Value = iva
                UltraGrid1.ActiveRow.Cells("PPrVen").Value = tb / UltraGrid1.ActiveRow.Cells("PPrUnd").Value

        End Select
    End Sub

    ''' <summary>
    ''' Treats Total divided by (1 + PPrBen percent) as the unit sale price, then rebuilds Base and
    ''' Iva from units. Example: Total 121, PPrBen 21 and 2 units give price 100, Base 200 and Iva
    ''' 42; the Total cell is left unchanged.
    ''' </summary>
    Private Sub calculottotalinv()

        Dim precio As Double = UltraGrid1.ActiveRow.Cells("Total").Value / (1 + (UltraGrid1.ActiveRow.Cells("PPrBen").Value / 100))
        UltraGrid1.ActiveRow.Cells("PPrVen").Value = precio
        Dim tb As Double = UltraGrid1.ActiveRow.Cells("PPrUnd").Value * UltraGrid1.ActiveRow.Cells("PPrVen").Value
        Dim iva As Double = tb * (UltraGrid1.ActiveRow.Cells("PPrBen").Value / 100)
        UltraGrid1.ActiveRow.Cells("Base").Value = tb
        UltraGrid1.ActiveRow.Cells("Iva").Value = iva


    End Sub

    ''' <summary>
    ''' Grid summary that gives the cost-weighted average of PPrBen over rows whose PPrTip equals
    ''' the code passed in. Begin resets the running sums, Aggregate adds each row and End divides.
    ''' </summary>
    Private Class OrderTotalsSummary
        Implements ICustomSummaryCalculator

        Private totals As Decimal
        Private cont As Integer
        Private den As Decimal
        Private coderef As String

        Public Sub New(ByVal codref As String)

            totals = 0
            cont = 0
            den = 0
            coderef = codref
        End Sub

        Private Sub BeginCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.BeginCustomSummary
            totals = 0
            cont = 0
            den = 0
        End Sub

        Private Sub AggregateCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal row As Infragistics.Win.UltraWinGrid.UltraGridRow) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.AggregateCustomSummary

            Dim iva As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("PPrBen"))
            Dim codref As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("PPrTip"))
            Dim und, coste As Object
            und = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("PPrUnd"))
            coste = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("Coste"))
            Dim importe As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("Importe"))
            ' Rows with a null or zero PPrBen are left out of both the weighted sum and the
            ' weight.
            If iva Is DBNull.Value OrElse iva = 0 Then

            Else
                Try

                    If codref = coderef Then
                        ' Example: cost 100 at 21 and cost 50 at 10 add 2100 + 500 = 2600 over a
                        ' weight of 150, and End returns about 17.33.
                        totals = totals + (coste * iva)
                        den = den + coste

                    End If



                Catch ex As Exception

                End Try
            End If

        End Sub

        Private Function EndCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) As Object Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.EndCustomSummary
            ' A total weight below 1, including no matching rows, returns 0 so End never divides
            ' by zero.
            If den < 1 Then
                Return 0

            Else
                Return totals / den
            End If

        End Function


    End Class

    ''' <summary>
    ''' Summary whose value is always the code given to the constructor; the rows are not read.
    ''' </summary>
    Private Class ReferenciaSummary
        Implements ICustomSummaryCalculator

        Private codigo As String = ""

        Public Sub New(ByVal Cod As String)
            codigo = Cod

        End Sub
        Private Sub BeginCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.BeginCustomSummary

        End Sub

        Private Sub AggregateCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal row As Infragistics.Win.UltraWinGrid.UltraGridRow) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.AggregateCustomSummary
        End Sub

        Private Function EndCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) As Object Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.EndCustomSummary

            Return codigo

        End Function

    End Class

    ''' <summary>
    ''' Summary that returns the PPrUnd of the last row whose PPrRef is "SP" and whose PPrCod equals
    ''' the code given to the constructor, or "" if none match. End also stores the value in
    ''' resultUnd for reading after the summary runs.
    ''' </summary>
    Private Class UnidadesSummary
        Implements ICustomSummaryCalculator

        Private codigo As String = ""
        Private codigoRef As String

        Public resultUnd As String
        Public Sub New(ByVal cod As String)

            codigoRef = cod
        End Sub
        Private Sub BeginCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.BeginCustomSummary
            codigo = ""
        End Sub

        Private Sub AggregateCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal row As Infragistics.Win.UltraWinGrid.UltraGridRow) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.AggregateCustomSummary
            Dim codref As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("PPrRef"))
            Dim und As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("PPrUnd"))
            Dim cod As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("PPrCod"))

            If codref Is DBNull.Value Then

            Else
                Try
                    ' And evaluates both comparisons; if either throws, for example on a null
                    ' code, the Catch skips the row.
                    If codref = "SP" And cod = codigoRef Then
                        codigo = und


                    End If
                Catch ex As Exception

                End Try

            End If
        End Sub

        Private Function EndCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) As Object Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.EndCustomSummary
            resultUnd = codigo
            Return codigo

        End Function
    End Class

    ''' <summary>
    ''' Sums Coste over rows whose PPrTip equals the code given to the constructor, skipping null
    ''' and zero costs; Begin resets the total for each recalculation.
    ''' </summary>
    Private Class CosteSummary
        Implements ICustomSummaryCalculator

        Private totals As Decimal
        Private coderef As String

        Public Sub New(ByVal codref As String)

            totals = 0

            coderef = codref
        End Sub

        Private Sub BeginCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.BeginCustomSummary
            totals = 0

        End Sub

        Private Sub AggregateCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal row As Infragistics.Win.UltraWinGrid.UltraGridRow) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.AggregateCustomSummary
            Dim clv As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("Coste"))
            Dim codref As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("PPrTip"))
            Dim valor As Decimal
            If clv Is DBNull.Value OrElse clv = 0 Then

            Else
                Try
                    ' A value that cannot convert to Decimal throws here and the row is skipped.
                    valor = Convert.ToDecimal(clv)
                    If codref = coderef Then
                        totals = Decimal.Add(totals, valor)


                    End If
                Catch ex As Exception

                End Try
            End If
        End Sub

        Private Function EndCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) As Object Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.EndCustomSummary

            Return totals
        End Function
    End Class

    ''' <summary>
    ''' Same as CosteSummary but totals the Importe column.
    ''' </summary>
    Private Class VentaSummary
        Implements ICustomSummaryCalculator

        Private totals As Decimal
        Private coderef As String

        Public Sub New(ByVal codref As String)

            totals = 0

            coderef = codref
        End Sub

        Private Sub BeginCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.BeginCustomSummary
            totals = 0

        End Sub

        Private Sub AggregateCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal row As Infragistics.Win.UltraWinGrid.UltraGridRow) Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.AggregateCustomSummary
            Dim clv As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("Importe"))
            Dim codref As Object = row.GetCellValue(summarySettings.SourceColumn.Band.Columns("PPrTip"))
            Dim valor As Decimal
            If clv Is DBNull.Value OrElse clv = 0 Then

            Else
                Try
                    valor = Convert.ToDecimal(clv)
                    If codref = coderef Then
                        totals = Decimal.Add(totals, valor)


                    End If
                Catch ex As Exception

                End Try
            End If
        End Sub

        Private Function EndCustomSummary(ByVal summarySettings As Infragistics.Win.UltraWinGrid.SummarySettings, ByVal rows As Infragistics.Win.UltraWinGrid.RowsCollection) As Object Implements Infragistics.Win.UltraWinGrid.ICustomSummaryCalculator.EndCustomSummary

            Return totals
        End Function
    End Class


    ''' <summary>
    ''' The "boton" cell opens the article search and fills the active row; the "botondel" cell
    ''' deletes the active row at once, since the grid prompt is disabled.
    ''' </summary>
    Private Sub UltraGrid1_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles UltraGrid1.ClickCellButton
        Try
            Select Case e.Cell.Column.Key
                Case "boton"

                    Using bus As New Buscar
                        bus.TipoBusqueda = "ARTICULO"
                        bus.ShowDialog()

                        If bus.P_ACEPTAR = True Then
                            poner(bus.Cod, bus.Desc)
                        End If
                    End Using
                Case "botondel"
                    UltraGrid1.ActiveRow.Delete()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the code and description into the active row, makes the code cell active and commits
    ''' the row. It then adds a new empty row to the detail band so the next article can be entered.
    ''' </summary>
    Private Sub poner(ByVal cod As String, ByVal des As String)
        UltraGrid1.ActiveRow.Cells("PPrCod").Value = cod
        UltraGrid1.ActiveRow.Cells("PPrCon").Value = des

        UltraGrid1.ActiveCell = UltraGrid1.ActiveRow.Cells("PPrCod")

        UltraGrid1.PerformAction(UltraGridAction.CommitRow)
        Dim newrow As UltraGridRow = UltraGrid1.DisplayLayout.Bands(1).AddNew()

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            EliminarPresupuesto()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only header rows with a number are deleted. The delete is saved to the service straight away
    ''' instead of waiting for the save button. With no active row, the exception reaches the
    ''' caller's message box.
    ''' </summary>
    Private Sub EliminarPresupuesto()
        If UltraGrid1.ActiveRow.Band.Key = "presupuestos" Then
            If UltraGrid1.ActiveRow.Cells("NumPre").Value.ToString <> "" Then
                Dim res As MsgBoxResult = MsgBox("¿Está seguro que quiere eliminar el presupuesto? ", MsgBoxStyle.YesNo)
                Select Case res
                    Case MsgBoxResult.Yes
                        UltraGrid1.ActiveRow.Delete()
                        SavePre()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as the save button, without cursor handling or its own error catch, so
    ''' failures reach the caller.
    ''' </summary>
    Private Sub SavePre()
        TxtBuscar.Focus()
        Listas.Ws.SaveAllPresupuestos(DsPre)
        DsPre.AcceptChanges()
    End Sub

End Class
