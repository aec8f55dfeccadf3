' Edits invoices in a grid whose root band holds invoice headers, with product lines beneath them,
' and loads and saves them through the Service object Ws. IniciarDatos is the single loading path:
' it fills DsPre with one invoice or all of them, records which in Frel, rebinds the navigator and
' grid and reattaches the client and IVA value lists. Two save buttons send DsPre back only once
' Frel is set, and closing offers to save pending changes unless ToolStripButton7 has saved and
' accepted them. Leaving a grid cell fills product data, the invoice year and number, and line
' amounts. The print buttons fetch a separate data set and show it in a Crystal Reports preview.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports System.Data
Imports System.IO
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win.UltraWinListView
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Win.Printing
Imports Ayuda.Listas
Imports Ayuda
Imports Ayuda.F4
Imports ClassDatos.Service
Imports ClassDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports Microsoft.Reporting.WinForms

Public Class FrmFacturas
    ''' <summary>
    ''' Ws serves every load, save, numbering, product lookup and print query made by this form.
    ''' </summary>
    Private Ws As New Service
    ''' <summary>
    ''' Data member of DsPre that PreBindingSource binds to, so this table becomes the grid's root
    ''' band.
    ''' </summary>
    Private Dp As String = "Facturas"
    Private DDp As String = "ProductosFactura"
    ''' <summary>
    ''' Holds whatever IniciarDatos last loaded, one invoice or all of them; the saves and the close
    ''' prompt all work on this set.
    ''' </summary>
    Private DsPre As DataSet ' atención al nombre
    Private DsRef As DataSet ' atención al nombre
    Private DsCli As DataSet
    Private RefBindingSource As BindingSource
    Private CliBindingSource As BindingSource
    Private PreBindingSource As BindingSource
    Private DetpreBindingSource As BindingSource
    Private RelBindingSource As BindingSource
    Private Frel As String = ""  ' La C = factura seleccionada de la grid, la T = todas las facturas
    Private FacturaReport As ReportDocument
    ''' <summary>
    ''' Replaced on each print request by the set from GetImpFactura; DatosVacios pads its
    ''' productosfactura table.
    ''' </summary>
    Private DsImp As New DsFacturas
    Private DsTotImp As New DsTotIva
    ''' <summary>
    ''' Set to True only by ToolStripButton7 after a save and AcceptChanges, and nothing sets it
    ''' back to False.
    ''' </summary>
    Private Guardado As Boolean = False

    ''' <summary>
    ''' Saves DsPre only after something has been loaded. Unlike ToolStripButton7 it neither calls
    ''' AcceptChanges nor sets Guardado, and a failure shows a fixed message without the exception
    ''' text.
    ''' </summary>
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Both "C" and "T" send the data set to the service.
            Select Case Me.Frel
                Case "C", "T"
                    Ws.SaveAllFacturas(DsPre)
            End Select
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("ERROR AL GUARDAR LOS DATOS DE LA FACTURA.CONSULTE CON SU SOPORTE TÉCNICO")
        End Try


    End Sub
    ''' <summary>
    ''' An empty Numpre loads every invoice. Any other value must parse as an integer, or CInt
    ''' throws to the calling handler, which reports it.
    ''' </summary>
    Private Sub IniciarDatos(ByVal Numpre As String)

        If Not Numpre = "" Then
            ' The series is fixed to F, the year is the last two of the current year's four
            ' digits, and the final argument is 0.
            DsPre = Ws.GetFactura(CInt(Numpre), "F", Now.Year.ToString.Substring(2), 0)
            Me.Frel = "C"
        Else
            DsPre = Ws.GetFacturas()
            Me.Frel = "T"
        End If
        ' Each load creates a new binding source, so the navigator and grid are pointed at it
        ' again.
        PreBindingSource = New BindingSource(DsPre, Dp)
        Me.BindingNavigator1.BindingSource = PreBindingSource
        Me.UltraGrid1.DataSource = PreBindingSource
        ' The value lists are attached by column position after binding: column 2 of the root band
        ' gets clients and column 4 gets IVA, so a change in the column order of the service's
        ' table moves them.
        listaClientes()
        getiva()

    End Sub
    Private Sub listaClientes()
        Dim l As New Ayuda.Listas
        Me.UltraGrid1.DisplayLayout.Bands(0).Columns(2).ValueList = l.listaClientes
    End Sub

    Private Sub getiva()
        Dim L As New Listas
        Me.UltraGrid1.DisplayLayout.Bands(0).Columns(4).ValueList = L.GetIva()
    End Sub

    Private Sub AbrirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' An empty key makes IniciarDatos load every invoice; ToolStripButton8 does the same.
            IniciarDatos("")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub FrmFacturas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' This runs when the form is already closing, so the prompt can save or discard but
            ' cannot keep the form open; a failing save is reported here.
            Salir()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Salir()
        ' Once a save through ToolStripButton7 sets Guardado, closing skips the prompt only
        ' while no later changes are pending.
        If Me.Guardado AndAlso Not Me.DsPre.HasChanges Then Exit Sub
        ' Answering No discards the edits: nothing is saved and the form still closes.
        If Me.DsPre.HasChanges Then
            Dim msg As MsgBoxResult
            msg = MsgBox("Hay modificaciones pendientes. ¿ Desea guardar los cambios ?", MsgBoxStyle.YesNo)
            Select Case msg
                Case MsgBoxResult.Yes
                    Me.Cursor = Cursors.WaitCursor
                    Ws.SaveAllFacturas(DsPre)
                    Me.Cursor = Cursors.Default
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Reaches the form first because Load sets KeyPreview. F4 opens the article search modally and
    ''' copies its code, description and price into the active row with one unit, so importe equals
    ''' the price. The cells are found by name, so having no active row or having a header row
    ''' active throws, and the message shows the error. Other keys do nothing.
    ''' </summary>
    Private Sub FrmFacturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim Bss As New Buscar
        Dim FrmF4 As F4
        Try
            'Declarar objetos
            FrmF4 = New F4
            'Programar
            Select Case e.KeyCode
                Case Keys.F4
                    Bss.TipoBusqueda = "articulo"
                    Bss.ShowDialog()
                    Me.UltraGrid1.ActiveRow.Cells("PFaCod").Value = Bss.Cod
                    Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 1
                    Me.UltraGrid1.ActiveRow.Cells("PFaCon").Value = Bss.Desc
                    Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value = CDbl(Bss.Precio)
                    Me.UltraGrid1.ActiveRow.Cells("importe").Value = CDbl(Bss.Precio)

                Case Else

            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Both dialogs are disposed whatever happens; FrmF4 is Nothing only if its constructor
            ' threw.
            Bss.Dispose()
            If FrmF4 IsNot Nothing Then FrmF4.Dispose()
        End Try
    End Sub

    Private Sub FrmFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.WindowState = FormWindowState.Maximized
            ' The key -1 is not empty, so the form opens in single-invoice mode (Frel C) showing
            ' whatever GetFactura returns for number -1, not the full list.
            IniciarDatos("-1")
            ' Set so key presses go to FrmFacturas_KeyDown before the focused control sees them.
            Me.KeyPreview = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BuscarToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuscarToolStripButton1.Click
        Try
            If Not Me.TxtBuscar.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                ' The Integer from CInt is turned back into a String for IniciarDatos, so a typed
                ' 007 becomes 7; non-numeric text throws and is reported.
                IniciarDatos(CInt(Me.TxtBuscar.Text))
                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Reads the whole file at a fixed path into an array sized from the file length: a 2048-byte
    ''' file gives indexes 0 to 2047. A missing file throws to the caller.
    ''' </summary>
    Private Function ImgenBinario() As Byte()
        Dim imgfile As String
        imgfile = "C:\imagenes\App\logocdcOK-chico.png"
        Dim fs As IO.FileStream
        fs = System.IO.File.OpenRead(imgfile)
        Dim imgData As Byte()
        ReDim imgData(CInt(fs.Length) - 1)  ' render array as size of picture file
        fs.Read(imgData, 0, imgData.Length) ' populates imgdata with bytes
        fs.Close()
        Return imgData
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

    ''' <summary>
    ''' The only save that also calls AcceptChanges. Every row then becomes Unchanged and new
    ''' invoices gain an original version, so later FacDat edits stop renumbering them, and Guardado
    ''' lets Salir close without asking. If the save throws, AcceptChanges and the flag are skipped
    ''' and the changes stay pending.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Select Case Me.Frel
                Case "C", "T"
                    Ws.SaveAllFacturas(DsPre)
                    Me.DsPre.AcceptChanges() 'Aceptar cambios
                    Me.Guardado = True
            End Select
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        Try
            If Not Me.tBuscar.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                ' Same lookup as BuscarToolStripButton1, but it reads tBuscar.
                IniciarDatos(CInt(Me.tBuscar.Text))
                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the invoice layout for the selected invoice. A header row supplies its own keys, and
    ''' a detail row takes them from its parent header. A header row with an empty FacNum leaves
    ''' number and client at 0 and series and year empty, and these are still passed on.
    ''' </summary>
    Private Sub Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Imprimir.Click
        Dim NumFac As Integer
        Dim Numcli As Integer
        Dim Serie As String = ""
        Dim ano As String = ""

        Try

            If Not Me.UltraGrid1.ActiveRow Is Nothing Then
                If Me.UltraGrid1.ActiveRow.Band.Key = "facturas" Then
                    If Not Me.UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString = "" Then
                        NumFac = CInt(Me.UltraGrid1.ActiveRow.Cells("FacNum").Value)
                        Numcli = CInt(Me.UltraGrid1.ActiveRow.Cells("FacCli").Value)
                        Serie = CStr(Me.UltraGrid1.ActiveRow.Cells("FacSer").Value)
                        ano = CStr(Me.UltraGrid1.ActiveRow.Cells("FacAno").Value)
                    End If

                Else
                    NumFac = CInt(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacNum").Value)
                    Numcli = CInt(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value)
                    Serie = CStr(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacSer").Value)
                    ano = CStr(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacAno").Value)
                End If
                Me.Cursor = Cursors.WaitCursor
                ConfigureCrystalReports(NumFac, Numcli, Serie, ano, 0)
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches a dedicated print set and shows it non-modally in FrmPreview. A tipo of 0 picks the
    ''' invoice layout and any other value the notes layout. The tables are checked in this order:
    ''' facturas, productosfactura, cliente, empresa. The first empty one shows its message and
    ''' returns before any report file is loaded. A table name absent from the set makes the Rows
    ''' access throw, and the calling button reports it.
    ''' </summary>
    Private Sub ConfigureCrystalReports(ByVal NumFac As Integer, ByVal Numcli As Integer, ByVal Serie As String, ByVal Ano As String, ByVal tipo As Integer)

        Dim formListo As FrmPreview
        formListo = New FrmPreview
        Dim C_report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim puntoVistaInforme As String
        If tipo = 0 Then
            puntoVistaInforme = "C:\reportstpv\CRFac.rpt"
        Else
            puntoVistaInforme = "C:\reportstpv\CRNotas.rpt"
        End If

        ' The service takes number, series, year, client, which differs from this method's
        ' parameter order.
        Me.DsImp = Me.Ws.GetImpFactura(NumFac, Serie, Ano, Numcli)
        If Me.DsImp.Tables("facturas").Rows.Count = 0 Then
            MsgBox("No hay datos de factura")
            Exit Sub
        End If
        If Me.DsImp.Tables("productosfactura").Rows.Count = 0 Then
            MsgBox("No hay detalle de factura")
            Exit Sub
        End If

        If Me.DsImp.Tables("cliente").Rows.Count = 0 Then
            MsgBox("No hay información del cliente")
            Exit Sub
        End If

        If Me.DsImp.Tables("empresa").Rows.Count = 0 Then
            MsgBox("NO hay información de la empresa")
            Exit Sub
        End If
        ' The report file is read from disk only after every check passes, and it is then given
        ' the whole DsImp as its data.
        C_report.Load(puntoVistaInforme)
        C_report.SetDataSource(Me.DsImp)
        formListo.CrystalReportViewer1.ReportSource = C_report
        formListo.Show()

    End Sub

    ''' <summary>
    ''' Pads the print detail with blank lines that carry only the invoice number and an empty
    ''' PFaRef. The loop runs from the current count up to 17 inclusive, so 5 existing rows gain 13
    ''' blanks and 18 or more rows gain none.
    ''' </summary>
    Private Sub DatosVacios(ByVal NumFac As Integer)
        For index As Integer = Me.DsImp.Tables("productosfactura").Rows.Count To 17
            Dim RowProductos As DsFacturas.productosfacturaRow
            RowProductos = Me.DsImp.Tables("productosfactura").NewRow
            RowProductos("PFaNum") = NumFac
            RowProductos("PFaRef") = ""
            Me.DsImp.Tables("productosfactura").Rows.Add(RowProductos)
        Next
    End Sub

    ''' <summary>
    ''' Shows a fixed validation message instead of the grid's own error text, and the Catch stops a
    ''' failure of the message box from propagating.
    ''' </summary>
    Private Sub UltraGrid1_Error(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ErrorEventArgs)
        Try

            MsgBox("Error de validación de datos. Compruebe el valor introducido.")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Branches on band and column when a cell leaves edit mode. In the header band, a FacDat edit
    ''' sets the two-digit year and, for a new invoice, the next number. In detail rows, a PFaCod
    ''' edit fills product data, and an edit of any of the four numeric columns zero-fills the
    ''' others and recomputes the amounts. Failures such as an unparsable date are shown as
    ''' messages.
    ''' </summary>
    Private Sub UltraGrid1_AfterExitEditMode_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterExitEditMode
        Dim Lst As New Ayuda.Listas


        Try
            If Not UltraGrid1.ActiveRow Is Nothing Then
                If Me.UltraGrid1.ActiveRow.Band.Key = "facturas" Then
                    If Me.UltraGrid1.ActiveCell.Column.Key = "FacDat" Then
                        ' The series must be filled before the date. With FacSer empty neither
                        ' year nor number is set, and typing the series afterwards does not fill
                        ' them.
                        If Me.UltraGrid1.ActiveRow.Cells("FacSer").Value.ToString <> "" Then
                            If Not Me.UltraGrid1.ActiveRow.Cells("FacDat").Value.ToString = "" Then
                                Dim Dt As Date = CDate(Me.UltraGrid1.ActiveRow.Cells("FacDat").Value)
                                ' This is overwritten on every FacDat edit, even for saved
                                ' invoices, so moving a saved invoice to another year changes
                                ' FacAno but keeps its number.
                                Me.UltraGrid1.ActiveRow.Cells("FacAno").Value = Dt.Year.ToString.Substring(2)
                                Dim serie As String = CStr(Me.UltraGrid1.ActiveRow.Cells("FacSer").Value)
                                ' The number is the current maximum for this series and two-digit
                                ' year plus one. Example: a maximum of 41 gives 42. Later edits
                                ' of FacDat ask again only while the invoice is new.
                                Dim drv As DataRowView = TryCast(Me.UltraGrid1.ActiveRow.ListObject, DataRowView)
                                If drv Is Nothing OrElse Not drv.Row.HasVersion(DataRowVersion.Original) Then
                                    Me.UltraGrid1.ActiveRow.Cells("FacNum").Value = Ws.GetNumMaxFactura(serie, Dt.Year.ToString.Substring(2)) + 1
                                End If
                            End If
                        End If
                    End If
                Else
                    Dim idx As Integer = CInt(Me.UltraGrid1.ActiveRow.Index)
                    If Me.UltraGrid1.ActiveCell.Column.Key = "PFaCod" Then
                        If Not Me.UltraGrid1.ActiveRow.Cells("PFaCod").Value.ToString = "" Then
                            Dim Codpro As String = CStr(Me.UltraGrid1.ActiveRow.Cells("PFaCod").Value)
                            ' Read from the parent header: an empty FacCli makes CInt throw, which
                            ' stops the product fill before the lookup.
                            Dim codcli As Integer = CInt(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value)
                            Dim Tar As String = "T1"
                            If Not Codpro = "" And Not Tar = "" Then

                                Dim Ds As DataSet
                                Ds = Ws.GetProductoCodpro(Codpro)
                                ' Exactly one matching product is required; zero or several rows
                                ' give the wrong-code message and leave the line as typed.
                                If Ds.Tables(0).Rows.Count = 1 Then
                                    Me.UltraGrid1.ActiveRow.Cells("PFaCon").Value = Ds.Tables(0).Rows(0).Item("DesPro")
                                    ' With more than one unit already entered, only the
                                    ' description is refreshed and the user's quantity and prices
                                    ' stay. Otherwise units become 1 and cost, PFaBen, sale price
                                    ' and Importe come from the product, with Importe equal to
                                    ' Prepro since 1 times Prepro is Prepro. The iva cell is not
                                    ' recalculated on this path.
                                    If Not Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString = "" AndAlso Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value > 1 Then
                                    Else
                                        Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 1
                                        Me.UltraGrid1.ActiveRow.Cells("PFaCos").Value = Ds.Tables(0).Rows(0).Item("Precom")
                                        Me.UltraGrid1.ActiveRow.Cells("PFaBen").Value = Ds.Tables(0).Rows(0).Item("Benpro")
                                        Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value = Ds.Tables(0).Rows(0).Item("Prepro")
                                        Me.UltraGrid1.ActiveRow.Cells("Importe").Value = Ds.Tables(0).Rows(0).Item("Prepro")
                                    End If
                                Else
                                    MsgBox("Código erróneo")
                                End If
                            Else
                                MsgBox("Los datos de referencia, código de producto o código de cliente no son válidos")
                            End If
                        End If

                    End If

                    ' controlnulos runs first so the arithmetic in calculottotal finds 0 rather
                    ' than an empty value in the columns not being edited.
                    If Me.UltraGrid1.ActiveCell.Column.Key = "PFaUnd" Then
                        controlnulos("PFaUnd")
                        calculottotal()
                    End If

                    If Me.UltraGrid1.ActiveCell.Column.Key = "PFaVen" Then
                        controlnulos("PFaVen")
                        calculottotal()

                    End If

                    If Me.UltraGrid1.ActiveCell.Column.Key = "PFaBen" Then
                        controlnulos("PFaBen")
                        calculottotal()
                    End If

                    ' A cost edit also recalculates, although cost enters neither amount.
                    If Me.UltraGrid1.ActiveCell.Column.Key = "PFaCos" Then
                        controlnulos("PFaCos")
                        calculottotal()

                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub calculottotal()
        Dim Dsconfig As New DsConfig
        ' Line amount is units times sale price. The second amount is PFaBen percent of it.
        ' Example: 3 units at 10.00 give 30.00; PFaBen 21 gives 6.30. The detail band has no
        ' line total column, so only Importe and Iva are written.
        Dim TotalBase As Double = CDbl(Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value * Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value)
        ' The cell values are Objects combined at run time, which Option Strict Off allows; CDbl
        ' then fixes each result as a Double.
        Dim TotalIva As Double = CDbl(TotalBase * (Me.UltraGrid1.ActiveRow.Cells("PFaBen").Value / 100))
        Me.UltraGrid1.ActiveRow.Cells("Importe").Value = TotalBase
        Me.UltraGrid1.ActiveRow.Cells("iva").Value = TotalIva
    End Sub


    ''' <summary>
    ''' Sets each empty column to 0 among units, sale price, PFaBen and cost, except the one named
    ''' by cod, which keeps what the user entered. Empty means the value prints as an empty string,
    ''' as DBNull does. An unknown cod changes nothing.
    ''' </summary>
    Private Sub controlnulos(ByVal cod As String)
        Dim sw As Boolean
        Select Case cod
            Case "PFaUnd"
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value = 0
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaBen").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaBen").Value = 0
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaCos").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaCos").Value = 0
            Case "PFaBen"
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value = 0
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 0
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaCos").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaCos").Value = 0
            Case "PFaVen"
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaBen").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaBen").Value = 0
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 0
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaCos").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaCos").Value = 0
            Case "PFaCos"
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaVen").Value = 0
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaUnd").Value = 0
                sw = Me.UltraGrid1.ActiveRow.Cells("PFaBen").Value.ToString = ""
                If sw Then Me.UltraGrid1.ActiveRow.Cells("PFaBen").Value = 0
        End Select
    End Sub

    ''' <summary>
    ''' Closing raises FrmFacturas_FormClosed, so the pending-changes prompt still applies.
    ''' </summary>
    Private Sub SalirToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripButton11.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Needs the form to be an MDI child whose parent has a control named TableLayoutPanel1.
    ''' Otherwise MdiParent or the name lookup yields Nothing and setting Visible throws.
    ''' </summary>
    Private Sub oim()
        Dim panel As Form.ControlCollection
        panel = Me.MdiParent.Controls
        panel("TableLayoutPanel1").Visible = True
    End Sub
    ''' <summary>
    ''' Opens FrmCopiaFac non-modally with the year, series and number of the selected invoice. Only
    ''' a header row with a FacNum does anything; a detail row is ignored instead of falling back to
    ''' its parent.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Try

            If Not Me.UltraGrid1.ActiveRow Is Nothing Then
                If Me.UltraGrid1.ActiveRow.Band.Key = "facturas" Then
                    If Not Me.UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString = "" Then
                        Dim sw As New FrmCopiaFac
                        Dim Numfac As Integer
                        Dim serie As String
                        Dim ano As String
                        Numfac = CInt(Me.UltraGrid1.ActiveRow.Cells("FacNum").Value)
                        serie = CStr(Me.UltraGrid1.ActiveRow.Cells("FacSer").Value)
                        ano = CStr(Me.UltraGrid1.ActiveRow.Cells("FacAno").Value)
                        sw.o_anyo = ano
                        sw.o_serie = serie
                        sw.o_numero = Numfac
                        sw.Show()
                    End If

                End If

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Picks the keys the same way as Imprimir_Click but prints with tipo 1, the notes layout.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Dim NumFac As Integer
        Dim Numcli As Integer
        Dim Serie As String = ""
        Dim ano As String = ""

        Try

            If Not Me.UltraGrid1.ActiveRow Is Nothing Then
                If Me.UltraGrid1.ActiveRow.Band.Key = "facturas" Then
                    If Not Me.UltraGrid1.ActiveRow.Cells("FacNum").Value.ToString = "" Then
                        NumFac = CInt(Me.UltraGrid1.ActiveRow.Cells("FacNum").Value)
                        Numcli = CInt(Me.UltraGrid1.ActiveRow.Cells("FacCli").Value)
                        Serie = CStr(Me.UltraGrid1.ActiveRow.Cells("FacSer").Value)
                        ano = CStr(Me.UltraGrid1.ActiveRow.Cells("FacAno").Value)
                    End If

                Else
                    NumFac = CInt(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacNum").Value)
                    Numcli = CInt(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacCli").Value)
                    Serie = CStr(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacSer").Value)
                    ano = CStr(Me.UltraGrid1.ActiveRow.ParentRow.Cells("FacAno").Value)
                End If
                Me.Cursor = Cursors.WaitCursor
                ConfigureCrystalReports(NumFac, Numcli, Serie, ano, 1)
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
