''' <summary>
''' Windows form that creates invoices ("facturaslav") and edits their lines. Starting a new invoice
''' loads the clients and asks the service Ws for the highest number in series "F" for the current
''' two-digit year. It then fills the header controls with that number plus one and enables the line
''' buttons that Load disabled. Adding a line or saving builds a "facturaslav" row from the header
''' controls in the shared typed dataset DsPre and sends it through Ws.SaveAllFacturaslav. Edits in
''' UltraGrid1 renumber the header when its date changes, fill a detail line from its product code
''' and the parent row's client, and recompute amount, tax and total. Printing binds the whole of
''' DsPre to a report file.
''' </summary>
Public Class Factura
    ''' <summary>
    ''' Service object through which every read and save in this form goes: clients, highest invoice
    ''' number, product lookup and dataset saves.
    ''' </summary>
    Private Ws As New ClassDatos.Service
    ''' <summary>
    ''' Table names used to index DsPre: Dp is read by the existing-order binding and capture, and
    ''' DDp is scanned by ComprobarFecha.
    ''' </summary>
    Private Dp As String = "ordentrabajo"
    Private Dip As String = "diaorden"
    Private DDp As String = "detalleorden"
    ''' <summary>
    ''' Shared dataset that header capture, saving and printing all work on; the add-line handler
    ''' replaces it with the dataset returned by GetFacturasDetLav.
    ''' </summary>
    Private DsPre As New ClassDatos.Dsfacturaslav
    Private DsRef As DataSet
    Private DsPer As DataSet
    Private DsCli As DataSet
    Private PerBindingSource As BindingSource
    Private RefBindingSource As BindingSource
    Private CliBindingSource As BindingSource
    Private PreBindingSource As BindingSource
    Private DetpreBindingSource As BindingSource
    Private DiapreBindingSource As BindingSource
    Private RelBindingSource As BindingSource
    Private RelDiaBindingSource As BindingSource
    ''' <summary>
    ''' OrdenNueva decides whether the save handler inserts a new header row first; a successful
    ''' save resets it to False.
    ''' </summary>
    Private V_control As Boolean = False
    Private OrdenNueva As Boolean = False
    ''' <summary>
    ''' Holds the highest existing number returned by the service; the number shown for a new
    ''' invoice is this plus one.
    ''' </summary>
    Private numfac As Integer
    ''' <summary>
    ''' Series passed to the number lookup in nuevafactura and to GetFacturasDetLav in the add-line
    ''' handler.
    ''' </summary>
    Private serie As String = "F"


    ''' <summary>
    ''' Fills the header controls from the first row of the Dp table, so that table must have at
    ''' least one row, as EnlaceOrden checks before calling. The client combo is bound to whatever
    ''' CliBindingSource currently holds.
    ''' </summary>
    Private Sub EnlaceOrdenExistente()
        ComboCliente.DataSource = CliBindingSource
        ComboCliente.DisplayMember = "CliNom"
        ComboCliente.ValueMember = "CliNum"
        ComboCliente.FormattingEnabled = True
        TxtNum.ReadOnly = True
        TxtNum.Text = DsPre.Tables(Dp).Rows(0)("NumOrd").ToString
        CmbEstado.Text = DsPre.Tables(Dp).Rows(0)("EstOrd").ToString
        TxtIva.ReadOnly = True
        ' An empty EXPR1 (DBNull also gives "" through ToString) is shown as 0.00 instead of
        ' reaching CDbl, which would throw on an empty string; a value of 21 is shown as 21.00.
        If DsPre.Tables(Dp).Rows(0)("EXPR1").ToString = "" Then
            TxtIva.Text = Format(CDbl(0), "##,##0.00")
        Else
            TxtIva.Text = Format(CDbl(DsPre.Tables(Dp).Rows(0)("EXPR1")), "##,##0.00")
        End If
        TxtObservaciones.Text = DsPre.Tables(Dp).Rows(0)("ObsOrd").ToString
        ' Selects the client by matching CliOrd against the CliNum value member.
        ComboCliente.SelectedValue = DsPre.Tables(Dp).Rows(0)("CliOrd")
        DateInicio.Text = DsPre.Tables(Dp).Rows(0)("DatOrd").ToString
    End Sub

    ''' <summary>
    ''' Rebinds the client combo to the "cliente" table of DsCli, so DsCli must be loaded first, as
    ''' nuevafactura does. It then resets the header to the defaults of a new document: the given
    ''' number, state Pendiente, 21 in the tax box, the current time and an empty search box.
    ''' </summary>
    Private Sub EnlaceOrdenNueva(ByVal NumOrd As Integer)
        CliBindingSource = New BindingSource(DsCli, "cliente")
        ComboCliente.DataSource = CliBindingSource
        ComboCliente.DisplayMember = "CliNom"
        ComboCliente.ValueMember = "CliNum"
        ComboCliente.FormattingEnabled = True
        TxtNum.ReadOnly = True
        TxtNum.Text = NumOrd
        CmbEstado.Text = "Pendiente"
        TxtIva.ReadOnly = True
        TxtIva.Text = 21
        TxtObservaciones.Text = ""
        ' Selects the client whose CliNum is 0, if there is one; otherwise the combo is left
        ' without a matching value.
        ComboCliente.SelectedValue = 0
        DateInicio.Text = Now
        ToolStripTextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Copies the header controls back into the first row of the Dp table. The state is
    ''' upper-cased, both DatOrd and FinOrd take the start date text, and an empty client text is
    ''' stored as 0.
    ''' </summary>
    Private Sub CapturaDatosOrdenExistente()
        DsPre.Tables(Dp).Rows(0)("NumOrd") = TxtNum.Text
        DsPre.Tables(Dp).Rows(0)("EstOrd") = CmbEstado.Text.ToUpper
        DsPre.Tables(Dp).Rows(0)("ObsOrd") = TxtObservaciones.Text
        DsPre.Tables(Dp).Rows(0)("DatOrd") = DateInicio.Text
        DsPre.Tables(Dp).Rows(0)("FinOrd") = DateInicio.Text
        If ComboCliente.Text = "" Then
            DsPre.Tables(Dp).Rows(0)("CliOrd") = 0
        Else
            DsPre.Tables(Dp).Rows(0)("CliOrd") = ComboCliente.SelectedValue
        End If
    End Sub

    ''' <summary>
    ''' Builds a new facturaslav row from the header controls, adds it and saves it at once. It is
    ''' reached from the save handler (through InsertarOrden) and from the add-line handler.
    ''' </summary>
    Private Sub CapturaDatosFacNueva()
        Dim NewRow As ClassDatos.Dsfacturaslav.facturaslavRow
        NewRow = DsPre.Tables("facturaslav").NewRow
        NewRow("FacNum") = TxtNum.Text
        NewRow("FacObs") = TxtObservaciones.Text
        NewRow("FacEst") = CmbEstado.Text
        NewRow("FacDat") = DateInicio.Text
        NewRow("FacSer") = "F"
        ' Takes the two characters at index 8 of the date text, which are the last two digits of
        ' the year for text laid out as dd/MM/yyyy; text shorter than ten characters throws
        ' ArgumentOutOfRangeException.
        NewRow("FacAno") = DateInicio.Text.Substring(8, 2)
        ' An empty combo text means no client, stored as 0.
        If ComboCliente.Text = "" Then
            NewRow("FacCli") = 0
        Else
            NewRow("FacCli") = ComboCliente.SelectedValue
        End If
        DsPre.Tables("facturaslav").Rows.Add(NewRow)
        Ws.SaveAllFacturaslav(DsPre)
        ' Accepting after the service call marks the row Unchanged, so the next SaveAllFacturaslav
        ' does not send it again as Added.
        DsPre.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Returns the dataset the service gives for Code; only Code is passed on.
    ''' </summary>
    Private Function GetDesConcepto(ByVal ref As String, ByVal Code As String) As System.Data.DataSet
        Dim ds As System.Data.DataSet
        ds = Ws.GetDesConcepto(Code)
        Return ds
    End Function

    ''' <summary>
    ''' Gives every detail row with an empty DorDat the header start date text, leaving dated rows
    ''' as they are.
    ''' </summary>
    Private Sub ComprobarFecha()
        If DsPre.Tables(DDp).Rows.Count < 1 Then Exit Sub
        Dim i As Integer
        For i = 0 To DsPre.Tables(DDp).Rows.Count - 1
            ' Deleted rows are skipped because reading a field of a deleted DataRow throws
            ' DeletedRowInaccessibleException.
            If DsPre.Tables(DDp).Rows(i).RowState = DataRowState.Deleted Then
                Continue For
            End If
            If DsPre.Tables(DDp).Rows(i).Item("DorDat").ToString = "" Then
                DsPre.Tables(DDp).Rows(i).Item("DorDat") = DateInicio.Text
            End If
        Next
    End Sub

    ''' <summary>
    ''' Refreshes numfac with the service's highest number for series F and the two-digit year at
    ''' index 8 of the date text; empty date text skips the call. Any exception leaves numfac
    ''' unchanged.
    ''' </summary>
    Private Function obtmaxnumfac()
        Try
            If DateInicio.Text <> "" Then
                numfac = Ws.GetNumMaxFacturalav("F", DateInicio.Text.Substring(8, 2))
            End If
        Catch ex As Exception
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' An existing header row takes precedence. With no row, a search (Nueva False) shows a message
    ''' and a new document gets the default header.
    ''' </summary>
    Private Sub EnlaceOrden(ByVal Nueva As Boolean, ByVal NumOrd As Integer)
        If DsPre.Tables(Dp).Rows.Count >= 1 Then
            EnlaceOrdenExistente()
        ElseIf Not Nueva Then
            MsgBox("No Hay Orden de trabajo con este código")
        Else
            EnlaceOrdenNueva(NumOrd)
        End If
    End Sub

    Private Sub enlaceDatos(ByVal nueva As Boolean, ByVal Numord As Integer)
    End Sub

  
    Private Sub InsertarOrden(ByVal Nueva As Boolean)
        ' Only new documents reach CapturaDatosFacNueva, so a save of an existing one just sends
        ' the dataset's pending changes.
        If Not Nueva Then Exit Sub 'Solo inserta una nueva Orden
        CapturaDatosFacNueva()
    End Sub

    ''' <summary>
    ''' Load sets KeyPreview, so keys pressed in any control reach this handler first. The help
    ''' dialog object is created and disposed on every key press but shown modally only for F4.
    ''' </summary>
    Private Sub Orden_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Using f4 As New Ayuda.F4
            Select Case e.KeyCode
                Case Keys.F4
                    f4.ShowDialog()
            End Select
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The two line buttons stay disabled until a new invoice is started through btnnuevafac.
    ''' </summary>
    Private Sub Orden_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.WindowState = FormWindowState.Maximized
            btnadddetalle.Enabled = False
            btnborrardet.Enabled = False
            Me.KeyPreview = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DateDia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Ds As New DataSet
        Try
            enlaceDatos(False, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            BuscarOrden()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub BuscarOrden()
        If ToolStripTextBox1.Text <> "" Then
            enlaceDatos(False, 0)
        End If
        Dim fecha As Date
    End Sub

    ''' <summary>
    ''' Runs in order: insert the new header if OrdenNueva is set, send the whole dataset, then
    ''' accept changes. Only after all three succeed are the flag cleared and the new-invoice button
    ''' re-enabled. On failure the cursor is restored and the flag and buttons are left as they
    ''' were.
    ''' </summary>
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            InsertarOrden(OrdenNueva)
            Ws.SaveAllFacturaslav(DsPre)
            DsPre.AcceptChanges()
            If OrdenNueva Then
            End If
            OrdenNueva = False
            btnnuevafac.Enabled = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The buttons switch only if nuevafactura completes: creating another invoice is blocked and
    ''' line editing is allowed until a save re-enables btnnuevafac.
    ''' </summary>
    Private Sub NewToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnuevafac.Click
        Try
            nuevafactura()
            btnnuevafac.Enabled = False
            btnadddetalle.Enabled = True
            btnborrardet.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub nuevafactura()
        ' The "%" arguments are passed as match-anything patterns for the client query.
        DsCli = Ws.GetClientes(0, "%", "%", "")
        ' Last two digits of the four-digit current year, the same year format that the other
        ' number lookups take from the date text.
        Dim ano As String = Now.Date.Year.ToString.Substring(2, 2)
        numfac = Ws.GetNumMaxFacturalav(serie, ano)
        ' If the service reports 57 as the highest number, the header shows 58.
        EnlaceOrdenNueva(numfac + 1)
    End Sub

    Private Sub ImprimirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripButton.Click
        Try
            ' TxtNum text is converted implicitly to Integer for Imprimir; non-numeric text throws
            ' InvalidCastException, which this Try reports.
            Imprimir(TxtNum.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Imprimir(ByVal Numord As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            ConfigureCrystalReports(Numord)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the report from a fixed file path, gives it the whole of DsPre as its data and opens
    ''' the preview window non-modally, so the form stays usable.
    ''' </summary>
    Private Sub ConfigureCrystalReports(ByVal NumOrd As Integer)
        Dim f1 As New FrmPreview
        Dim report As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        Dim myReportPath As String
        myReportPath = "C:\reports\CRorden.rpt"
        report.Load(myReportPath)
        report.SetDataSource(DsPre)
        f1.CrystalReportViewer1.ReportSource = report
        f1.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            ' Closing the form discards any changes not yet sent to the service.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadddetalle.Click

        Try
            ' Read before saving so the year used for the reload matches the one written by
            ' CapturaDatosFacNueva.
            Dim ano As String = DateInicio.Text.Substring(8, 2)
            ' Saves the header as a new facturaslav row, then reloads DsPre from the service for
            ' this number, series and year. The ordering matters: the reload must find the header
            ' that was just saved. Exceptions here are caught with no message.
            CapturaDatosFacNueva()
            DsPre = Ws.GetFacturasDetLav(TxtNum.Text, serie, ano)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' For the column just edited, sets whichever of PFaUnd, PFaVen, PFaBen and PFaCos are empty to
    ''' 0, so the arithmetic in calculottotal does not meet empty cells. Keys other than these four
    ''' do nothing. ActiveRow must not be Nothing.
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

    Private Sub UltraGrid1_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterExitEditMode
        Dim Listado As New Ayuda.Listas
        Try
            If UltraGrid1.ActiveRow Is Nothing Then
                Exit Sub
            End If
            ' Header rows ("facturaslav" band) only react to date edits; every other band is
            ' treated as a detail line.
            If UltraGrid1.ActiveRow.Band.Key = "facturaslav" Then

                If UltraGrid1.ActiveCell.Column.Key = "FacDat" Then
                    If UltraGrid1.ActiveRow.Cells("FacSer").Value <> "" Then
                        If UltraGrid1.ActiveRow.Cells("FacDat").Value.ToString <> "" Then
                            Dim fecha As Date = UltraGrid1.ActiveRow.Cells("FacDat").Value
                            ' A four-digit year keeps its last two digits, and the next free
                            ' number for that series and year is written into FacNum.
                            UltraGrid1.ActiveRow.Cells("FacAno").Value = fecha.Year.ToString.Substring(2)
                            Dim sr As String = UltraGrid1.ActiveRow.Cells("FacSer").Value
                            UltraGrid1.ActiveRow.Cells("FacNum").Value = Ws.GetNumMaxFacturalav(sr, fecha.Year.ToString.Substring(2)) + 1
                        End If
                    End If
                End If
            Else

                Dim codprod As String
                Dim codcli As Integer
                Dim DsIdc As DataSet
                If UltraGrid1.ActiveCell.Column.Key = "PFaCod" Then
                    If UltraGrid1.ActiveRow.Cells("PFaCod").Value.ToString <> "" Then
                        codprod = UltraGrid1.ActiveRow.Cells("PFaCod").Value
                        ' Codes of 12 or more characters go through tratarcodigo and then
                        ' GetCodProducto, and the cell is overwritten with the result; shorter
                        ' codes are used as typed.
                        If codprod.Length >= 12 Then
                            codprod = Ws.tratarcodigo(codprod)
                            codprod = Ws.GetCodProducto(codprod)
                            UltraGrid1.ActiveRow.Cells("PFaCod").Value = codprod
                        End If
                        If codprod <> "" Then
                            ' The client comes from the parent header row, so a detail line is
                            ' priced for its invoice's client.
                            codcli = UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value
                            If codcli.ToString <> "" Then
                                DsIdc = Ws.GetDesConceptocli(codprod, codcli)
                                ' Only a single match fills the line: columns 0, 1, 4, 5, 6 and 7
                                ' of the result map by position to PFaCon, PFaCos, FacUnd, PFaVen,
                                ' FamMat and PFaBen. Units default to 1 and the totals are
                                ' recomputed. Zero or several matches show a message instead.
                                If DsIdc.Tables(0).Rows.Count = 1 Then
                                    UltraGrid1.ActiveRow.Cells("PFaCon").Value = DsIdc.Tables(0).Rows(0).Item(0)
                                    UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 1
                                    UltraGrid1.ActiveRow.Cells("PFaCos").Value = DsIdc.Tables(0).Rows(0).Item(1)
                                    UltraGrid1.ActiveRow.Cells("FacUnd").Value = DsIdc.Tables(0).Rows(0).Item(4)
                                    UltraGrid1.ActiveRow.Cells("PFaVen").Value = DsIdc.Tables(0).Rows(0).Item(5)
                                    UltraGrid1.ActiveRow.Cells("FamMat").Value = DsIdc.Tables(0).Rows(0).Item(6)
                                    UltraGrid1.ActiveRow.Cells("PFaBen").Value = DsIdc.Tables(0).Rows(0).Item(7)
                                    calculottotal("unidades")

                                Else
                                    MsgBox("No se encuentran productos para este código", MsgBoxStyle.Information, "Información")
                                End If
                            Else
                                MsgBox("No hay un cliente asignado", MsgBoxStyle.Information, "Información")
                            End If
                        End If
                    End If
                End If
                If UltraGrid1.ActiveCell.Column.Key = "PFaUnd" Then
                    controlnulos("PFaUnd")
                    calculottotal("unidades")

                End If
                If UltraGrid1.ActiveCell.Column.Key = "PFaVen" Then
                    controlnulos("PFaVen")
                    calculottotal("precio")
                End If
                ' Editing the total works backwards to the price; zeroing empty cells first keeps
                ' the division from meeting an empty PFaBen or PFaUnd.
                If UltraGrid1.ActiveCell.Column.Key = "total" Then
                    controlnulos("PFaCos")
                    calculottotal("total")
                End If


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the active detail row, treating PFaBen as a percentage. "unidades" and "precio"
    ''' work forward: 3 units at 10 with PFaBen 21 give Importe 30, impiva 6.3 and total 36.3.
    ''' "total" works backward from the total: 36.3 with 21 gives Importe 30, impiva 6.3 and, for 3
    ''' units, PFaVen 10.
    ''' </summary>
    Private Sub calculottotal(ByVal val As String)
        Dim DsConf As New ClassDatos.DsConfig
        Select Case val
            Case "poriva"
                Dim importe, iva As Double
                iva = importe * (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100)
                UltraGrid1.ActiveRow.Cells("impiva").Value = iva
                UltraGrid1.ActiveRow.Cells("total").Value = importe + iva
            Case "unidades"
                Dim importe, iva As Double
                importe = UltraGrid1.ActiveRow.Cells("PFaUnd").Value * UltraGrid1.ActiveRow.Cells("PFaVen").Value
                UltraGrid1.ActiveRow.Cells("Importe").Value = importe
                iva = importe * (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100)
                UltraGrid1.ActiveRow.Cells("impiva").Value = iva
                UltraGrid1.ActiveRow.Cells("total").Value = importe + iva
            Case "precio"
                Dim importe, iva As Double
                importe = UltraGrid1.ActiveRow.Cells("PFaUnd").Value * UltraGrid1.ActiveRow.Cells("PFaVen").Value
                UltraGrid1.ActiveRow.Cells("Importe").Value = importe
                iva = importe * (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100)
                UltraGrid1.ActiveRow.Cells("impiva").Value = iva
                UltraGrid1.ActiveRow.Cells("total").Value = importe + iva
            Case "total"
                Dim importe, iva As Double
                ' Dividing by one plus the rate removes the tax from a tax-inclusive total: 121 /
                ' 1.21 = 100.
                importe = UltraGrid1.ActiveRow.Cells("total").Value / (1 + (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100))
                UltraGrid1.ActiveRow.Cells("Importe").Value = importe
                iva = UltraGrid1.ActiveRow.Cells("total").Value - importe
                UltraGrid1.ActiveRow.Cells("impiva").Value = iva
                UltraGrid1.ActiveRow.Cells("PFaVen").Value = importe / UltraGrid1.ActiveRow.Cells("PFaUnd").Value
        End Select
    End Sub

    ''' <summary>
    ''' Puts the whole pre-tax total into PFaVen without dividing by units, then multiplies back by
    ''' units for Importe. Total 121, PFaBen 21 and 2 units give PFaVen 100, Importe 200 and impiva
    ''' 42.
    ''' </summary>
    Private Sub calculottotalinv()
        'Actualiza los campos PFaVen, Importe e impiva del detalle de factura a partir del total
        Dim DsConf As New ClassDatos.DsConfig
        Dim importe, iva As Double
        importe = UltraGrid1.ActiveRow.Cells("total").Value / (1 + (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100))
        UltraGrid1.ActiveRow.Cells("PFaVen").Value = importe

        iva = UltraGrid1.ActiveRow.Cells("PFaUnd").Value * UltraGrid1.ActiveRow.Cells("PFaVen").Value

        UltraGrid1.ActiveRow.Cells("Importe").Value = iva

        iva = iva * (UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100)
        UltraGrid1.ActiveRow.Cells("impiva").Value = iva


    End Sub


End Class
