' Handles opening the cash drawer, hand-edited ticket lines and paging of the touch button panels.
' A drawer can be opened through an external script, a serial port or a printer helper, with port
' names and options read from the first row of Ws.GetConfig(). Ticket lines live in UltraGrid1: an
' edited code is looked up through C_datos, the row is filled, and the line amount and ticket
' total are recomputed. Paging sets panelFamilia, clears the family and product buttons and
' redraws them from Familias, salones or habitaciones, with g_plato choosing between drink and
' menu families.
Imports System.IO.Ports
Imports ClassDatos
Partial Public Class Fprincipal7
    Inherits System.Windows.Forms.Form

    Private Sub IniFila2()
        '*****************************
        'Inicializo úitmo elemento Grid
        '*****************************

        Dim k As Integer

        ' The row count of dt3 is used as an index into UltraGrid1.Rows, so both must hold the
        ' same number of rows. The last row is selected if it has a description; otherwise the row
        ' before it is selected, when there is one.
        k = dt3.Rows.Count - 1
        If k >= 0 Then
            If UltraGrid1.Rows(k).Cells("PtkDes").Value.ToString <> "" Then
                UltraGrid1.ActiveRow = UltraGrid1.Rows(k)
            ElseIf k > 0 Then
                UltraGrid1.ActiveRow = UltraGrid1.Rows(k - 1)
            End If
            UltraGrid1.Focus()
        Else
            ' Reached only when dt3 has no rows, so the grid is not touched or focused.
            dt3.Clear()
        End If
    End Sub

    Private Sub primerafamilia()
        ' Acts as if the first family button had been pressed, using its Tag and the text of LB0.
        selecfam(btnfam1.Tag, LB0.Text)
    End Sub
    Private Sub BtnCerrarSal()

        ' Returns the button panel to the first page of drink families and then selects the first
        ' one, so the product panel is filled again. CerrarHab runs the same steps.
        panelFamilia = "FAMILIA"
        IniImagenesFamilia()
        IniEtiquetasFamilia()
        Dim ds As DataSet = Familias("BEBIDA", 0, -1)

        imagenesbotones(ds.Tables(0), "T", 0)


        primerafamilia()

    End Sub

    Private Sub CerrarHab()


        panelFamilia = "FAMILIA"
        IniImagenesFamilia()
        IniEtiquetasFamilia()
        Dim ds As DataSet = Familias("BEBIDA", 0, -1)
        imagenesbotones(ds.Tables(0), "T", 0)
        primerafamilia()

    End Sub
    Private Sub BtnAbrirCajon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAbrirCajon.Click

        Try
            ' Errors from starting the script are reported inside aperturacajonraw itself. After
            ' the drawer call, focus goes back to the grid cell.
            Call aperturacajonraw()
            btnActivateCellwithCode_Click()

        Catch ex As Exception
            ' Disables and then re-enables, from a hidden window, the devices that devcon matches
            ' with the pattern *PNP05*, and then asks the user to try again.
            Shell("c:\devcon disable *PNP05*", AppWinStyle.Hide)
            Shell("c:\devcon enable *PNP05*", AppWinStyle.Hide)
            MsgBox("Se ha reiniciado la configuración del puerto. Vuelva a intentarlo")
        End Try
    End Sub

    Private Sub aperturacajonraw()
        Try
            ' Starts opencajon.vbs through Process with C:\ as its working directory. This method
            ' does not wait for the script to finish.
            Dim x As New Process
            x.StartInfo.WorkingDirectory = "C:\"
            x.StartInfo.FileName = "opencajon.vbs"
            x.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub AbrirCajon(ByVal p_puerto As Integer)

        Dim sp As New SerialPort
        Dim ds As New DsConfig()
        Dim puertoserie As String
        Dim Puertoterraza As String
        Dim Terraza As Integer
        Dim p_cajonPalas As String
        ds = Ws.GetConfig()
        ' Only the first configuration row is read. portcajon holds the serial port name.
        puertoserie = ds.Tables(0).Rows(0).Item("portcajon")
        Puertoterraza = ds.Tables(0).Rows(0).Item("Terraza")

        ' Each case from 0 to 5 picks a fixed character sequence to write. Any other value matches
        ' no case and leaves the sequence Nothing, so the Write call below throws.
        Select Case p_puerto
            Case 0
                p_cajonPalas = Chr(27) + Chr(112) + Chr(48) + Chr(55) + Chr(121)
            Case 1
                p_cajonPalas = Chr(27) + Chr(112) + Chr(0) + Chr(25) + Chr(150)
            Case 2
                p_cajonPalas = Chr(27) + Chr(112) + Chr(0) + Chr(64) + Chr(240)
            Case 3
                p_cajonPalas = Chr(27) + Chr(112) + Chr(0) + Chr(25) + Chr(250)
            Case 4
                p_cajonPalas = Chr(27) + Chr(112) + Chr(0) + Chr(100) + Chr(250)
            Case 5
                p_cajonPalas = Chr(27) + Chr(105)
        End Select

        Try
            sp.PortName = puertoserie
            ' The Finally block closes and disposes the port even if Open or Write fails, and the
            ' exception then goes back to the caller.
            sp.Close()
            sp.Open()
            sp.Write(p_cajonPalas)
        Finally
            sp.Close()
            sp.Dispose()
        End Try
    End Sub

    Private Sub AbrirCajonN(ByVal p_puerto As Integer)
        Dim sp As New SerialPort
        Dim ds As New DsConfig
        Dim puertoserie As String
        Dim p_cajonPalas As String
        ds = Ws.GetConfig()
        puertoserie = ds.Tables(0).Rows(0).Item("portcajon")
        ' Writes the case-0 sequence of AbrirCajon whatever p_puerto is, and opens the port
        ' without closing it first.
        p_cajonPalas = Chr(27) + Chr(112) + Chr(48) + Chr(55) + Chr(121)
        Try
            sp.PortName = puertoserie
            sp.Open()
            sp.Write(p_cajonPalas)
        Finally
            sp.Close()
            sp.Dispose()
        End Try
    End Sub
    Private Sub aperturacajon()

        Dim i As New Ayuda.Imprimir
        Dim Puertoterraza As String
        Dim data As DataSet
        data = Ws.GetConfig()


        If data.Tables(0).Rows.Count > 0 Then
            ' The drawer is opened only when the opencajon setting equals 1. The Terraza setting
            ' is converted to the Integer that selects the sequence in AbrirCajon, so it must be
            ' numeric.
            If data.Tables(0).Rows(0).Item("opencajon") = 1 Then
                Puertoterraza = data.Tables(0).Rows(0).Item("Terraza")
                AbrirCajon(Puertoterraza)
            End If
        End If
    End Sub
    Private Sub aperturacajonboton()
        Dim i As New Ayuda.Imprimir
        Dim p_cajonPalas As String
        Dim p_UsbImpresora As String
        Dim data As DataSet
        data = Ws.GetConfig()
        ' Sends the case-0 sequence through Ayuda.Imprimir.ImpcajonUSB to the printer named in the
        ' Impresora setting, not through a serial port.
        p_cajonPalas = Chr(27) + Chr(112) + Chr(48) + Chr(55) + Chr(121)

        p_UsbImpresora = data.Tables(0).Rows(0).Item("Impresora")

        i.ImpcajonUSB(p_cajonPalas, p_UsbImpresora)

    End Sub
    ''' <summary>
    ''' Turns a comma-terminated list of character codes into a string. For example, "65,66," fills
    ''' Matriz with "65" and "66" and returns Chr(65) &amp; Chr(66), which is "AB".
    ''' </summary>
    Private Function formatocadena(ByVal cad As String) As String
        Dim Lt As Integer
        Dim cadena As String
        Dim letra As Char
        Dim sTemp As String
        Dim iFor1 As Integer
        Dim nColumTemp As Integer
        Dim Main(3) As String
        Dim nColum As Integer
        Dim nFila As Integer
        Dim Matriz(10) As String
        Dim Contmat As Integer
        Dim jn As String


        For f As Integer = 0 To 9
            Matriz.SetValue("", f)
        Next

        Lt = cad.Length
        While nFila < Lt
            letra = cad.Substring(nFila, 1)
            ' A comma closes the current group. Only the first three characters gathered in Main
            ' are joined, and characters after the last comma are never converted.
            If letra = "," Then
                For nColumTemp = 0 To 2
                    sTemp = sTemp & Main.GetValue(nColumTemp)
                Next nColumTemp

                Matriz.SetValue(sTemp, Contmat)
                Contmat = Contmat + 1

                For f As Integer = 0 To 2
                    Main.SetValue("", f)
                Next

                nColum = 0
                sTemp = ""


            Else
                Main(nColum) = letra
                nColum = nColum + 1

            End If

            nFila = nFila + 1

        End While

        ' Only the first ten groups are read, and empty slots are skipped. With no commas at all,
        ' cadena stays Nothing.
        For ff As Integer = 0 To 9

            jn = CStr(Matriz.GetValue(ff))

            If jn <> "" Then

                cadena = cadena + Chr(CInt(jn))

            End If

        Next

        Return cadena

    End Function

    Private Sub BtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try

            ' Opens the free-item dialog only while the grid's template add-row reports itself as
            ' one.
            If UltraGrid1.Rows.TemplateAddRow.IsTemplateAddRow = True Then
                Dim ptv = New Frmvarios
                ptv.ShowDialog()
                If ptv.l_ok = True Then
                    ' A line is added only when both a concept and a price were entered. It is
                    ' added with code "00" and quantity 1, and CDbl parses the price using the
                    ' current culture.
                    If ptv.l_concepto <> "" And ptv.l_precio <> "" Then
                        llenarGrid("00", ptv.l_concepto, 1, CDbl(ptv.l_precio), ptv.l_iva)
                    End If
                    ' The row reset and the total refresh run whenever the dialog was confirmed,
                    ' even if no line was added.
                    IniFila()
                    CalculoTotalTicket()
                End If
                ptv.Dispose()
                btnActivateCellwithCode_Click()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UltraGrid1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        Dim cadcodpro As String
        Dim lin As Integer
        Dim dto As Double


        Try
            ' Column 2 holds the product code, so editing it looks the product up again and
            ' refills the whole row.
            If e.ColumnIndex = 2 Then

                If Not Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value Is Nothing Then
                    If Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString <> "" Then
                        cadcodpro = Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString
                        lin = Me.UltraGrid1.ActiveRow.Index
                        LineaProd(cadcodpro, lin)
                    End If


                End If
            End If

            If e.ColumnIndex = 3 Then

                If Not Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value Is Nothing Then
                    If Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString <> "" Then
                        lin = Me.UltraGrid1.ActiveRow.Index

                        ' An empty discount becomes 0 so that the arithmetic below does not fail.
                        ' Columns 3, 4 and 5 all recompute the line the same way.
                        If Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value.ToString = "" Then Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value = 0

                        ' The discount is a percentage of price times quantity. For example,
                        ' PtkPre 10, PtkCan 3 and PtkDto 10 give dto 3 and an Importe of 27.
                        dto = (Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value * Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value) * (Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value / 100)
                        Me.UltraGrid1.ActiveRow.Cells("Importe").Value = (Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value * Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value) - dto

                        CalculoTotalTicket()
                    End If

                End If
            End If

            If e.ColumnIndex = 5 Then

                If Not Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value Is Nothing Then
                    If Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString <> "" Then
                        lin = Me.UltraGrid1.ActiveRow.Index
                        If Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value.ToString = "" Then Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value = 0
                        dto = (Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value * Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value) * (Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value / 100)
                        Me.UltraGrid1.ActiveRow.Cells("Importe").Value = (Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value * Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value) - dto

                        CalculoTotalTicket()
                    End If

                End If
            End If

            If e.ColumnIndex = 4 Then

                If Not Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value Is Nothing Then
                    If Me.UltraGrid1.ActiveRow.Cells("PtkPro").Value.ToString <> "" Then
                        lin = Me.UltraGrid1.ActiveRow.Index

                        If Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value.ToString = "" Then Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value = 0

                        dto = (Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value * Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value) * (Me.UltraGrid1.ActiveRow.Cells("PtkDto").Value / 100)
                        Me.UltraGrid1.ActiveRow.Cells("Importe").Value = (Me.UltraGrid1.ActiveRow.Cells("PtkPre").Value * Me.UltraGrid1.ActiveRow.Cells("PtkCan").Value) - dto

                        CalculoTotalTicket()
                    End If

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub LineaProd(ByVal CodeP As String, ByVal Numf As Integer)

        Dim dt As New DataTable
        Dim codpro As String

        If CodeP <> "" Then
            ' The normalised code is written back into the row before the lookup, so the row shows
            ' it even when no product matches.
            CodeP = Ws.tratarcodigo(CodeP)
            Me.UltraGrid1.Rows(Numf).Cells("PtkPro").Value = CodeP
            ' Codes of up to 10 characters are looked up directly. Longer codes are first mapped
            ' through GetCodProducto, and the product is then looked up by the code it returns.
            If CodeP.Length <= 10 Then
                dt = C_datos.GetProducto(CodeP)

                If dt.Rows.Count > 0 Then
                    ProductoAgrid(Numf, CodeP, dt)

                Else
                    ' When nothing matches, the row is left selected and unfilled for the user to
                    ' correct.
                    Me.UltraGrid1.Rows(Numf).Selected = True

                End If
            Else
                codpro = C_datos.GetCodProducto(CodeP)
                dt = C_datos.GetProducto(codpro)
                If dt.Rows.Count > 0 Then
                    ProductoAgrid(Numf, codpro, dt)
                Else
                    Me.UltraGrid1.Rows(Numf).Selected = True
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Fills grid row i from the first row of p_dt. It stamps the current ticket and till numbers,
    ''' resets quantity to 1 and discount to 0, sets Importe to the price, and then recomputes the
    ''' ticket total.
    ''' </summary>
    Private Sub ProductoAgrid(ByVal i As Integer, ByVal p_CodPro As String, ByVal p_dt As DataTable)

        UltraGrid1.Rows(i).Cells("PtkPro").Value = p_CodPro
        UltraGrid1.Rows(i).Cells("PtkNum").Value = Me.TxtNumTicket.Text
        UltraGrid1.Rows(i).Cells("PtkCaj").Value = NumCajaActual
        UltraGrid1.Rows(i).Cells("PtkDes").Value = p_dt.Rows(0).Item("Despro")
        UltraGrid1.Rows(i).Cells("PtkPre").Value = p_dt.Rows(0).Item("PrePro")
        UltraGrid1.Rows(i).Cells("PtkCan").Value = 1
        UltraGrid1.Rows(i).Cells("PtkDto").Value = 0
        UltraGrid1.Rows(i).Cells("PtkIva").Value = p_dt.Rows(0).Item("IvaPro")
        UltraGrid1.Rows(i).Cells("Importe").Value = 1 * UltraGrid1.Rows(i).Cells("PtkPre").Value

        CalculoTotalTicket()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ds As DataSet

        Dim terraza As Double
        Try
            If Not Me.UltraGrid1.ActiveRow Is Nothing Then
                If Not UltraGrid1.Rows(0).Cells("PtkPro").Value Is Nothing Then
                    ds = Ws.GetConfig()
                    ' The Terraza value is read only when the configuration has exactly one row. A
                    ' value of 0 or less does nothing.
                    If ds.Tables(0).Rows.Count = 1 Then
                        terraza = ds.Tables(0).Rows(0).Item("Terraza")
                        If terraza > 0 Then
                            TipoProTerraza("T", terraza)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub agrid(ByVal codpro As String)
        Dim Desc As String
        Dim ds As DataSet
        Dim dt As New DataTable
        dt = C_datos.GetProducto(codpro)
        ' dt.Rows(0) is read without a row check, so codpro must exist as a product.
        Desc = dt.Rows(0).Item("Fampro").ToString

        ' A product of the Tickets family adds one line per row returned by Ws.GetProductoTP,
        ' through llenarGridTP.
        If Desc = "Tickets" Then
            Dim x As Integer
            ds = Ws.GetProductoTP(codpro)
            For x = 0 To ds.Tables(0).Rows.Count - 1

                Me.llenarGridTP(ds.Tables(0).Rows(x).Item("Codpro").ToString, ds.Tables(0).Rows(x).Item("Despro").ToString, 1, CDbl(ds.Tables(0).Rows(x).Item("Prepro")), CInt(ds.Tables(0).Rows(x).Item("Ivapro")))

            Next
        Else
            ' g_plato 0 uses the normal price. Products whose family is VINOS BOTELLAS, compared
            ' in upper case, get a "(B)" prefix.
            If g_plato = 0 Then
                Dim nombre_plato As String
                Dim mensaje_inicio As String

                If dt.Rows(0).Item("FamPro").ToString.ToUpper = "VINOS BOTELLAS" Then
                    mensaje_inicio = "(B)"
                    nombre_plato = mensaje_inicio + dt.Rows(0).Item("Despro").ToString
                Else
                    nombre_plato = dt.Rows(0).Item("Despro").ToString
                End If

                Me.llenarGrid(codpro, nombre_plato, 1, CDbl(dt.Rows(0).Item("Prepro")), CInt(dt.Rows(0).Item("Ivapro")))
            End If


            If g_plato = 1 Then
                Dim nombre_plato_racion As String
                Dim mensaje_inicio As String
                mensaje_inicio = "(R)"
                nombre_plato_racion = mensaje_inicio + dt.Rows(0).Item("Despro").ToString


                Me.llenarGrid(codpro, nombre_plato_racion, 1, CDbl(dt.Rows(0).Item("PreRac")), CInt(dt.Rows(0).Item("Ivapro")))
            End If
            ' g_plato 2 reads the line's name, price and VAT from C_datos.GetProductoN, called
            ' with the code and the family.
            If g_plato = 2 Then
                Dim nombre_plato_novino As String
                Dim mensaje_inicio As String
                mensaje_inicio = "(NP)"
                Dim dto As New DataTable
                dto = C_datos.GetProductoN(codpro, Desc)
                nombre_plato_novino = mensaje_inicio + dto.Rows(0).Item("Despro").ToString
                Me.llenarGrid(codpro, nombre_plato_novino, 1, CDbl(dto.Rows(0).Item("Prepro")), CInt(dto.Rows(0).Item("Ivapro")))
            End If
            ' g_botella is checked apart from g_plato, so when it is 1 an extra "(MR)" line priced
            ' from PreMed is added on top of any line already added for g_plato.
            If g_botella = 1 Then
                Dim nombre_plato_racion As String
                Dim mensaje_inicio As String
                mensaje_inicio = "(MR)"
                nombre_plato_racion = mensaje_inicio + dt.Rows(0).Item("Despro").ToString


                Me.llenarGrid(codpro, nombre_plato_racion, 1, CDbl(dt.Rows(0).Item("PreMed")), CInt(dt.Rows(0).Item("Ivapro")))
            End If

        End If


        Me.CalculoTotalTicket2()


    End Sub
    Private Sub mostrarhojaproductos(ByVal fam As String, ByVal hoja As String, ByVal direccion As Integer)
        ' Direction 1 pages forward and -1 pages back. Any other value leaves the product panel
        ' unchanged.
        Select Case direccion
            Case 1
                ProductosFamilia(fam, hoja)
            Case -1
                ProductosFamilia2(fam, hoja)
        End Select
    End Sub
    Private Sub mostrarhojafamilia(ByVal hoja As Integer, ByVal direccion As Integer)
        Dim ds As DataSet
        ' g_plato 0 shows drink families, and 1 or 2 show menu families. Any other value leaves ds
        ' as Nothing, and the row count check below then throws.
        Select Case g_plato
            Case 0
                ds = Familias("BEBIDA", hoja, direccion)
            Case 1
                ds = Familias("CARTA", hoja, direccion)
            Case 2
                ds = Familias("CARTA", hoja, direccion)
        End Select

        ' An empty page leaves the current buttons as they are. Otherwise the family buttons are
        ' redrawn, the product panel is cleared, and the first family is selected.
        If ds.Tables(0).Rows.Count > 0 Then

            IniImagenesFamilia()
            IniEtiquetasFamilia()
            imagenesbotones(ds.Tables(0), "F", 2)
            IniImagenesProductosFamilia()
            IniEtiquetasProductosFamilia()
            selecfam(btnfam1.Tag, LB0.Text)
        End If

    End Sub
    Private Sub mostrarhojasalon(ByVal hoja As Integer)
        ' Switches the panel to rooms, redraws the buttons for page hoja from salones, and clears
        ' the product buttons, their images and their tags.
        panelFamilia = "SALON"
        IniImagenesFamilia()
        IniEtiquetasFamilia()
        Dim ds As DataSet
        ds = salones(hoja)
        imagenesbotones(ds.Tables(0), "S", 2)
        IniImagenesProductosFamilia()
        IniEtiquetasProductosFamilia()
        Me.limpiarimagenes()
    End Sub
    Private Sub limpiarimagenes()
        Dim objControl As System.Windows.Forms.Control
        Dim nom As String
        For Each objControl In Me.TableLayoutPanel2.Controls
            nom = objControl.Name
            ' Every control in TableLayoutPanel2 needs a name of at least three characters, and
            ' each control named Btn... must expose Image and Tag properties, because these are
            ' set through reflection.
            If nom.Substring(0, 3) = "Btn" Then

                objControl.GetType().GetProperty("Image").SetValue(objControl, Nothing, Nothing)
                objControl.GetType().GetProperty("Tag").SetValue(objControl, "", Nothing)

            End If
        Next
    End Sub
    Private Sub mostrarhojaHab(ByVal hoja As Integer)
        ' Same steps as mostrarhojasalon, but for the BARRA panel, using habitaciones and the tag
        ' "B".
        panelFamilia = "BARRA"

        IniImagenesFamilia()
        IniEtiquetasFamilia()
        Dim ds As DataSet
        ds = habitaciones(hoja)
        imagenesbotones(ds.Tables(0), "B", 2)
        IniImagenesProductosFamilia()
        IniEtiquetasProductosFamilia()
        Me.limpiarimagenes()
    End Sub

    Private Sub flechasigprod(ByVal fam As String, ByVal hojaact As String)
        mostrarhojaproductos(fam, hojaact, 1)

    End Sub
    Private Sub flechaantprod(ByVal fam As String, ByVal hojaact As String)
        mostrarhojaproductos(fam, hojaact, -1)

    End Sub
    Private Sub flechasig(ByVal hojaactual As Integer, ByVal tipovista As String, ByVal direccion As Integer)

        IniImagenesFamilia()
        IniEtiquetasFamilia()

        ' Only the "T" view passes the direction on. The "S" and "B" views redraw page hojaactual
        ' as given.
        Select Case tipovista
            Case "T"
                mostrarhojafamilia(hojaactual, direccion)
            Case "S"
                mostrarhojasalon(hojaactual)
            Case "B"
                mostrarhojaHab(hojaactual)

        End Select
        ' FamiliaMostrada records the label of the first family button after the redraw.
        FamiliaMostrada = LB0.Text
    End Sub
    Private Sub flechaant(ByVal hojaactual As Integer, ByVal tipovista As String, ByVal direccion As Integer)
        Try

            Select Case tipovista
                Case "T"
                    ' For families, the previous page is requested as hojaactual - 1. The "S" and
                    ' "B" views do not adjust the page.
                    mostrarhojafamilia(hojaactual - 1, direccion)
                Case "S"
                    mostrarhojasalon(hojaactual)
                Case "B"
                    mostrarhojaHab(hojaactual)
            End Select

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the offset of the first product of page indiceHoja, at 13 products per page. It also
    ''' clamps indiceHoja into the range 1 to HojasFam as a side effect.
    ''' </summary>
    Private Function Obtproductohoja() As Integer

        ' An inner page uses 13 * (page - 1). For example, indiceHoja 3 with HojasFam 5 gives an
        ' offset of 26.
        If indiceHoja > 0 And indiceHoja < HojasFam Then
            Obtproductohoja = 13 * (indiceHoja - 1)
        End If
        ' A page of 0 or below is treated as the first page.
        If indiceHoja <= 0 Then
            Obtproductohoja = 0
            indiceHoja = 1

        End If

        ' This check runs last and can override the one above. With HojasFam 5 and indiceHoja 7,
        ' the offset is 52 and the index becomes 5. With HojasFam 1, an index of 0 ends at offset
        ' 0 and index 1.
        If indiceHoja >= HojasFam Then
            Obtproductohoja = 13 * (HojasFam - 1)
            indiceHoja = HojasFam
        End If

    End Function
End Class
