' Prints sale receipts, account-payment receipts and cash-close summaries, reading configuration,
' company, client and ticket-line data from Ws and Cdatos. Output takes one of four routes. Serial
' ports COM1 to COM4 get text lines written through a SerialPort. Other ports in ImprimirTicket
' get a text file that is sent with the print shell command. A "USB" port goes through libticket.
' The remaining methods queue styled rows in dsD with addcadena, and PrintTicket renders them
' through print_PrintPage. The DsConfig field is reloaded by the ticket and cash methods, and
' CORTARTICKET and PrintDocument1_PrintPage read it without reloading it, so one of those methods
' must run first. The dsD buffer is filled by addcadena and emptied by PrintTicket, so rows must
' be queued before each PrintTicket call.
Imports System
Imports System.IO 'Libreria Para trabajar con Ficheros
Imports System.Text
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms


''' <summary>
''' Holds the data-access objects and the two print buffers that the printing methods share: dsD for
''' styled rows and nomfile for a text file.
''' </summary>
Public Class Imprimir

    ''' <summary>
    ''' Single service instance used by every method that needs configuration, company, client or
    ''' ticket data.
    ''' </summary>
    Dim Ws As New ClassDatos.Service
    ''' <summary>
    ''' Refilled on each ticket print; its "productosticket" table is what dtpt points at.
    ''' </summary>
    Dim DsPt As ClassDatos.DsControlTickets
    ''' <summary>
    ''' Per-VAT-rate rows for the current ticket, read only by ImprimirTicketTinUSB for the tax
    ''' breakdown.
    ''' </summary>
    Dim DsIva As ClassDatos.DsProductosTicket
    ''' <summary>
    ''' Ticket lines of the ticket currently being printed, each with PtkDes, PtkCan, PtkPre and
    ''' PtkDto (and PtkIva in ImprimirTicketTinUSB).
    ''' </summary>
    Dim dtpt As DataTable
    Dim Cdatos As New Ayuda.Datos
    ''' <summary>
    ''' Starts as an empty typed dataset and is replaced by Ws.GetConfig in the ticket and cash
    ''' methods; CORTARTICKET and PrintDocument1_PrintPage read row 0 of it directly, which throws
    ''' if no earlier call loaded it.
    ''' </summary>
    Dim DsConfig As New ClassDatos.DsConfig
    ''' <summary>
    ''' Path of the text file that PrintDocument1_PrintPage reads; it must be set before impfile is
    ''' called.
    ''' </summary>
    Public nomfile As String
    ''' <summary>
    ''' Declared WithEvents so that PrintDocument1_PrintPage, through its Handles clause, draws
    ''' every page that impfile starts.
    ''' </summary>
    Friend WithEvents pd As New PrintDocument()
    ''' <summary>
    ''' Caps the lines per page at numl * 2 + 5; with numl never assigned here it stays 0, giving 5
    ''' lines.
    ''' </summary>
    Private numl As Single
    Private printFont As Font
    Private streamToPrint As StreamReader
    ''' <summary>
    ''' Row buffer with columns cad, pos, fuente, size and estilo; addcadena appends to it,
    ''' print_PrintPage draws it and PrintTicket clears it.
    ''' </summary>
    Dim dsD As New ClassDatos.DsDatosIMp
    Dim DrF As ClassDatos.DsDatosIMp.datosRow

    ''' <summary>
    ''' Turns a comma-terminated list of decimal codes into text. Characters are collected into cadl
    ''' until a comma, joined into dato and stored in the next cade2 slot. Each non-empty slot then
    ''' goes through Chr. For example "72,105," gives "Hi", while "72,105" gives only "H" because a
    ''' group without a closing comma is never stored.
    ''' </summary>
    Private Function formatocadena(ByVal cad As String) As String
        Dim dato As String
        Dim cade, cadl(3), cade2(10) As String
        Dim letra As Char
        Dim j, h, t, i, f, p, l As Integer

        ' Blank slots are skipped by the <> "" test below, so slots not filled by a group add
        ' nothing to the result.
        For i = 0 To 9
            cade2.SetValue("", i)
        Next i
        p = cad.Length
        While j < p
            letra = cad.Substring(j, 1)
            ' Only the first three characters of a group are joined; a group longer than four
            ' characters runs past cadl and throws IndexOutOfRangeException.
            If letra = "," Then
                For f = 0 To 2
                    dato = dato & cadl.GetValue(f)
                Next
                cade2.SetValue(dato, t)
                t += 1
                For l = 0 To 2
                    cadl.SetValue("", l)
                Next
                h = 0
                dato = ""
            Else
                cadl(h) = letra
                h += 1
            End If
            j = j + 1
        End While
        For i = 0 To 9
            dato = cade2.GetValue(i)
            If dato <> "" Then
                ' The code text is converted to Integer implicitly, so a non-numeric group throws
                ' InvalidCastException.
                cade = cade & Chr(dato)
            End If
        Next
        Return cade
    End Function
    ''' <summary>
    ''' Reads the port from a fresh configuration and, for COM1 to COM4 only, opens it at a fixed
    ''' 19200 baud and writes one line; any other port value does nothing.
    ''' </summary>
    Public Sub impcajon()

        Dim Separador1 As String
        Dim dt As DataSet
        dt = Ws.GetConfig()
        Separador1 = ""
        Dim PrinterPort As New System.IO.Ports.SerialPort
        Dim puerto As String = dt.Tables(0).Rows(0)("puerto")
        If puerto.ToUpper = "COM1" Or puerto.ToUpper = "COM2" Or puerto.ToUpper = "COM3" Or puerto.ToUpper = "COM4" Then
            PrinterPort.PortName = puerto
            PrinterPort.BaudRate = 19200
            PrinterPort.Open()
            Try
                ' Separador1 is always "" here, so the fixed escape sequence in the Else branch is
                ' what gets sent.
                If Not Separador1 = "" Then
                    PrinterPort.WriteLine(Separador1)
                Else
                    PrinterPort.WriteLine(ChrW(27) & "p" & ChrW(0) & "d" & Chr(250))
                End If
            Catch ex As Exception
                ' A failed write is swallowed after closing the port, so callers see no error.
                PrinterPort.Close()
            End Try
            PrinterPort.Close()
        End If

    End Sub
    Public Sub impcajon2()
        ' Sends the same escape sequence through cmd echo redirected to com1, whatever port the
        ' configuration names; Shell starts the process hidden and returns without waiting.
        Shell("cmd.exe /c  echo " & ChrW(27) & "p" & ChrW(0) & "d" & Chr(250) & " > " & "com1", AppWinStyle.Hide)
    End Sub
    ''' <summary>
    ''' Writes a short escape sequence at 19200 baud to the configured COM port, taking the port
    ''' from the DsConfig field rather than reloading it, so a ticket or cash method must have run
    ''' first.
    ''' </summary>
    Public Sub CORTARTICKET()
        Dim PrinterPort As New System.IO.Ports.SerialPort
        Dim puerto As String = DsConfig.Tables(0).Rows(0)("puerto")

        If puerto.ToUpper = "COM1" Or puerto.ToUpper = "COM2" Or puerto.ToUpper = "COM3" Or puerto.ToUpper = "COM4" Then
            PrinterPort.PortName = puerto
            PrinterPort.BaudRate = 19200
            PrinterPort.Open()
            Try
                PrinterPort.WriteLine(ChrW(27) & "m")

            Catch ex As Exception
                PrinterPort.Close()

            End Try
            PrinterPort.Close()
        End If
    End Sub
    Public Sub CORTARTICKET2()
        Shell("cmd.exe /c  echo " & ChrW(27) & "m" & " > " & "com1", AppWinStyle.Hide)
    End Sub
    ''' <summary>
    ''' Encodes the text as UTF-8, writes each byte to the console as [n] and decodes the same bytes
    ''' back, so ordinary text comes back unchanged and the console trace is the visible effect.
    ''' </summary>
    Public Function StringAsUtf8Bytes(ByVal strData As String) As String
        Dim myUTF8Encoding As New System.Text.UTF8Encoding
        Dim myString As String
        myString = strData
        Dim myBytes As [Byte]() = myUTF8Encoding.GetBytes(myString)
        Dim myByte As [Byte]
        For Each myByte In myBytes
            Console.Write("[{0}]", myByte)
        Next myByte
        Dim resultString As String
        resultString = myUTF8Encoding.GetString(myBytes)
        Return (resultString)

    End Function

    ''' <summary>
    ''' Prints copies of a sale receipt. It loads configuration, company data, ticket lines, the
    ''' client name and the table data, then chooses by port. On COM1 to COM4 every copy is written
    ''' straight to the serial port. Any other port writes one copy to c:\ticket.txt and sends it
    ''' with the print command to com1, ignoring copias.
    ''' </summary>
    Public Sub ImprimirTicket(ByVal p_Numticket As Integer, ByVal p_FechaTicket As DateTime, ByVal p_Numcaja As Integer, ByVal p_Entrega As Decimal, ByVal copias As Integer, ByVal cliente As Integer, ByVal NContable As Integer, ByVal Nmesa As String)
        Dim totticket As Decimal
        'Confeccion del Ticket
        Dim separador100 As String = "          "
        ' Total line width: the item row is 16 description + 1 space + 5 quantity + 1 + 6 price +
        ' 1 + 7 amount = 37 characters, matching the dashed rules.
        Dim espacios As Integer = 37
        Dim separador1 As String = " "
        Dim Articulo As String
        Dim codp, codc, nif, nombre, dir, loc, CP, Prov As String
        Dim dat As DataSet
        Dim dat1 As DataSet
        Dim dat2 As DataSet
        Dim comen As String
        Dim Total, totimp As Decimal
        Dim Sep, IV As String
        Dim Importe, Descuento As String
        Dim cadock As Integer
        ' Width of the description column; longer names are cut and shorter ones padded with
        ' spaces.
        Dim lonsep As Integer = 16
        Dim part1 As String
        part1 = ""
        Dim lonsep2 As Integer = 5
        Dim l, i As Integer
        Dim partc1 As String
        Dim part2 As String = ""
        Dim lontotc As Integer = 6
        Dim part1c3 As String = ""
        Dim lonsepc3 As Integer = 7
        Dim PrinterPort As New System.IO.Ports.SerialPort
        Dim sep3 As String = ""
        Dim nomc As String = ""
        Dim mesa As String = ""
        'Inicializaciones
        comen = ""
        ' Format pattern with two decimals and at least one integer digit, e.g. 3.5 gives "3.50"
        ' and 0 gives "0.00"; the decimal separator follows the current culture.
        codp = "###0.00"
        codc = ""
        Dim c As String

        ' Reloading here also leaves DsConfig ready for a later CORTARTICKET or
        ' PrintDocument1_PrintPage call.
        DsConfig = Ws.GetConfig

        dat = New DataSet
        dat = Ws.GetEmpresa
        ' Any exception from the ticket-line lookup is reported as duplicate products, and the
        ' method returns without printing anything.
        Try
            DsPt = Cdatos.GetProdTicket(p_Numcaja, p_Numticket)
        Catch ex As Exception
            MsgBox("Hay productos duplicados. Se ha registrado la venta pero no se puede imprimir el ticket")
            Return

        End Try

        dtpt = DsPt.Tables("productosticket")

        dat1 = New DataSet
        ' The client name is used only when exactly one row comes back; a failed lookup shows a
        ' message, and printing continues with an empty name.
        Try
            dat1 = Ws.GetNomClienteCode(cliente)
            If dat1.Tables(0).Rows.Count = 1 Then
                nomc = dat1.Tables(0).Rows(0)("clinom")
            End If


        Catch ex As Exception
            MsgBox("No se ha encontrado el cliente")
        End Try

        ' Row 0 of the configuration supplies the port name, the VAT text shown in the total label
        ' and, from stockminimo, the baud rate used below.
        Dim puerto As String = DsConfig.Tables(0).Rows(0)("puerto")
        IV = DsConfig.Tables(0).Rows(0)("IVA")
        cadock = DsConfig.Tables(0).Rows(0)("stockminimo")


        ' Row 0 of the company table fills the header; Telefono goes into CP, and logo goes into
        ' codc, which only the file branch prints.
        nombre = dat.Tables("empresa").Rows(0).Item("Nombre")
        dir = dat.Tables("empresa").Rows(0).Item("Direccion")
        loc = dat.Tables("empresa").Rows(0).Item("Localidad")
        nif = dat.Tables("empresa").Rows(0).Item("Cif")
        Prov = dat.Tables("empresa").Rows(0).Item("Provincia")
        CP = dat.Tables("empresa").Rows(0).Item("Telefono")
        codc = dat.Tables("empresa").Rows(0).Item("logo")

        dat2 = New DataSet
        ' A failed table lookup only shows a message; mesa and comen keep "" and printing goes on.
        Try
            dat2 = Ws.GetcomensalesTicket(p_Numcaja, p_Numticket)
            If dat2.Tables(0).Rows.Count = 1 Then
                mesa = dat2.Tables(0).Rows(0)("mesa")
                comen = dat2.Tables(0).Rows(0)("comensales")
            End If


        Catch ex As Exception
            MsgBox("No se ha encontrado el ticket")
        End Try
        ' Only these four names, compared case-insensitively, use the serial path; every other
        ' value, including an empty one, falls to the file branch.
        If puerto.ToUpper = "COM1" Or puerto.ToUpper = "COM2" Or puerto.ToUpper = "COM3" Or puerto.ToUpper = "COM4" Then
            PrinterPort.PortName = puerto
            PrinterPort.BaudRate = cadock
            PrinterPort.Close()
            PrinterPort.Open()
            ' Finally closes the port even if a write throws, and the exception then reaches the
            ' caller.
            Try
            For i = 1 To copias
                ' Totals are reset per copy, so each copy sums its own lines instead of adding to
                ' the previous copy's total.
                totticket = 0
                Total = 0
                PrinterPort.WriteLine(nombre)
                PrinterPort.WriteLine(dir)
                PrinterPort.WriteLine(loc & " - " & Prov)
                PrinterPort.WriteLine("CIF: " & nif)
                PrinterPort.WriteLine("Tfno: " & CP)
                PrinterPort.WriteLine(" ")
                PrinterPort.WriteLine("Fecha: " & p_FechaTicket.Date & "   Hora: " & p_FechaTicket.ToLongTimeString())
                PrinterPort.WriteLine("N Caja: " & p_Numcaja & "    N Ticket: " & p_Numticket)
                PrinterPort.WriteLine("Cliente: " & nomc)
                PrinterPort.WriteLine("-------------------------------------")
                PrinterPort.WriteLine("Articulo" & separador100 & "Cant" & separador1 & "Precio" & separador1 & "Importe")
                PrinterPort.WriteLine("----------------- ---- ------ -------")
                For j As Integer = 0 To dtpt.Rows.Count - 1
                    Articulo = dtpt.Rows(j).Item("PtkDes")
                    ' Example: "Agua" becomes "Agua" plus 12 spaces, and a 20-character name keeps
                    ' only its first 16 characters.
                    If Articulo.Length <= lonsep Then
                        For l = Articulo.Length + 1 To lonsep
                            Articulo = Articulo + " "
                        Next
                    Else
                        Articulo = Articulo.Substring(0, 16)
                    End If
                    Articulo = Articulo + " "
                    ' Quantity is right-aligned to 5 by prepending spaces, so "2" becomes four
                    ' spaces and "2"; longer quantities are not cut and push the row wider.
                    partc1 = dtpt.Rows(j).Item("PtkCan")
                    For l = partc1.Length + 1 To lonsep2
                        part1 = part1 + " "
                    Next
                    partc1 = part1 + partc1

                    ' Unit price is formatted with two decimals and right-aligned to 6, e.g. 3.5
                    ' becomes "  3.50".
                    Importe = Format(CDec(dtpt.Rows(j).Item("PtkPre")), codp)
                    For l = Importe.Length + 1 To lontotc
                        part2 = part2 + " "
                    Next
                    Importe = part2 + Importe

                    ' Line amount is quantity × price minus the discount percentage. Example: 2 ×
                    ' 3.50 with PtkDto 10 gives Total 7.00, totimp 0.70 and Sep "6.30", padded to
                    ' "   6.30".
                    Descuento = Format(dtpt.Rows(j).Item("PtkDto"), codp)
                    Total = dtpt.Rows(j).Item("PtkCan") * dtpt.Rows(j).Item("PtkPre")
                    totimp = CDec(Total) * (CDec(Descuento) / 100)
                    Sep = Format(Total - totimp, codp)
                    For l = Sep.Length + 1 To lonsepc3
                        part1c3 = part1c3 + " "
                    Next
                    Sep = part1c3 + Sep
                    'Vaciar Variables 
                    part1 = ""
                    part2 = ""
                    part1c3 = ""
                    c = Articulo & partc1 & separador1 & Importe & separador1 & Sep
                    ' The running total adds the rounded text of each line, parsed back with CDec,
                    ' so the printed total equals the sum of the printed amounts.
                    totticket = totticket + CDec(Sep)

                    PrinterPort.WriteLine(c)

                Next j
                PrinterPort.WriteLine("-------------------------------------")
                sep3 = ""
                ' The label and amount are right-aligned to 37. Example with IVA "10" and a total
                ' of "12.60": the label is 25 characters, the loop runs from 6 to 12 and adds 7
                ' spaces, and 7 + 25 + 5 = 37.
                c = "Total(" & IV & "% IVA incluido): "
                For l = Format(totticket, codp).Length + 1 To espacios - c.Length
                    sep3 = sep3 + " "
                Next
                sep3 = sep3 + c
                PrinterPort.WriteLine(sep3 & Format(totticket, codp))
                ' Delivered and change lines print only for a positive delivery; when the delivery
                ' is below the total, the change is negative and prints with a minus sign.
                If p_Entrega > 0 Then
                    sep3 = ""
                    For l = Format(p_Entrega, codp).Length + 1 To espacios - "Entrega: ".Length
                        sep3 = sep3 + " "
                    Next
                    sep3 = sep3 + "Entrega: "
                    PrinterPort.WriteLine(sep3 & Format(p_Entrega, codp))
                    sep3 = ""
                    Dim devuelto As Decimal = p_Entrega - totticket
                    For l = Format(devuelto, codp).Length + 1 To espacios - "Devuelto: ".Length
                        sep3 = sep3 + " "
                    Next
                    sep3 = sep3 + "Devuelto: "
                    PrinterPort.WriteLine(sep3 & Format(devuelto, codp))
                End If
                PrinterPort.WriteLine("")
                PrinterPort.WriteLine("Gracias por su visita")
                ' A fixed escape sequence closes each copy, so every copy ends the same way.
                PrinterPort.WriteLine(ChrW(27) & "d" & ChrW(6))
            Next
            Finally
                'directamente a la impresora 
                PrinterPort.Close()
            End Try
        Else
            ' The file route writes a single copy, lowercases the item rows and always prints the
            ' delivery and change lines. With no delivery it shows the total as delivered and 0.00
            ' as change. StreamWriter with only a path replaces any earlier file.
            Dim NombreArchivo As String = "c:\ticket.txt"
            Dim objEscritor As New System.IO.StreamWriter(NombreArchivo)
            ' The company logo field is written as plain text on the first line of the file.
            objEscritor.WriteLine(codc)
            objEscritor.WriteLine(nombre)
            objEscritor.WriteLine(dir)
            objEscritor.WriteLine(loc & " - " & Prov)
            objEscritor.WriteLine("CIF: " & nif)
            objEscritor.WriteLine("Tfno: " & CP)
            objEscritor.WriteLine("Fecha: " & p_FechaTicket.Date & "   Hora: " & p_FechaTicket.ToLongTimeString())
            objEscritor.WriteLine("N Caja: " & p_Numcaja & "    N Ticket: " & p_Numticket)
            objEscritor.WriteLine("Cliente: " & nomc)
            objEscritor.WriteLine("-------------------------------------")
            objEscritor.WriteLine("Articulo" & separador100 & "Cant" & separador1 & "Precio" & separador1 & "Importe")
            objEscritor.WriteLine("----------------- ---- ------ -------")
            For j As Integer = 0 To dtpt.Rows.Count - 1
                Articulo = dtpt.Rows(j).Item("PtkDes")
                If Articulo.Length <= lonsep Then
                    For l = Articulo.Length + 1 To lonsep
                        Articulo = Articulo + " "
                    Next
                Else
                    Articulo = Articulo.Substring(0, 16)
                End If
                Articulo = Articulo + " "
                partc1 = dtpt.Rows(j).Item("PtkCan")
                For l = partc1.Length + 1 To lonsep2
                    part1 = part1 + " "
                Next
                partc1 = part1 + partc1

                Importe = Format(CDec(dtpt.Rows(j).Item("PtkPre")), codp)
                For l = Importe.Length + 1 To lontotc
                    part2 = part2 + " "
                Next
                Importe = part2 + Importe

                Descuento = Format(dtpt.Rows(j).Item("PtkDto"), codp)
                Total = dtpt.Rows(j).Item("PtkCan") * dtpt.Rows(j).Item("PtkPre")
                totimp = CDec(Total) * (CDec(Descuento) / 100)
                Sep = Format(Total - totimp, codp)
                For l = Sep.Length + 1 To lonsepc3
                    part1c3 = part1c3 + " "
                Next
                Sep = part1c3 + Sep
                'Vaciar Variables 
                part1 = ""
                part2 = ""
                part1c3 = ""
                c = Articulo & partc1 & separador1 & Importe & separador1 & Sep
                totticket = totticket + CDec(Sep)
                objEscritor.WriteLine(c.ToLower)

            Next j
            ' ChrW(13) is appended before WriteLine adds its own line break, so this line ends
            ' with an extra carriage return.
            objEscritor.WriteLine("-------------------------------------" & ChrW(13))
            Dim sep30 As String = ""
            Dim c0 As String = "Total(" & IV & "% IVA incluido): "


            For l = Format(totticket, codp).Length + 1 To espacios - c0.Length
                sep30 = sep30 + " "
            Next
            sep30 = sep30 + c0
            objEscritor.WriteLine(sep30 & Format(totticket, codp))
            sep30 = ""

            ' The padding here is sized on p_Entrega even when the total is printed instead, so
            ' the two can differ in alignment.
            For l = Format(p_Entrega, codp).Length + 1 To espacios - "Entrega: ".Length
                sep30 = sep30 + " "
            Next
            sep30 = sep30 + "Entrega: "
            If p_Entrega > 0 Then
                objEscritor.WriteLine(sep30 & Format(p_Entrega, codp))
            Else
                objEscritor.WriteLine(sep30 & Format(totticket, codp))
            End If
            sep30 = ""
            ' When no delivery is given, this negative value is computed but the branch below
            ' prints 0.00 instead.
            Dim devuelto1 As Decimal = p_Entrega - totticket
            For l = Format(devuelto1, codp).Length + 1 To espacios - "Devuelto: ".Length
                sep30 = sep30 + " "
            Next
            sep30 = sep30 + "Devuelto: "
            If p_Entrega > 0 Then
                objEscritor.WriteLine(sep30 & Format(devuelto1, codp))
            Else
                objEscritor.WriteLine(sep30 & Format(0, codp))
            End If

            objEscritor.WriteLine(Chr(13))
            objEscritor.WriteLine("Gracias por su visita")
            objEscritor.Flush()
            objEscritor.Close()
            ' The print command always targets com1, and Shell returns at once without waiting for
            ' printing to finish.
            Shell("print /d:com1 c:\ticket.txt", AppWinStyle.Hide)

        End If

    End Sub
    ''' <summary>
    ''' Writes the cash-close figures as plain lines to COM1 to COM4, one copy with no closing
    ''' escape sequence; other port values print nothing.
    ''' </summary>
    Public Sub ImprimirDatosCaja2(ByVal txtNumCaja As String, ByVal TxtFechaCaja As String, ByVal TxtImporteCaja As String, ByVal TxtImporteTar As String, ByVal TxtImportePC As String, ByVal TxtCambio As String, ByVal TxtSalida As String, ByVal TxtTotal As String, ByVal TxtNewTotal As String)
        'Imprime los datos de la caja cerrada
        Dim PrinterPort As New System.IO.Ports.SerialPort
        Dim codp As String = "###0.00"
        Dim mesa As String
        mesa = ""
        ' The configuration is reloaded; the company name comes from its Empresa column rather
        ' than from the company table used for receipts.
        DsConfig = Ws.GetConfig

        Dim puerto As String = DsConfig.Tables(0).Rows(0)("puerto")
        ' As in the receipt methods, the stockminimo column serves as the serial baud rate.
        Dim cadock As Integer = DsConfig.Tables(0).Rows(0)("stockminimo")
        Dim nombre As String
        nombre = DsConfig.Tables(0).Rows(0)("Empresa")
        If puerto.ToUpper = "COM1" Or puerto.ToUpper = "COM2" Or puerto.ToUpper = "COM3" Or puerto.ToUpper = "COM4" Then
            PrinterPort.PortName = puerto
            PrinterPort.BaudRate = cadock
            PrinterPort.Open()
            ' Finally closes the port if a write throws; the exception still reaches the caller.
            Try
            PrinterPort.WriteLine(nombre) 'nombre de la empresa
            PrinterPort.WriteLine("CAJA Nº: " & txtNumCaja)
            PrinterPort.WriteLine("FECHA: " & TxtFechaCaja)
            PrinterPort.WriteLine("CAMBIO INICIAL: " & TxtCambio)
            PrinterPort.WriteLine("IMPORTE EFECTIVO: " & TxtImporteCaja)
            PrinterPort.WriteLine("IMPORTE TARJETA: " & TxtImporteTar)
            PrinterPort.WriteLine("IMPORTE APLAZADO: " & TxtImportePC)
            PrinterPort.WriteLine("SALIDA EFECTIVO: " & TxtSalida)
            PrinterPort.WriteLine("IMPORTE CAJA: " & TxtTotal)
            PrinterPort.WriteLine("IMPORTE TOTAL: " & TxtNewTotal)
            Finally
                PrinterPort.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds the cash-close summary as rows in dsD and prints them on the printer named in the
    ''' configuration's Impresora column. Every row is queued as Lucida Console size 10, style 0 and
    ''' position 0.
    ''' </summary>
    Public Sub ImprimirDatosCaja(ByVal txtNumCaja As String, ByVal TxtFechaCaja As String, ByVal TxtImporteCaja As String, ByVal TxtImporteTar As String, ByVal TxtImportePC As String, ByVal TxtCambio As String, ByVal TxtSalida As String, ByVal TxtTotal As String, ByVal TxtNewTotal As String, ByVal NTR As Integer, ByVal TxtTotREC As String, ByVal IMPREAL As String, ByVal IMPDES As String)
        Dim dato As String
        Dim PrinterPort As New System.IO.Ports.SerialPort
        Dim codp As String = "###0.00"
        Dim m As Integer = 0
        Dim fuente As String = "lucida console"
        ' Labels below are padded with dots to 20 and values right-aligned to 8, giving
        ' 28-character rows; a value over 8 characters keeps only its first 8.
        Dim l As Integer = 20
        Dim coma As Char = "."
        Dim A As Char = "D"
        Dim I As Char = "I"
        Dim Separador2 As String
        Separador2 = ""
        DsConfig = Ws.GetConfig
        Dim puerto As String = DsConfig.Tables(0).Rows(0)("puerto")
        Dim cadock As Integer = DsConfig.Tables(0).Rows(0)("stockminimo")
        Dim nombre As String
        Dim ip As String
        nombre = DsConfig.Tables(0).Rows(0)("Empresa")
        ip = DsConfig.Tables(0).Rows(0)("Impresora")
        Dim f As Integer
        f = 0
        ' print_PrintPage draws the first queued row in Arial 14 bold whatever font is stored, so
        ' the company name prints as a larger heading.
        addcadena(nombre, m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        'Caja y número de ticket 
        addcadena("CAJA Nº......: " & txtNumCaja, m, fuente, 10, f)
        addcadena("FECHA CAJA...: " & TxtFechaCaja, m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        ' The banner is built in two padding steps. " ENTREGAS " (10 characters) is left-padded to
        ' 23, which adds 13 asterisks, then right-padded to 35, which adds 12 more.
        dato = " ENTREGAS "
        dato = formatocad(dato, 13 + dato.Length, "I", "*")
        dato = formatocad(dato, 12 + dato.Length, "D", "*")
        addcadena(dato, m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)

        'ENTREGAS 
        addcadena(formatocad("CAMBIO INICIAL: ", 20, A, coma) & formatocad(TxtCambio, 8, I, " "), m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)

        ' Example: "COBRO EFECTIVO: " (16 characters) gains 4 dots, and a value of "125.50" gains
        ' 2 leading spaces.
        addcadena(formatocad("COBRO EFECTIVO: ", 20, A, coma) & formatocad(TxtImporteCaja, 8, I, " "), m, fuente, 10, f)
        addcadena(formatocad("COBRO TARJETA: ", 20, A, coma) & formatocad(TxtImporteTar, 8, I, " "), m, fuente, 10, f)
        addcadena(formatocad("COBRO APLAZADO: ", 20, A, coma) & formatocad(TxtImportePC, 8, I, " "), m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(formatocad("SALIDA EFECTIVO: ", 20, A, coma) & formatocad(TxtSalida, 8, I, " "), m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(formatocad("IMPORTE CAJA: ", 20, A, coma) & formatocad(TxtTotal, 8, I, " "), m, fuente, 10, f)
        addcadena(formatocad("IMPORTE TOTAL: ", 20, A, coma) & formatocad(TxtNewTotal, 8, I, " "), m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(formatocad("IMPORTE REAL: ", 20, A, coma) & formatocad(IMPREAL, 8, I, " "), m, fuente, 10, f)
        addcadena(formatocad("DESCUADRE...: ", 20, A, coma) & formatocad(IMPDES, 8, I, " "), m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        ' The integer ticket count is converted to a string for formatocad.
        addcadena(formatocad("Nº TICKETS: ", 20, A, coma) & formatocad(NTR, 8, I, " "), m, fuente, 10, f)
        addcadena(formatocad("IMPORTE TICKETS: ", 20, A, coma) & formatocad(TxtTotREC, 8, I, " "), m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        addcadena(" ", m, fuente, 10, f)
        ' PrintTicket, called next, draws these rows and then clears dsD.
        addcadena(" ", m, fuente, 10, f)
        'Enviar el ticket a la impresora
        PrintTicket(ip)
    End Sub

    ''' <summary>
    ''' Points pd at the named printer and starts printing; pd.Print raises PrintPage, which
    ''' PrintDocument1_PrintPage handles by reading the file in nomfile.
    ''' </summary>
    Public Sub impfile(ByVal nomimpresora As String)
        Dim pi As New PageSettings()
        pd.PrinterSettings.PrinterName = nomimpresora
        pi = pd.PrinterSettings.DefaultPageSettings
        pd.Print()
    End Sub
    ''' <summary>
    ''' Draws the text file in nomfile in bold Courier New, one line per row from the top of the
    ''' page, up to numl * 2 + 5 lines. HasMorePages is never set, so only one page prints, and
    ''' lines past the limit are dropped.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        ' Imprimir el fichero de texto con StreamReader 
        Dim linesPerPage As Single = 0
        Dim curLine As String = String.Empty
        Dim i As Integer = 0
        Dim yPosition As Single
        Dim tamfuente As Integer

        Dim dt As DataSet
        dt = Ws.GetConfig

        Dim ip As String
        ' The printer name comes from the DsConfig field, not from the dt just fetched, so a
        ' configuration must already have been loaded.
        ip = DsConfig.Tables(0).Rows(0)("Impresora")
        ' AndAlso keeps Substring from running on names shorter than 7 characters; a name starting
        ' with CITIZEN in any case gets size 8, all others size 6.
        If ip.Length >= 7 AndAlso ip.Substring(0, 7).ToUpper = "CITIZEN" Then
            tamfuente = 8
        Else
            tamfuente = 6
        End If

        Dim printFont As Font = New Font("Courier New", tamfuente, FontStyle.Bold)
        ' The file is reopened on each page, so reading always starts at its first line.
        Dim streamToPrint As StreamReader = New StreamReader(nomfile)

        yPosition = 0.0F
        e.PageSettings.Margins.Right = 20
        linesPerPage = numl * 2 + 5
        'Mientras hay texto en archivo de texto y cabe en la pagina 
        While (i < linesPerPage)
            curLine = streamToPrint.ReadLine()
            'No hay más texto 
            If curLine Is Nothing Then
                Exit While
            End If
            ' Each line sits one font height below the previous one, starting 1 unit from the top.
            yPosition = 1.0F + (i * printFont.GetHeight(e.Graphics))

            'El Punto 0 coincide con el margen 
            e.Graphics.DrawString(curLine, printFont, System.Drawing.Brushes.Black, 0, yPosition, New StringFormat())
            i += 1

        End While
        streamToPrint.Close()
        printFont.Dispose()

    End Sub

    ''' <summary>
    ''' Prints a block of text on the named printer through PrintPageHandler, which reads it from
    ''' the TextToBePrinted field.
    ''' </summary>
    Public Sub prt(ByVal text As String, ByVal nom As String)

        ' text contiene todo el texto que van a ser  enviados a  la impresora
        TextToBePrinted = text
        ' Crea un nuevo PrintDocument
        Dim printDoc As New System.Drawing.Printing.PrintDocument()

        ' Print raises PrintPage before it returns, so the handler stays attached while the page
        ' is drawn and is removed before the document is disposed.
        Using printDoc
            ' Configura  la  impresora 
            printDoc.PrinterSettings.PrinterName = nom
            ' Declara  el metodo para hander PrintPage. 
            '  PrintPage es el evento que se produce cuando se imprime  
            AddHandler printDoc.PrintPage, AddressOf PrintPageHandler
            ' Imprime el documento.
            printDoc.Print()

            ' Remueve el metodo handler.
            RemoveHandler printDoc.PrintPage, AddressOf PrintPageHandler
        End Using
    End Sub

    ''' <summary>
    ''' Set by prt and read by PrintPageHandler; it holds the whole text for one page.
    ''' </summary>
    Friend TextToBePrinted As String

    ' The  PrintPageHandler prints  each page of the output. 
    Private Sub PrintPageHandler(ByVal sender As Object, _
         ByVal args As System.Drawing.Printing.PrintPageEventArgs)

        ' Crea  familia
        Dim TextFont As New Font("Microsoft San Serif", 8)
        ' The whole text is drawn in one call at (50, 50) with no layout box, so it only breaks
        ' where the text has line breaks; both fonts are disposed afterwards.
        Dim fuente As New Drawing.Font(TextFont, FontStyle.Regular)
        ' Escribe TextToBePrinted en el canal de salida con formato 
        args.Graphics.DrawString(TextToBePrinted, fuente, _
             System.Drawing.Brushes.Black, 50, 50)
        fuente.Dispose()
        TextFont.Dispose()


    End Sub

    'tickets para libticket

    Public m_maxChar As Integer = 40
    ''' <summary>
    ''' Builds the sale receipt through libticket when the configured port is "USB" in any case, and
    ''' does nothing for other port values. All copies are added to one libticket object and sent in
    ''' a single PrintTicket call to the printer in the configuration's Impresora column.
    ''' </summary>
    Public Sub ImprimirTicketUSB(ByVal p_Numticket As Integer, ByVal p_FechaTicket As DateTime, ByVal p_Numcaja As Integer, ByVal p_Entrega As Decimal, ByVal copias As Integer, ByVal cliente As Integer, ByVal NContable As Integer, ByVal Nmesa As String)
        'Confeccion del Ticket
        Dim separador101 As String = "         "
        ' Row width is 36: description 15, quantity right-aligned to 6, then a space, price 6, a
        ' space and amount 7; the quantity's padding separates it from the description.
        Dim espacios2 As Integer = 36
        Dim separador1 As String = " "
        Dim Articulo As String
        Dim codp, codc, nif, nombre, dir, loc, CP, Prov As String
        Dim dat As DataSet
        Dim dat2 As DataSet
        Dim dat3 As DataSet
        Dim comen As String
        Dim totticket, Total, totimp As Decimal
        Dim Sep, IV As String
        Dim Importe, Descuento As String
        Dim cadock As Integer
        Dim lonsep As Integer = 15
        Dim part1 As String
        part1 = ""
        Dim lonsep2 As Integer = 6
        Dim l, i As Integer
        Dim partc1 As String
        Dim part2 As String = ""
        Dim lontotc As Integer = 6
        Dim part1c3 As String = ""
        Dim lonsepc3 As Integer = 7
        Dim sep3 As String
        Dim nomc As String = ""
        Dim mesa As String = ""
        'Inicializaciones
        comen = ""
        codp = "###0.00"
        codc = ""
        Dim c As String

        ' Lookups, error messages and the early return follow the same pattern as ImprimirTicket.
        DsConfig = Ws.GetConfig

        dat = New DataSet
        dat = Ws.GetEmpresa
        Try
            DsPt = Cdatos.GetProdTicket(p_Numcaja, p_Numticket)
        Catch ex As Exception
            MsgBox("Hay productos duplicados. Se ha registrado la venta pero no se puede imprimir el ticket")
            Return
        End Try

        dtpt = DsPt.Tables("productosticket")

        dat2 = New DataSet
        Try
            dat2 = Ws.GetNomClienteCode(cliente)
            If dat2.Tables(0).Rows.Count = 1 Then
                nomc = dat2.Tables(0).Rows(0)("clinom")
            End If


        Catch ex As Exception
            MsgBox("No se ha encontrado el cliente")
        End Try

        Dim puerto As String = DsConfig.Tables(0).Rows(0)("puerto")
        IV = DsConfig.Tables(0).Rows(0)("IVA")
        Dim ip As String
        ip = DsConfig.Tables(0).Rows(0)("Impresora")
        Dim cajon As String = DsConfig.Tables(0).Rows(0)("cadcajon")
        cadock = DsConfig.Tables(0).Rows(0)("stockminimo")


        nombre = dat.Tables("empresa").Rows(0).Item("Nombre")
        dir = dat.Tables("empresa").Rows(0).Item("Direccion")
        loc = dat.Tables("empresa").Rows(0).Item("Localidad")
        nif = dat.Tables("empresa").Rows(0).Item("Cif")
        Prov = dat.Tables("empresa").Rows(0).Item("Provincia")
        CP = dat.Tables("empresa").Rows(0).Item("Telefono")
        codc = dat.Tables("empresa").Rows(0).Item("logo")

        dat3 = New DataSet
        Try
            dat3 = Ws.GetcomensalesTicket(p_Numcaja, p_Numticket)
            If dat3.Tables(0).Rows.Count = 1 Then
                mesa = dat3.Tables(0).Rows(0)("mesa")
                comen = dat3.Tables(0).Rows(0)("comensales")
            End If


        Catch ex As Exception
            MsgBox("No se ha encontrado el ticket")
        End Try
        If puerto.ToUpper = "USB" Or puerto.ToUpper = "usb" Then
            'Creamos el ticket
            Dim lin As New libticket

            ' The configuration's cadcajon and stockminimo columns are handed to libticket as font
            ' name and font size.
            lin.m_maxChar = 60
            lin.m_fontSize = 9

            lin.FontName = cajon
            lin.FontSize = cadock

            ' Every line, items and totals included, is added with AddHeaderLine, and each copy
            ' appends after the previous one.
            For i = 1 To copias
                totticket = 0
                Total = 0
                lin.AddHeaderLine(nombre)
                lin.AddHeaderLine(dir)
                lin.AddHeaderLine(loc & " - " & Prov)
                lin.AddHeaderLine("CIF: " & nif)
                lin.AddHeaderLine("Tfno: " & CP)
                lin.AddHeaderLine(" ")
                lin.AddHeaderLine("Fecha: " & p_FechaTicket.Date & "   Hora: " & p_FechaTicket.ToLongTimeString())
                lin.AddHeaderLine("N Caja: " & p_Numcaja & "    N Ticket: " & p_Numticket)
                lin.AddHeaderLine("Cliente: " & nomc)
                lin.AddHeaderLine("------------------------------------")
                lin.AddHeaderLine("Articulo" & separador101 & "Cant" & separador1 & "Precio" & separador1 & "Importe")
                lin.AddHeaderLine("---------------- ---- ------ -------")

                For j As Integer = 0 To dtpt.Rows.Count - 1
                    Articulo = dtpt.Rows(j).Item("PtkDes")

                    ' Example: "Pan" becomes "Pan" plus 12 spaces, and longer names keep their
                    ' first 15 characters with no separator space after them.
                    If Articulo.Length <= lonsep Then
                        For l = Articulo.Length + 1 To lonsep
                            Articulo = Articulo + " "
                        Next
                    Else
                        Articulo = Articulo.Substring(0, 15)
                    End If


                    ' Example: quantity "1" becomes five spaces and "1"; part1 is emptied after
                    ' each row so the next row starts with no padding.
                    partc1 = dtpt.Rows(j).Item("PtkCan")
                    For l = partc1.Length + 1 To lonsep2
                        part1 = part1 + " "
                    Next

                    partc1 = part1 + partc1

                    Importe = Format(CDec(dtpt.Rows(j).Item("PtkPre")), codp)
                    For l = Importe.Length + 1 To lontotc
                        part2 = part2 + " "
                    Next

                    Importe = part2 + Importe

                    Descuento = Format(dtpt.Rows(j).Item("PtkDto"), codp)


                    Total = dtpt.Rows(j).Item("PtkCan") * dtpt.Rows(j).Item("PtkPre")
                    totimp = CDec(Total) * (CDec(Descuento) / 100)
                    Sep = Format(Total - totimp, codp)
                    For l = Sep.Length + 1 To lonsepc3
                        part1c3 = part1c3 + " "
                    Next
                    Sep = part1c3 + Sep
                    'Vaciar Variables 
                    part1 = ""
                    part2 = ""
                    part1c3 = ""
                    c = Articulo & partc1 & separador1 & Importe & separador1 & Sep
                    totticket = totticket + CDec(Sep)

                    lin.AddHeaderLine(c)
                Next j

                lin.AddHeaderLine("------------------------------------")
                sep3 = ""
                c = "Total(" & IV & "% IVA incluido): "
                For l = Format(totticket, codp).Length + 1 To espacios2 - c.Length
                    sep3 = sep3 + " "
                Next
                sep3 = sep3 + c
                lin.AddHeaderLine(sep3 & Format(totticket, codp))

                ' The total and change lines align to espacios2 (36), using the same spacing
                ' arithmetic as the serial receipt.
                If p_Entrega > 0 Then
                    sep3 = ""
                    For l = Format(p_Entrega, codp).Length + 1 To espacios2 - "Entrega: ".Length
                        sep3 = sep3 + " "
                    Next
                    sep3 = sep3 + "Entrega: "
                    lin.AddHeaderLine(sep3 & Format(p_Entrega, codp))
                    sep3 = ""
                    Dim devuelto As Decimal = p_Entrega - totticket
                    For l = Format(devuelto, codp).Length + 1 To espacios2 - "Devuelto: ".Length
                        sep3 = sep3 + " "
                    Next
                    sep3 = sep3 + "Devuelto: "
                    lin.AddHeaderLine(sep3 & Format(devuelto, codp))
                End If
                lin.AddHeaderLine("")
                lin.AddHeaderLine("Gracias por su visita")

            Next

            ' The ticket is sent once, after all copies have been queued.
            lin.PrintTicket(ip)
        End If
    End Sub
    ''' <summary>
    ''' Sends one line of text through libticket with FontName "FontControl" to the named printer.
    ''' </summary>
    Public Sub ImpcajonUSB(ByVal cad As String, ByVal nomimp As String)

        Dim lin As New libticket
        lin.FontName = "FontControl"
        lin.AddHeaderLine(cad)
        lin.PrintTicket(nomimp) 'Enviar el ticket a la impresora

    End Sub
    ''' <summary>
    ''' Prints copies of a receipt for an amount collected on account, only when the configured port
    ''' is COM1 to COM4. The baud rate comes from stockminimo, and each copy ends with the same
    ''' escape sequence as a sale receipt.
    ''' </summary>
    Public Sub ImprimirTicketCobroApl(ByVal p_FechaTicket As DateTime, ByVal copias As Integer, ByVal p_Entrega As Double, ByVal cliente As Integer)
        'Confeccion del Ticket
        Dim codp, codc, nif, nombre, dir, loc, CP, Prov As String
        Dim dat As DataSet
        Dim dat2 As DataSet
        Dim IV As String
        Dim cadock As Integer
        Dim i As Integer
        Dim PrinterPort As New System.IO.Ports.SerialPort
        Dim nomc As String = ""
        'Inicializaciones
        codp = "###0.00"
        codc = ""

        DsConfig = Ws.GetConfig

        dat = New DataSet
        dat = Ws.GetEmpresa

        dat2 = New DataSet
        Try
            dat2 = Ws.GetNomClienteCode(cliente)
            If dat2.Tables(0).Rows.Count = 1 Then
                nomc = dat2.Tables(0).Rows(0)("clinom")
            End If


        Catch ex As Exception
            MsgBox("No se ha encontrado el cliente")
        End Try

        Dim puerto As String = DsConfig.Tables(0).Rows(0)("puerto")
        IV = DsConfig.Tables(0).Rows(0)("IVA")
        cadock = DsConfig.Tables(0).Rows(0)("stockminimo")


        nombre = dat.Tables("empresa").Rows(0).Item("Nombre")
        dir = dat.Tables("empresa").Rows(0).Item("Direccion")
        loc = dat.Tables("empresa").Rows(0).Item("Localidad")
        nif = dat.Tables("empresa").Rows(0).Item("Cif")
        Prov = dat.Tables("empresa").Rows(0).Item("Provincia")
        CP = dat.Tables("empresa").Rows(0).Item("Telefono")
        codc = dat.Tables("empresa").Rows(0).Item("logo")

        If puerto.ToUpper = "COM1" Or puerto.ToUpper = "COM2" Or puerto.ToUpper = "COM3" Or puerto.ToUpper = "COM4" Then
            PrinterPort.PortName = puerto
            PrinterPort.BaudRate = cadock
            PrinterPort.Close()
            PrinterPort.Open()
            Try
            ' Finally closes the port after all copies, or when a write throws.
            For i = 1 To copias
                PrinterPort.WriteLine(nombre)
                PrinterPort.WriteLine(dir)
                PrinterPort.WriteLine(loc & " - " & Prov)
                PrinterPort.WriteLine("CIF: " & nif)
                PrinterPort.WriteLine("Tfno: " & CP)
                PrinterPort.WriteLine(" ")
                PrinterPort.WriteLine("Fecha: " & p_FechaTicket.Date & "   Hora: " & p_FechaTicket.ToLongTimeString())
                PrinterPort.WriteLine("Cliente: " & nomc)
                PrinterPort.WriteLine("-------------------------------------")
                PrinterPort.WriteLine("CANTIDAD COBRADA A CUENTA")
                PrinterPort.WriteLine("")
                ' The amount is formatted with two decimals, e.g. 40 prints as "40.00".
                PrinterPort.WriteLine(Format(p_Entrega, codp))
                PrinterPort.WriteLine("")
                PrinterPort.WriteLine("")
                PrinterPort.WriteLine("")
                PrinterPort.WriteLine("Gracias por su visita")
                PrinterPort.WriteLine(ChrW(27) & "d" & ChrW(6))
            Next
            Finally
                PrinterPort.Close()
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Builds a detailed receipt in dsD and prints it on the configured Impresora. The receipt has
    ''' a company header, an optional client block, invoice or ticket numbers, an optional table
    ''' number, item rows, totals with VAT extracted and a per-rate tax breakdown. All copies are
    ''' queued into one job.
    ''' </summary>
    Public Sub ImprimirTicketTinUSB(ByVal VIVA As Double, ByVal p_Numticket As Integer, ByVal p_FechaTicket As DateTime, ByVal p_Numcaja As Integer, ByVal p_Entrega As Decimal, ByVal copias As Integer, ByVal cliente As Integer, ByVal NContable As Integer, ByVal Nmesa As String, ByVal ubicacion As String)

        Dim separador101 As String = " "

        ' Item rows are 18 + 1 + 4 + 1 + 7 + 1 + 7 = 39 characters, below m_maxChar (40), so
        ' print_PrintPage never wraps them.
        Dim separadorart As Integer = 18
        Dim separador102 As Integer = 4
        Dim separador103 As Integer = 7
        Dim separador104 As Integer = 7

        Dim separadorUDS As Integer = 4
        Dim separadorPrecio As Integer = 7
        Dim separadorIM As Integer = 7
        Dim Total15, totimp15, importe15, baseimp15, impiva15 As Decimal

        Dim separador8 As String = ""
        Dim detallei4 As String = ""
        Dim detallepre4 As String = ""
        Dim detalleimp4 As String = ""

        Dim cabcliente As String = " DATOS CLIENTE "
        Dim cabdetalle As String = " DETALLE PRODUCTOS "

        Dim txtarticulo As String = ""
        Dim uds As String = ""
        Dim precio As String = ""
        Dim imps As String = ""
        Dim patharchivo As String

        Dim DsDat As New DataSet
        Dim DsDatEmp As New DataSet
        Dim codc As String = ""
        Dim codp As String = "###0.00"

        Dim nombre, dir, loc, cif, prov, tel As String
        Dim nomcli As String = ""
        Dim dircli As String = ""
        Dim loccli As String = ""
        Dim cpcli As String = ""
        Dim procli As String = ""
        Dim nifcli As String = ""
        Dim telcli As String = ""

        Dim nommesa As String = ""
        Dim c1, c2, c3 As Integer

        Dim t1 As String = "Artículo"
        Dim t2 As String = "Unds"
        Dim t3 As String
        Dim t4 As String = "Precio"
        t3 = "Importe"

        Dim i As Integer

        c1 = 0

        ' Only "MESA" and "BARRA", in any case, get a label; any other value leaves the label
        ' empty.
        Select Case ubicacion.ToUpper
            Case "MESA"
                nommesa = "MESA Nº: "
            Case "BARRA"
                nommesa = "BARRA Nº: "
            Case Else
                nommesa = ""
        End Select

        DsDat = New DataSet
        Try
            ' ToString turns DBNull client fields into "", so partial client records still print.
            DsDat = Ws.GetCliente(cliente)
            If DsDat.Tables(0).Rows.Count = 1 Then
                nomcli = DsDat.Tables(0).Rows(0)("clinom").ToString()
                loccli = DsDat.Tables(0).Rows(0)("cliloc").ToString()
                procli = DsDat.Tables(0).Rows(0)("cliPro").ToString()
                telcli = DsDat.Tables(0).Rows(0)("clitel").ToString()
                cpcli = DsDat.Tables(0).Rows(0)("clicpo").ToString()
                nifcli = DsDat.Tables(0).Rows(0)("clinif").ToString()
                dircli = DsDat.Tables(0).Rows(0)("clidir").ToString()
            End If


        Catch ex As Exception
            MsgBox("No se ha encontrado el cliente")
        End Try

        DsConfig = Ws.GetConfig

        Dim puerto As String = DsConfig.Tables(0).Rows(0)("puerto")
        Dim IVA As Double = DsConfig.Tables(0).Rows(0)("IVA")
        Dim impresora As String = DsConfig.Tables(0).Rows(0)("Impresora")
        ' The configuration's portcajon column text is printed as a footer line near the end of
        ' each copy.
        patharchivo = DsConfig.Tables(0).Rows(0)("portcajon")

        DsDatEmp = New DataSet
        DsDatEmp = Ws.GetEmpresa
        nombre = DsDatEmp.Tables("empresa").Rows(0).Item("Nombre").ToString
        dir = DsDatEmp.Tables("empresa").Rows(0).Item("Direccion").ToString
        loc = DsDatEmp.Tables("empresa").Rows(0).Item("Localidad").ToString
        cif = DsDatEmp.Tables("empresa").Rows(0).Item("Cif").ToString
        prov = DsDatEmp.Tables("empresa").Rows(0).Item("Provincia").ToString
        tel = DsDatEmp.Tables("empresa").Rows(0).Item("Telefono").ToString
        codc = DsDatEmp.Tables("empresa").Rows(0).Item("logo").ToString

        ' Both lookups share one Try, so a failure in either one shows the duplicate-products
        ' message and prints nothing.
        Try
            DsPt = Ws.GetProdTicket2(p_Numcaja, p_Numticket)
            DsIva = Ws.GetProdticketsIVA(p_Numticket, p_Numcaja)
        Catch ex As Exception
            MsgBox("Hay productos duplicados. Se ha registrado la venta pero no se puede imprimir el ticket")
            Return
        End Try

        dtpt = DsPt.Tables("productosticket")

        'CABECERA EMPRESA
        cabcliente = formatocad(cabcliente, 13 + cabcliente.Length, "I", "*")
        ' " DATOS CLIENTE " (15 characters) gets 13 asterisks on the left and 12 on the right, 40
        ' in total, exactly the wrap limit.
        cabcliente = formatocad(cabcliente, 12 + cabcliente.Length, "D", "*")
        ' " DETALLE PRODUCTOS " (19 characters) gets 10 asterisks on each side, 39 in total.
        cabdetalle = formatocad(cabdetalle, 10 + cabdetalle.Length, "I", "*")
        cabdetalle = formatocad(cabdetalle, 10 + cabdetalle.Length, "D", "*")

        ' Totals are reset per copy; positions stay 0, and c2 and c3 carry the style and size for
        ' each addcadena call.
        For i = 1 To copias
            Total15 = 0
            importe15 = 0
            totimp15 = 0
            impiva15 = 0

            ' The company name is queued bold at size 7; on the first copy print_PrintPage draws
            ' it in Arial 14 bold instead.
            c2 = 1
            c3 = 7

            addcadena(nombre, c1, "Lucida Console", c3, c2)
            c2 = 0
            c3 = 8
            addcadena("", c1, "Lucida Console", c3, c2)
            addcadena(dir, c1, "Lucida Console", c3, c2)
            addcadena(loc, c1, "Lucida Console", c3, c2)
            addcadena(prov, c1, "Lucida Console", c3, c2)
            addcadena("CIF: " & cif, c1, "Lucida Console", c3, c2)
            addcadena("Tfno: " & tel, c1, "Lucida Console", c3, c2)

            addcadena(" ", c1, "Lucida Console", c3, c2)
            addcadena(" ", c1, "Lucida Console", c3, c2)
            ' The client block prints only for a positive client code.
            If cliente > 0 Then
                addcadena(cabcliente, c1, "Lucida Console", c3, c2)
                addcadena("Cod: " & cliente, c1, "Lucida Console", c3, c2)
                addcadena("Cliente: " & nomcli, c1, "Lucida Console", c3, c2)
                addcadena("Dir: " & dircli, c1, "Lucida Console", c3, c2)
                addcadena("Loc: " & loccli, c1, "Lucida Console", c3, c2)
                addcadena("CP: " & cpcli, c1, "Lucida Console", c3, c2)
                addcadena("Pro: " & procli, c1, "Lucida Console", c3, c2)
                addcadena("NIF/CIF: " & nifcli, c1, "Lucida Console", c3, c2)
                addcadena("Tel: " & telcli, c1, "Lucida Console", c3, c2)
                addcadena(" ", c1, "Lucida Console", c3, c2)
                addcadena(" ", c1, "Lucida Console", c3, c2)
            End If
            c2 = 0
            c3 = 8
            Dim anio As Integer = p_FechaTicket.Year
            ' Keeps the last two digits of the four-digit year for the invoice suffix.
            Dim cyr As String = anio.ToString.Substring(2, 2)
            addcadena(" ", c1, "Lucida Console", c3, c2)
            addcadena("FECHA: " & p_FechaTicket.Date & "  Hora: " & p_FechaTicket.ToLongTimeString(), c1, "Lucida Console", c3, c2)
            ' A positive NContable prints "FACTURA Nº: n/yy" in place of the cash-box and ticket
            ' numbers.
            If NContable > 0 Then
                addcadena(" ", c1, "Lucida Console", c3, c2)
                addcadena("FACTURA Nº: " & NContable & "/" & cyr, c1, "Lucida Console", c3, c2)
            Else
                addcadena(" ", c1, "Lucida Console", c3, c2)
                addcadena("CAJA Nº: " & p_Numcaja & "     TICKET Nº: " & p_Numticket, c1, "Lucida Console", c3, c2)
            End If

            ' Only a table number prints; callers pass "S" or "" when there is no table.
            If Val(Nmesa) > 0 Then
                addcadena(" ", c1, "Lucida Console", c3, c2)
                ' Val reads leading digits and gives 0 for text without them, so "12" prints while
                ' "S" and "" skip this line.
                addcadena(nommesa & Nmesa, c1, "Lucida Console", c3, c2)
            End If

            addcadena(" ", c1, "Lucida Console", c3, c2)

            addcadena(cabdetalle, c1, "Lucida Console", c3, c2)
            addcadena(" ", c1, "Lucida Console", c3, c2)

            ' Repeating this on later copies is harmless because text already at the target width
            ' comes back unchanged.
            t1 = formatocad(t1, separadorart, "D", " ")
            t2 = formatocad(t2, separador102, "I", " ")
            t4 = formatocad(t4, separador104, "I", " ")
            t3 = formatocad(t3, separador103, "I", " ")

            addcadena(t1 & separador101 & t2 & separador101 & t4 & separador101 & t3, c1, "Lucida Console", c3, c2)

            ' Padding an empty string with "-" draws each column's rule; on later copies the
            ' strings already have their full width and stay the same.
            separador8 = formatocad(separador8, separadorart, "D", "-")
            detallei4 = formatocad(detallei4, separador102, "D", "-")
            detallepre4 = formatocad(detallepre4, separador104, "D", "-")
            detalleimp4 = formatocad(detalleimp4, separador103, "D", "-")
            addcadena(separador8 & separador101 & detallei4 & separador101 & detallepre4 & separador101 & detalleimp4, c1, "Lucida Console", c3, c2)
            For j As Integer = 0 To dtpt.Rows.Count - 1

                txtarticulo = dtpt.Rows(j).Item("PtkDes").ToString
                ' Descriptions are cut or padded to 18, and quantities are right-aligned to 4 with
                ' any extra characters cut off.
                txtarticulo = formatocad(txtarticulo, separadorart, "D", " ")

                uds = dtpt.Rows(j).Item("PtkCan").ToString
                uds = formatocad(uds, separadorUDS, "I", " ")


                ' Lines with an empty quantity or price are left out of the totals and print no
                ' price or amount.
                precio = ""
                ' Clearing precio and imps first keeps a skipped line from showing the previous
                ' row's values.
                imps = ""
                If dtpt.Rows(j).Item("PtkCan").ToString <> "" And dtpt.Rows(j).Item("PtkPre").ToString <> "" Then
                    precio = Format(CDec(dtpt.Rows(j).Item("PtkPre")), codp)
                    precio = formatocad(precio, separadorPrecio, "I", " ")

                    ' Example: 2 × 5.50 with PtkDto 0 gives 11.00; with PtkIva 10 the base is
                    ' 11.00 / 1.10 = 10.00 and the tax is 1.00. The totals keep full precision
                    ' instead of summing rounded text.
                    importe15 = dtpt.Rows(j).Item("PtkCan") * dtpt.Rows(j).Item("PtkPre") * (1 - dtpt.Rows(j).Item("PtkDto") / 100)
                    imps = Format(importe15, codp)
                    imps = formatocad(imps, separadorIM, "I", " ")

                    baseimp15 = importe15 / (1 + dtpt.Rows(j).Item("PtkIva") / 100)
                    impiva15 = importe15 - baseimp15

                    totimp15 = totimp15 + impiva15
                    Total15 = Total15 + importe15
                End If

                'Detalle
                Dim detalle4 As String = txtarticulo & separador101 & uds & separador101 & precio & separador101 & imps


                addcadena(detalle4, c1, "Lucida Console", c3, c2)
            Next j
            Dim res As Double
            Dim totsiniva As Double
            Dim totiva As Double
            ' The base shown is total minus extracted tax, so base and VAT always add up to the
            ' printed total before rounding.
            totsiniva = CDbl(Total15 - totimp15)
            totiva = CDbl(totimp15)
            res = CDbl(Total15)
            ' final de tickets
            c2 = 1
            c3 = 9
            addcadena(" ", c1, "Lucida Console", c3, c2)
            addcadena(" ", c1, "Lucida Console", c3, c2)
            ' Values are right-aligned to 7; a total of 8 or more characters, such as "10000.00",
            ' keeps only its first 7.
            addcadena("BASE IMPONIBLE: " & formatocad(Format(totsiniva, codp), 7, "I", " "), c1, "Lucida Console", c3, c2)
            addcadena("IVA...........: " & formatocad(Format(totiva, codp), 7, "I", " "), c1, "Lucida Console", c3, c2)
            addcadena("TOTAL TICKET..: " & formatocad(Format(res, codp), 7, "I", " "), c1, "Lucida Console", c3, c2)

            'Desglose IVA
            c2 = 0
            c3 = 8
            ' Each DsIva row holds one VAT rate and its amount, VAT in and discounts off. The tax
            ' is worked out as per line, so a rate of 10 on 22.00 gives 2.00.
            If DsIva.Tables.Count > 0 Then
                ' The heading prints whenever DsIva has a table, even one with no rows.
                addcadena(" ", c1, "Lucida Console", c3, c2)
                addcadena(" ", c1, "Lucida Console", c3, c2)
                addcadena("DESGLOSE IMPUESTOS: ", c1, "Lucida Console", c3, c2)
                addcadena(" ", c1, "Lucida Console", c3, c2)
                For k As Integer = 0 To DsIva.Tables(0).Rows.Count - 1
                    Dim ivap As Double = DsIva.Tables(0).Rows(k).Item("PtkIva")
                    ' Each rate's amount is split as in the item rows: base = amount / (1 + rate /
                    ' 100), tax = amount − base.
                    Dim impbas15 As Double = DsIva.Tables(0).Rows(k).Item("importe") / (1 + (DsIva.Tables(0).Rows(k).Item("PtkIva") / 100))
                    Dim impiva As Double = DsIva.Tables(0).Rows(k).Item("importe") - impbas15

                    ' Example row: rate 10 with 2.00 of tax prints "10%:  2.00".
                    addcadena(ivap & "%:" & formatocad(Format(impiva, codp), 6, "I", " "), c1, "Lucida Console", c3, c2)

                Next

            End If

            c2 = 0
            c3 = 8
            addcadena(" ", c1, "Lucida Console", c3, c2)
            addcadena(" ", c1, "Lucida Console", c3, c2)
            addcadena(" " & patharchivo, c1, "Lucida Console", c3, c2)
            addcadena(" ", c1, "Lucida Console", c3, c2)
            addcadena(" ", c1, "Lucida Console", c3, c2)


            c2 = 1
            c3 = 15

        Next


        ' One print job holds every copy; print_PrintPage stops at the page's bottom margin, so
        ' copies that do not fit are not printed.
        PrintTicket(impresora)

    End Sub
    ''' <summary>
    ''' Sends the rows queued in dsD to the named printer and then empties the buffer. Print draws
    ''' them through print_PrintPage before it returns. If Print throws, the rows stay queued and
    ''' join the next job.
    ''' </summary>
    Public Sub PrintTicket(ByVal impresora As String)
        Dim printDoc As New System.Drawing.Printing.PrintDocument()
        printDoc.PrinterSettings.PrinterName = impresora
        AddHandler printDoc.PrintPage, AddressOf print_PrintPage
        printDoc.Print()
        dsD.datos.Clear()
    End Sub
    ''' <summary>
    ''' The style code goes through estilos when drawn; pos is stored, but print_PrintPage draws
    ''' every row at x = 0.
    ''' </summary>
    Private Sub addcadena(ByVal v_cad As String, ByVal v_pos As Integer, ByVal v_fuente As String, ByVal v_size As Integer, ByVal v_estilo As Integer)
        ' PrintTicket empties dsD once printed, so each job holds only its own rows.
        DrF = dsD.datos.NewRow
        DrF.cad = v_cad
        DrF.pos = v_pos
        DrF.fuente = v_fuente
        DrF.size = v_size
        DrF.estilo = v_estilo
        dsD.Tables("datos").Rows.Add(DrF)
    End Sub
    ''' <summary>
    ''' Returns exactly lon characters. Longer text keeps its first lon characters. "D" pads on the
    ''' right, so text sits on the left. Any other value pads on the left. For example, ("7.5", 5,
    ''' "I", " ") gives "  7.5" and ("SALIDA EFECTIVO: ", 20, "D", ".") adds 3 dots.
    ''' </summary>
    Private Function formatocad(ByVal tex As String, ByVal lon As Integer, ByVal lugar As String, ByVal car As Char) As String
        Dim cad, aux As String
        aux = tex
        If aux.Length > lon Then

            cad = aux.Substring(0, lon)
            Return cad
        End If

        If lugar = "D" Then
            Return aux.PadRight(lon, car)

        End If
        Return aux.PadLeft(lon, car)

    End Function
    ''' <summary>
    ''' Draws the rows of dsD top-down on one page. Row 0 is always drawn in Arial 14 bold, and
    ''' later rows use their own font, size and style. Text longer than m_maxChar is split into
    ''' chunks, one per line. HasMorePages is never set, so rows below the bottom margin are not
    ''' printed.
    ''' </summary>
    Private Sub print_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim XCad As Single
        Dim indice As Integer = 0
        Dim texi As String
        Dim separador As Single = 0
        Dim fuente2, printFont As Font
        Dim cad As String
        Dim lcad, indice2 As Integer
        Dim VerSizeL As Single

        indice = 0

        printFont = New Font("Arial", 14, FontStyle.Bold)
        fuente2 = New Font("Arial", 10, FontStyle.Bold)
        ' The body of the Do loop runs at least once and reads row 1, so dsD must hold at least
        ' two rows or Item(1) throws.
        e.Graphics.DrawString(dsD.datos.Item(indice).cad, printFont, System.Drawing.Brushes.Black, XCad, separador)

        'Ahora tengo que saber cuanto me ha ocupado el texto para poder avanzarlo
        separador = separador + printFont.GetHeight(e.Graphics)

        ' Drawing stops once the y position reaches the bottom margin or the last row has been
        ' drawn.
        Do

            indice += 1

            'ANALIZO SI SE EXCEDE EL NÚMERO DE CARACTERES
            texi = dsD.datos.Item(indice).cad

            ' Example with m_maxChar 40 and a 95-character row: characters 0–39 and 40–79 print as
            ' full lines, then lcad is 15 and the remaining 15 characters print on a third line.
            If texi.Length > m_maxChar Then
                indice2 = 0
                lcad = texi.Length
                While lcad > m_maxChar
                    cad = texi.Substring(indice2, m_maxChar)
                    fuente2 = New Font(dsD.datos.Item(indice).fuente, dsD.datos.Item(indice).size, estilos(dsD.datos.Item(indice).estilo))
                    Dim fu1 As Font = fuente2
                    VerSizeL = fu1.GetHeight(e.Graphics)
                    e.Graphics.DrawString(cad, fu1, System.Drawing.Brushes.Black, XCad, separador)
                    separador = separador + VerSizeL
                    fu1.Dispose()
                    'avanzo el cursor 
                    indice2 = indice2 + m_maxChar
                    lcad = lcad - m_maxChar

                End While
                'Lo que me quede 
                cad = texi
                ' After the loop, indice2 points at the first character not yet drawn, and the
                ' rest of the text is printed from there.
                fuente2 = New Font(dsD.datos.Item(indice).fuente, dsD.datos.Item(indice).size, estilos(dsD.datos.Item(indice).estilo))
                Dim fu As Font = fuente2
                VerSizeL = fu.GetHeight(e.Graphics)
                e.Graphics.DrawString(cad.Substring(indice2, cad.Length - indice2), fu, System.Drawing.Brushes.Black, XCad, separador)
                separador = separador + VerSizeL
                fu.Dispose()

            Else
                fuente2 = New Font(dsD.datos.Item(indice).fuente, dsD.datos.Item(indice).size, estilos(dsD.datos.Item(indice).estilo))

                Dim fu3 As Font = fuente2
                VerSizeL = fu3.GetHeight(e.Graphics)
                e.Graphics.DrawString(dsD.datos.Item(indice).cad, fu3, System.Drawing.Brushes.Black, XCad, separador)
                separador = separador + VerSizeL
                fu3.Dispose()
            End If

        Loop Until separador >= e.MarginBounds.Bottom OrElse indice >= dsD.datos.Rows.Count - 1
        printFont.Dispose()
    End Sub

    ''' <summary>
    ''' Draws pic.Image scaled to 60 × 60 at (10, 10) on the paint surface; a PictureBox without an
    ''' image makes DrawImage throw.
    ''' </summary>
    Private Sub cabecera(ByVal e As PaintEventArgs, ByVal pic As PictureBox)
        Dim X As New System.Windows.Forms.PictureBox
        X.ImageLocation = "c:\logotipo.jpeg"
        e.Graphics.DrawImage(pic.Image, 10, 10, 60, 60)

    End Sub

    ''' <summary>
    ''' Codes 1, 2, 4 and 8 match the numeric values of Bold, Italic, Underline and Strikeout in
    ''' FontStyle; 0 and any other code give Regular, so combined codes such as 3 are not combined.
    ''' </summary>
    Private Function estilos(ByVal valor As Integer) As Drawing.FontStyle
        Dim estilo As FontStyle
        Select Case valor
            Case 0
                estilo = FontStyle.Regular
            Case 1

                estilo = FontStyle.Bold
            Case 2

                estilo = FontStyle.Italic
            Case 8

                estilo = FontStyle.Strikeout
            Case 4
                estilo = FontStyle.Underline
            Case Else
                estilo = FontStyle.Regular
        End Select
        Return estilo

    End Function

End Class
