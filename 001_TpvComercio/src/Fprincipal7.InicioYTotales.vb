' Runs the till's main sales screen: it builds the form, sizes its panels to the screen, and loads
' the family buttons, the current till, the open tickets and the next ticket number. After that,
' it reacts to button presses. ProcProdFamilias routes each press: a salon or bar code switches
' the grid to that location's open ticket or empties it for a new one, and a family code shows
' that family's products. The ticket lines live in dt3, which is bound to UltraGrid1 through bs.
' The line edits TipoPro, TipoProTerraza and Cantidad change the active row and then recompute
' TxtTotal. Shared fields such as NumCajaActual, CodMesaActual, ultimoTicket and panelFamilia
' carry state between these steps, so the set-up order in inicio matters.
Imports System.Data.SqlClient
Imports ClassDatos.DsProductosTicket
Imports TpvComercio.Fprincipal7

Partial Public Class Fprincipal7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Data helper that gives the current till, the highest ticket number, a ticket's lines, a
    ''' table's open ticket and the salon data.
    ''' </summary>
    Dim C_datos As New Ayuda.Datos
    ''' <summary>
    ''' Holds the current ticket's lines. ConsultaTicket replaces it with the table the grid is
    ''' bound to. Actimportes and TipoPro reach its rows by the grid's row index, so both must keep
    ''' the same row order.
    ''' </summary>
    Dim dt3 As New productosticketDataTable
    Dim DS As New ClassDatos.DsConfig
    ''' <summary>
    ''' Service that supplies the families, products, salons, rooms, page counts, open ticket
    ''' numbers and diner counts.
    ''' </summary>
    Dim Ws As New ClassDatos.Service
    Dim dtImagenesFam As New DataSet
    Dim dtDatosSalon As New DataTable
    Dim dtProdFam As New DataSet
    Dim locflecha1 As String = "C:\imagenes\flechader3.png"
    Dim locflecha2 As String = "C:\imagenes\flechaizq3.png"
    Dim v_imgfam As String = "C:\Imagenes\TABURETE2.png"
    Dim v_imgmesav As String = "C:\Imagenes\TableSZV.png"
    Dim IndexNum As Integer = 0
    ''' <summary>
    ''' New Object(10) makes 11 slots, indices 0 to 10. CantidadesNum fills them in order, so
    ''' IndexNum must stay at 10 or below until Initeclado resets it.
    ''' </summary>
    Dim Cant() = New Object(10) {}
    ''' <summary>
    ''' Two decimals with no thousands separator: 3.5 gives "3.50" and 1234.5 gives "1234.50".
    ''' Actimportes uses "##,##0.00" instead, which gives "1,234.50".
    ''' </summary>
    Dim cadnum As String = "###0.00"
    Dim ImprimirTicket As Boolean = False
    Dim abiertos As New List(Of String)
    Dim g_plato As Integer = 0
    Dim g_botella As Integer = 0
    Dim DsF As New ClassDatos.Dsfacturaslav
    Dim rcolor As Integer = 26
    Dim gcolor As Integer = 55
    Dim bcolor As Integer = 77
    Dim Resolution As New Ayuda.ResolucionP
    ''' <summary>
    ''' Each factor is the current size over the given size, because (100 / formalto * Height) / 100
    ''' equals Height / formalto. For example, formalto 768 and Height 960 give 1.25, so a 10 pt
    ''' font becomes 12.5 pt. Fonts scale by the height factor only. Only top-level controls and the
    ''' direct children of a GroupBox are scaled. A font that cannot be rebuilt is left as it was.
    ''' </summary>
    Private Sub escalar(ByVal formalto, ByVal formancho)
        Dim sizf As New SizeF
        sizf.Height = ((100 / formalto) * Me.Height) / 100
        sizf.Width = ((100 / formancho) * Me.Width) / 100

        For Each ctrl As Control In Me.Controls
            ctrl.Scale(sizf)
            Try
                ctrl.Font = New Font(ctrl.Font.OriginalFontName, (ctrl.Font.Size * sizf.Height), ctrl.Font.Style, GraphicsUnit.Point)
            Catch ex As Exception

            End Try
            If TypeOf (ctrl) Is GroupBox Then
                For Each sub_ctrl As Control In ctrl.Controls
                    sub_ctrl.Scale(sizf)
                    Try
                        sub_ctrl.Font = New Font(sub_ctrl.Font.OriginalFontName, (sub_ctrl.Font.Size * sizf.Height), sub_ctrl.Font.Style, GraphicsUnit.Point)
                    Catch ex As Exception

                    End Try
                Next
            End If
        Next
    End Sub

#Region "Eventos"

    ''' <summary>
    ''' Saves the primary screen size in OldHeight and OldWidth, then switches to 1024x768 only when
    ''' the width is above 1024.
    ''' </summary>
    Private Sub cambiarResolucion()
        OldHeight = Screen.PrimaryScreen.Bounds.Height
        OldWidth = Screen.PrimaryScreen.Bounds.Width
        If OldWidth > 1024 Then
            Resolution.SetResolution(1024, 768)

        End If

    End Sub
    ''' <summary>
    ''' The top panel takes half the screen height, e.g. 768 gives 384. The family panel width
    ''' changes only for widths of exactly 1024 or 1280; any other width keeps the designer value.
    ''' </summary>
    Private Sub ajustarresolucion()
        Dim alto As Integer = Screen.PrimaryScreen.Bounds.Height
        Dim ancho As Integer = Screen.PrimaryScreen.Bounds.Width
        PnCtrSup.Height = Math.Round(alto / 2)
        If ancho = 1024 Then
            PnFamilias.Width = 374
        End If
        If ancho = 1280 Then
            PnFamilias.Width = 450
        End If
    End Sub

    ''' <summary>
    ''' The constructor has already run all the set-up through inicio by this point, so Load only
    ''' fills the date and till number fields.
    ''' </summary>
    Private Sub Fprincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            TxtFecha.Text = fechaact
            TxtNumCaja.Text = NumCajaActual
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Maximizes the form and fixes its size, then lays out the panels and clears the location
    ''' display. Next it prepares the family buttons and their page counters, then the till, open
    ''' tickets, total and first ticket, and finally the colours.
    ''' </summary>
    Private Sub inicio()
        Me.WindowState = FormWindowState.Maximized
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        ajustarresolucion()
        VerNumMesa(0, "")
        IniImagenesFamilia()
        IniEtiquetasFamilia()
        inicializarpanelfamilias()
        ' Set before the open tickets of this till are loaded and before InicializarVentas("I"),
        ' which uses it to get the next ticket number.
        NumCajaActual = C_datos.GetCajaActual()
        ObtenerTicketsAbiertos()
        TxtTotal.Text = Format(0, cadnum)
        InicializarVentas("I")
        INICIALIZARCOLOR()
    End Sub
    ''' <summary>
    ''' The form's controls are cleared before InitializeComponent. SuspendLayout and ResumeLayout
    ''' wrap inicio so that its many size and content changes are laid out in a single pass.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria por el diseñador.
        Me.Controls.Clear()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Me.SuspendLayout()

        ' With Font scaling, the form scales relative to a 6 x 13 font size.
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        inicio()
        Me.ResumeLayout()
    End Sub
    ''' <summary>
    ''' The code is one type letter followed by the number, e.g. "M12" gives MESA 12, "M100" gives
    ''' MESA 100 and "B3" gives BARRA 3. A lone letter gives number 0.
    ''' </summary>
    Private Sub ValorEtMesas(ByVal p_valor As String)

        ' Stays "0" for a one-letter code, so VerNumMesa then shows the UBICACIÓN label.
        Dim noMesa As String = "0"
        Dim UbiTipo As String = ""
        If p_valor <> "" Then
            If p_valor.Length >= 2 Then
                ' Everything after the type letter, e.g. "M12" gives "12". It must be numeric,
                ' because VerNumMesa takes it as an Integer.
                noMesa = p_valor.Substring(1)
            End If
            UbiTipo = p_valor.Substring(0, 1)
            Select Case UbiTipo
                Case "M"
                    LbMesas.Text = "MESA"
                    VerNumMesa(noMesa, p_valor)
                Case "B"
                    LbMesas.Text = "BARRA"
                    VerNumMesa(noMesa, p_valor)
                ' Any other letter clears CodMesaActual and shows number 0.
                Case Else
                    LbMesas.Text = "UBICACIÓN"
                    VerNumMesa(0, "")
            End Select

        Else
            VerNumMesa(0, "")
        End If


    End Sub
    ''' <summary>
    ''' Number 0 always restores the UBICACIÓN label, even after ValorEtMesas has set MESA or BARRA.
    ''' CodMesaActual keeps the full code, such as "M12", or "" when there is no location.
    ''' </summary>
    Private Sub VerNumMesa(ByVal num As Integer, ByVal valor As String)
        If num = 0 Then LbMesas.Text = "UBICACIÓN"

        TxtNumMesa.Text = num
        CodMesaActual = valor
    End Sub
    Private Function GetValorEtMesas() As String
        Return LbMesas.Text
    End Function
    ''' <summary>
    ''' Returns exactly what C_datos.GetMaxNumTicket gives for the till.
    ''' </summary>
    Private Function GetUltimoTicket(ByVal p_Numcaja As Integer) As Integer
        Dim NumTicket As Integer
        NumTicket = C_datos.GetMaxNumTicket(p_Numcaja)
        Return NumTicket
    End Function
    ''' <summary>
    ''' Shows that value unchanged as the current ticket and also stores it in ultimoTicket.
    ''' </summary>
    Private Sub InsertarTicketSiguiente(ByVal caja As Integer)
        Dim NumTicket As Integer
        NumTicket = GetUltimoTicket(caja)
        TxtNumTicket.Text = NumTicket
        ultimoTicket = NumTicket
    End Sub

    ''' <summary>
    ''' Same as InsertarTicketSiguiente, but the number comes from the web service. ProcProdFamilias
    ''' uses it when the displayed ticket is already open.
    ''' </summary>
    Private Sub ObtenerNumeroUltimoTicket(ByVal caja As Integer)
        Dim NumTicket As Integer
        NumTicket = Ws.GetMaxNumTicketExistente(caja)
        TxtNumTicket.Text = NumTicket
        ultimoTicket = NumTicket
    End Sub

    ''' <summary>
    ''' Page counts are Ceiling(count / 7), so 15 salons give 3 pages, 14 give 2 and 0 give 0. Every
    ''' mode resets panelFamilia and shows the first family. Only "I" also takes the next ticket
    ''' number and binds the empty grid. "P" and "B" both load the CARTA families. An unknown mode
    ''' only updates the page counts.
    ''' </summary>
    Public Sub InicializarVentas(ByVal valor As String)
        Numhojassal = Math.Ceiling(Ws.GethojasSALON() / 7)
        Numhojasbar = Math.Ceiling(Ws.GethojasHabitacion() / 7)
        Select Case valor
            Case "I"
                panelFamilia = "FAMILIA"
                InsertarTicketSiguiente(NumCajaActual)
                ' Besides the drink families, a successful Familias call also resets g_hojasalon
                ' to 0.
                Dim dsfam As DataSet = Me.Familias("BEBIDA", 0, -1)
                imagenesbotones(dsfam.Tables(0), "T", 0)
                primerafamilia()
                Inicializar1Grid()
            Case "T"
                panelFamilia = "FAMILIA"
                Dim dsfam As DataSet = Me.Familias("BEBIDA", 0, -1)
                imagenesbotones(dsfam.Tables(0), "T", 0)
                primerafamilia()

            Case "P"
                panelFamilia = "FAMILIA"
                Dim dsfam As DataSet = FamiliasPlato("CARTA", 0)
                imagenesbotones(dsfam.Tables(0), "T", 0)
                primerafamilia()
            Case "MR"
                panelFamilia = "FAMILIA"
                Dim dsfam As DataSet = FamiliasMR(1)
                imagenesbotones(dsfam.Tables(0), "T", 0)
                primerafamilia()
            Case "B"
                panelFamilia = "FAMILIA"
                Dim dsfam As DataSet = FamiliasPlato("CARTA", 0)
                imagenesbotones(dsfam.Tables(0), "T", 0)
                primerafamilia()
        End Select


    End Sub

    ''' <summary>
    ''' Starts at page 1 with 7 families per page, so 20 families give 3 pages.
    ''' </summary>
    Private Sub inicializarpanelfamilias()
        indiceHojaFam = 1
        ContFam = Ws.GetNumFamilias()
        Numhojasfam = Math.Ceiling(ContFam / 7)
        g_familiashoja = 7
    End Sub

    ''' <summary>
    ''' Binds the grid to the lines for ticket -100 on till -100, then puts the focus back on the
    ''' product code cell.
    ''' </summary>
    Private Sub Inicializar1Grid()
        ConsultaTicket(-100, -100)
        btnActivateCellwithCode_Click()
    End Sub
    ''' <summary>
    ''' dt3 is first cleared and then replaced by the returned table. The BindingSource has an empty
    ''' DataMember, so it binds to the whole DataSet whose first table is now dt3.
    ''' </summary>
    Private Sub ConsultaTicket(ByVal p_Numticket As Integer, ByVal p_NumCaja As Integer)
        dt3.Clear()
        Dim ds3 As DataSet = C_datos.GetProductosTicket(p_Numticket, p_NumCaja)
        dt3 = ds3.Tables(0)
        bs = New BindingSource(ds3, "")
        Me.UltraGrid1.DataSource = bs

    End Sub


    ''' <summary>
    ''' Importe is price times quantity, e.g. 1.50 × 3 gives "4.50". Quantity is an Integer, so a
    ''' fractional PtkCan is rounded first. Grid row i is assumed to be dt3 row i.
    ''' </summary>
    Private Sub Actimportes()
        'grupo de productos
        Dim precio As Double
        Dim Cantidad As Integer

        For i As Integer = 0 To dt3.Rows.Count - 1
            precio = dt3.Rows(i).Item("PtkPre")
            Cantidad = dt3.Rows(i).Item("PtkCan")
            Me.UltraGrid1.Rows(i).Cells("Importe").Value = Format(precio * Cantidad, "##,##0.00")
        Next
    End Sub


    ''' <summary>
    ''' On failure the error is shown and the function returns a DataSet with one empty table, so
    ''' the panel shows no buttons. The same holds for the other loaders below.
    ''' </summary>
    Private Function Familias(ByVal hoja As String, ByVal orden As Integer, ByVal direccion As Integer) As DataSet
        ' Leaves g_hojasalon unchanged when the service call fails.
        Dim infoProds As New DataSet
        Try
            infoProds = Ws.GetfamiliasConImagen(hoja, orden, direccion)
            g_hojasalon = 0
            Return infoProds
        Catch ex As Exception
            MsgBox(ex.Message)
            infoProds.Tables.Add()
            Return infoProds
        End Try
    End Function
    Private Function FamiliasOrden(ByVal hoja As Integer) As DataSet
        Dim infoProds As New DataSet
        Try
            infoProds = Ws.GetfamiliasConOrden(hoja)
            Return infoProds
        Catch ex As Exception
            MsgBox(ex.Message)
            infoProds.Tables.Add()
            Return infoProds
        End Try
    End Function
    Private Function FamiliasPlato(ByVal valor As String, ByVal orden As Integer) As DataSet
        Dim infoProds As New DataSet
        Try
            infoProds = Ws.GetfamiliasPlato(valor, orden)
            Return infoProds
        Catch ex As Exception
            MsgBox(ex.Message)
            infoProds.Tables.Add()
            Return infoProds
        End Try
    End Function
    Private Function FamiliasMR(ByVal valor As Integer) As DataSet
        Dim infoProds As New DataSet
        Try
            infoProds = Ws.GetfamiliasMR(valor)
            Return infoProds
        Catch ex As Exception
            MsgBox(ex.Message)
            infoProds.Tables.Add()
            Return infoProds
        End Try
    End Function

    ''' <summary>
    ''' Same empty-table fallback as the family loaders; habitaciones below works the same way.
    ''' </summary>
    Private Function salones(ByVal hoja As Integer) As DataSet
        Dim infoProds As New DataSet
        Try
            infoProds = Ws.Getsalones(hoja)
            Return infoProds
        Catch ex As Exception
            MsgBox(ex.Message)
            infoProds.Tables.Add()
            Return infoProds
        End Try
    End Function
    Private Function habitaciones(ByVal hoja As Integer) As DataSet
        Dim infoProds As New DataSet
        Try
            infoProds = Ws.Gethabitaciones(hoja)
            Return infoProds
        Catch ex As Exception
            MsgBox(ex.Message)
            infoProds.Tables.Add()
            Return infoProds
        End Try
    End Function


    ''' <summary>
    ''' Keeps the salon data in dtDatosSalon, then shows the current salon page with type "S".
    ''' Habitacion does the same for the bar with "B".
    ''' </summary>
    Public Sub Salon()

        dtDatosSalon = C_datos.GetSalon()
        flechasig(Obthojaactualsalon(0), "S", 0)
    End Sub
    Public Sub Habitacion()
        Dim dtDatosHabitacion As New DataSet
        dtDatosHabitacion = Ws.GetHabitacion()
        flechasig(ObthojaactualHab(0), "B", 0)
    End Sub

    ''' <summary>
    ''' Unlike ProductosFamilia, this uses the first table with no row check and does not reset the
    ''' product buttons first.
    ''' </summary>
    Public Sub ProductosFamiliaold(ByVal n_Familia As String, ByVal hoja As String)
        Dim dtProdFam As New DataSet
        Try

            dtProdFam = Ws.GetProductosfamiliaConImagen(n_Familia, hoja)
            BotonesProductosFamilia(dtProdFam.Tables(0), 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Public Sub ProductosFamilia(ByVal n_Familia As String, ByVal hoja As String)
        Dim dtProdFam As New DataSet
        Try
            ' A blank page becomes page "0".
            If hoja = "" Then
                hoja = "0"
            End If
            dtProdFam = Ws.GetProductosfamiliaConImagenOrden(n_Familia, hoja)
            ' With no rows, the product buttons are left showing the previous family.
            If dtProdFam.Tables(0).Rows.Count > 0 Then
                IniImagenesProductosFamilia()
                IniEtiquetasProductosFamilia()
                BotonesProductosFamilia(dtProdFam.Tables(0), 0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Public Sub ProductosFamilia2(ByVal n_Familia As String, ByVal hoja As String)
        Dim dtProdFam As New DataSet
        Try
            Dim ContProd As Integer = Ws.Getnumproductosfamilia(n_Familia, hoja)
            ' Builds buttons only when the family has 13 or more products, and passes that count
            ' on to the service.
            If ContProd - 13 >= 0 Then
                dtProdFam = Ws.GetProductosfamiliaConImagen2(n_Familia, hoja, ContProd)
                IniImagenesProductosFamilia()
                IniEtiquetasProductosFamilia()
                BotonesProductosFamilia(dtProdFam.Tables(0), 0)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' familia is the pressed button's code: for SALON and BARRA it is a location code such as
    ''' "M12", otherwise a family. The location cases remember the shown ticket in TicketAnterior
    ''' and reset the family panel to drinks. They then look up the ticket open at that location,
    ''' where 0 means none.
    ''' </summary>
    Private Sub ProcProdFamilias(ByVal familia As String, ByVal panel As String)
        FamiliaMostrada = familia
        IniImagenesProductosFamilia()
        IniEtiquetasProductosFamilia()
        Select Case panel
            Case "SALON"
                Dim comensales As Integer
                Dim NumTkMesa As Integer

                TicketAnterior = TxtNumTicket.Text
                IniImagenesFamilia()
                IniEtiquetasFamilia()

                Dim dsfam As DataSet = Me.Familias("BEBIDA", 0, -1)
                panelFamilia = "FAMILIA"
                imagenesbotones(dsfam.Tables(0), "T", 0)
                primerafamilia()
                NumTkMesa = C_datos.GetTicketMesa(familia)
                If NumTkMesa = 0 Then
                    ' If the shown ticket is already open elsewhere, a new number is fetched so
                    ' the empty location does not take over that ticket. Either way, the grid is
                    ' emptied.
                    Dim exist As Boolean = ObtenerEnAbiertos(TxtNumTicket.Text)

                    If exist = True Then
                        ObtenerNumeroUltimoTicket(NumCajaActual)
                    Else
                    End If
                    vaciarGrid()
                    ActComensales(0)
                Else
                    CambiarTicket(NumTkMesa)
                    comensales = Ws.ObtNumcom(NumTkMesa, NumCajaActual)
                    ActComensales(comensales)
                End If

                ' Runs after the ticket switch, so the location label and CodMesaActual show the
                ' new location.
                ValorEtMesas(familia)
                ActComensales(0)
            Case "BARRA"
                Dim comensales As Integer
                Dim NumTkHab As Integer
                TicketAnterior = TxtNumTicket.Text
                IniImagenesFamilia()
                IniEtiquetasFamilia()
                Dim dsfam As DataSet = Me.Familias("BEBIDA", 0, -1)
                panelFamilia = "FAMILIA"
                imagenesbotones(dsfam.Tables(0), "T", 0)
                primerafamilia()

                ' The bar looks up its open ticket through the service instead of C_datos.
                NumTkHab = Ws.GetTickethabitacion(familia)
                If NumTkHab = 0 Then
                    Dim exist As Boolean = ObtenerEnAbiertos(TxtNumTicket.Text)

                    If exist = True Then
                        ObtenerNumeroUltimoTicket(NumCajaActual)
                    Else
                    End If
                    vaciarGrid()
                    ActComensales(0)
                Else
                    CambiarTicket(NumTkHab)
                    comensales = Ws.ObtNumcom(NumTkHab, NumCajaActual)
                    ActComensales(comensales)
                End If

                ValorEtMesas(familia)
                ActComensales(0)

            Case "FAMILIA"
                ' Shows the first page of the pressed family's products.
                ProductosFamilia(familia, "")
        End Select
        ' Runs after every case, so the code cell regains focus.
        btnActivateCellwithCode_Click()
    End Sub


    ''' <summary>
    ''' Highlights the buttons in TblArticulos whose name starts with "btn" and whose seventh
    ''' character equals ind. For example, "btnFam3" matches ind 3. Only one character is compared,
    ''' so only ind values 0 to 9 can match. Other "btn" controls are reset to black on white. The
    ''' colours are set through reflection.
    ''' </summary>
    Private Sub ponercolorfam(ByVal ind As Integer)

        For Each ctrl As Control In TblArticulos.Controls
            Dim nomb As String = ctrl.Name
            If nomb.Substring(0, 3) = "btn" Then
                If nomb.Substring(6, 1) = ind Then
                    ctrl.GetType().GetProperty("BackColor").SetValue((ctrl), Color.Green, Nothing)
                    ctrl.GetType().GetProperty("ForeColor").SetValue((ctrl), Color.White, Nothing)
                Else
                    ctrl.GetType().GetProperty("BackColor").SetValue((ctrl), Color.White, Nothing)
                    ctrl.GetType().GetProperty("ForeColor").SetValue((ctrl), Color.Black, Nothing)
                End If
            Else
            End If
        Next
    End Sub
    Private Sub ActComensales(ByVal val As Integer)
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The new price replaces the old one, while the description grows by "-Desc" on every call,
    ''' e.g. "CAFE" becomes "CAFE-DOBLE". The dt3 row is found by the grid's active row index.
    ''' Without an active row nothing happens.
    ''' </summary>
    Private Sub TipoPro(ByVal Precio As Double, ByVal Desc As String)
        If Me.UltraGrid1.ActiveRow IsNot Nothing AndAlso Me.UltraGrid1.Rows(0).Cells("PtkPro").Value IsNot Nothing Then
            Dim pos As Integer = Me.UltraGrid1.ActiveRow.Index
            ' The price is stored as text formatted with cadnum. The quantity is copied back from
            ' the grid so the row keeps any unsaved edit.
            dt3.Rows(pos).Item("PtkPre") = Format(Precio, cadnum)
            dt3.Rows(pos).Item("PtkDes") = dt3.Rows(pos).Item("PtkDes") & "-" & Desc
            dt3.Rows(pos).Item("PtkCan") = Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value
            ' Price times quantity with no PtkDto discount, unlike Cantidad.
            Me.UltraGrid1.ActiveRow.Cells("Importe").Value = Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value * Precio
            Me.UltraGrid1.Refresh()
            CalculoTotalTicket()
        End If
    End Sub

    ''' <summary>
    ''' Raises the active row's price by Por percent, e.g. 2.00 with 10 gives 2.20, and adds "
    ''' (Desc)" to the description. A second call compounds the rise: 2.20 becomes 2.42. It edits
    ''' grid cells, not dt3 directly.
    ''' </summary>
    Private Sub TipoProTerraza(ByVal Desc As String, ByVal Por As Double)
        If Me.UltraGrid1.Rows(0).Cells("PtkPro").Value IsNot Nothing Then
            Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value = Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value + (Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value * Por) / 100
            Me.UltraGrid1.ActiveRow.Cells("PtkDes").Value = Me.UltraGrid1.ActiveRow.Cells("PtkDes").Value & " (" & Desc & ")"
            Me.UltraGrid1.Refresh()
            Me.UltraGrid1.ActiveRow.Cells("Importe").Value = Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value * Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value
            CalculoTotalTicket()
        End If
    End Sub
    ''' <summary>
    ''' The quantity replaces the old one; it is not added to it, and the line's discount PtkDto
    ''' is taken off the amount. Without an active row nothing happens.
    ''' </summary>
    Private Sub Cantidad(ByVal cant As Integer)
        If Me.UltraGrid1.ActiveRow IsNot Nothing Then
            If Me.UltraGrid1.Rows(0).Cells("PtkPro").Value IsNot Nothing Then
                Dim cantActive As Integer = cant
                Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value = cantActive
                Me.UltraGrid1.Refresh()
                ' For example, price 2.00, quantity 3 and PtkDto 10 give 2.00 × 3 × 0.9 = 5.40.
                Me.UltraGrid1.ActiveRow.Cells("Importe").Value = Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value * cantActive * (1 - Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value / 100)
                ' Commits the grid edits to the bound dt3 rows before the total is recomputed.
                Me.UltraGrid1.UpdateData()
                CalculoTotalTicket()
            Else
                ' When the first row has no product, the change is dropped and the focus goes back
                ' to the code cell.
                btnActivateCellwithCode_Click()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Only rows with a product code count. If no row qualifies, TxtTotal shows 0.00.
    ''' </summary>
    Private Sub CalculoTotalTicket()
        Dim totalprods As Decimal
        For i As Integer = 0 To Me.UltraGrid1.Rows.Count - 1
            If Me.UltraGrid1.Rows(i).Cells("PtkPro").Value IsNot Nothing Then
                If Me.UltraGrid1.Rows(i).Cells("PtkPro").Value.ToString <> "" Then

                    ' For example, lines with Importe 4.50 and 5.40 plus a line with a blank
                    ' PtkPro give a total of 9.90.
                    totalprods = Decimal.Add(totalprods, Me.UltraGrid1.Rows(i).Cells("Importe").Value)

                End If
            End If
        Next
        TxtTotal.Text = Format(totalprods, "###0.00")
    End Sub
    ''' <summary>
    ''' Same total as CalculoTotalTicket, but read from dt3. Deleted rows are skipped because
    ''' reading their items raises DeletedRowInaccessibleException.
    ''' </summary>
    Private Sub CalculoTotalTicket2()
        Dim totalprods As Decimal
        For i As Integer = 0 To dt3.Rows.Count - 1
            If dt3.Rows(i).RowState = DataRowState.Deleted Then Continue For
            If dt3.Rows(i).Item("PtkPro") <> "" Then

                totalprods = Decimal.Add(totalprods, dt3.Rows(i).Item("Importe"))
            End If
        Next
        TxtTotal.Text = Format(totalprods, "###0.00")
    End Sub
    ''' <summary>
    ''' Resets the keypad state. Only slots 0 to 9 are zeroed, so slot 10 keeps its last value.
    ''' </summary>
    Private Sub Initeclado()
        valoreventual = 0
        IndexNum = 0
        For Ind As Integer = 0 To 10 - 1
            Cant.SetValue(0, Ind)
        Next

    End Sub
    ''' <summary>
    ''' Each call stores one value at the next slot and advances IndexNum.
    ''' </summary>
    Private Sub CantidadesNum(ByVal valor As Object)
        Cant.SetValue(valor, IndexNum)
        IndexNum = IndexNum + 1
    End Sub

#End Region


End Class
