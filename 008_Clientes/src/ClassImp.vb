' Prints a receipt for an amount paid on account to a ticket printer on a serial port. It reads
' the port and speed from the service configuration, the company header from the empresa table and
' the client's name by code. It then writes one receipt per copy and closes the port at the end.
' Nothing is printed unless the configured port is COM1 to COM4.
Imports System.IO.Ports

Public Class ClassImp

    Private Ws As New ClassDatos.Service


    Public Sub ImprimirTicketCobroApl(ByVal p_FechaTicket As Date, ByVal copias As Integer, ByVal p_Entrega As Double, ByVal cliente As Integer)
        Const Tab = "          "    '10 espacios
        Const nlinea As Integer = 37
        Const nchar = " "

        Dim Linea1 As String
        Dim Linea2 As String
        Dim Linea3 As String
        Dim Linea4 As String
        Dim Linea5 As String


        Dim NPro As String = "Artículo"
        Dim NCan As String = "Cant"
        Dim NPre As String = "Precio"
        Dim Nimpo As String = "Importe"

        Dim strimporte As String
        Dim bimporte As Decimal

        Dim stotal As String
        Dim Iva As String
        Dim ntotal As Decimal

        Dim TabIva As Integer = 16
        Dim TabProd As Integer = 5
        Dim TabCan As Integer = 6
        Dim TabPre As Integer = 5
        Dim Tabimpo As Integer = 7

        Dim InfProv As String
        Dim EmpPues As String
        Dim EmpLog As String
        Dim EmpCifNif As String

        Dim al As String


        Dim j As Integer
        Dim contdes As Integer
        Dim tcadena As String
        Dim Puerto As SerialPort
        Dim empresa As String
        Dim linea As String
        Dim dto As String
        Dim clave As String
        Dim formatocantidad As String
        Dim precioiva As Double
        Dim pv As String
        Dim contadorimpresiones As Integer
        Dim Nomimpresora As String = ""
        Dim Nomfichero As String
        Dim preciototal As Double


        Dim logoempresa As String

        Puerto = New SerialPort()
        Nomimpresora = ""
        Dim ticket As String
        formatocantidad = "###0.00"

        logoempresa = ""

        Dim ds = New ClassDatos.DsConfig()
        ds = Ws.GetConfig()
        Dim dsempresa = New DataSet
        dsempresa = Ws.GetEmpresa()
        Dim dscliente = New DataSet
        Dim nomcli As String = ""
        ' The name is taken only when the lookup returns exactly one row. If the lookup fails, a
        ' message is shown and the receipt still prints with an empty client name.
        Try
            dscliente = Ws.GetNomClienteCode(cliente)
            If dscliente.Tables(0).Rows.Count = 1 Then
                nomcli = dscliente.Tables(0).Rows(0)("clinom")
            End If
        Catch ex As Exception
            MsgBox("No se ha encontrado el cliente")

        End Try

        Dim NombreEmpresa As String
        Dim cif As String
        Dim establecimiento As String
        Dim grupo As String


        Dim stockminimo As Integer


        ' The configured "puerto" value chooses both the port name and whether anything is
        ' printed.
        Nomimpresora = ds.Tables(0).Rows(0)("puerto")
        Iva = CType(ds.Tables(0).Rows(0)("IVA"), String)
        ' This configuration value becomes the serial baud rate below.
        stockminimo = CType(ds.Tables(0).Rows(0)("stockminimo"), Integer)
        NombreEmpresa = CType(dsempresa.Tables("empresa").Rows(0)("Nombre"), String)
        InfProv = CType(dsempresa.Tables("empresa").Rows(0)("Direccion"), String)
        EmpPues = CType(dsempresa.Tables("empresa").Rows(0)("Localidad"), String)

        cif = CType(dsempresa.Tables("empresa").Rows(0)("Cif"), String)
        EmpLog = CType(dsempresa.Tables("empresa").Rows(0)("Provincia"), String)
        ' The Telefono column goes into EmpCifNif and is printed on the "Tfno:" line.
        EmpCifNif = CType(dsempresa.Tables("empresa").Rows(0)("Telefono"), String)
        logoempresa = CType(dsempresa.Tables("empresa").Rows(0)("logo"), String)

        Dim dstemp = New DataSet

        ' ToUpper makes the match case-insensitive, so "com2" is accepted too.
        If (Nomimpresora.ToUpper = "COM1" Or Nomimpresora.ToUpper = "COM2" Or Nomimpresora.ToUpper = "COM3" Or Nomimpresora.ToUpper = "COM4") Then

            Puerto.BaudRate = stockminimo
            Puerto.PortName = Nomimpresora
            ' The port is opened before the Try. If Open throws because the port is missing or
            ' busy, the Finally does not run and the error goes to the caller.
            Puerto.Close()
            Puerto.Open()
            Try

            Dim unidadeskilo As Decimal
            Dim preciobruto, preciorealkilo As Decimal


            ' A copias value below 1 prints no receipt, but the port is still opened and closed.
            For contadorimpresiones = 1 To copias
                unidadeskilo = 0
                bimporte = 0
                Puerto.WriteLine(NombreEmpresa)
                Puerto.WriteLine(InfProv)
                Puerto.WriteLine(EmpPues + " - " + EmpLog)
                Puerto.WriteLine("CIF: " + cif)
                Puerto.WriteLine("Tfno: " + EmpCifNif)
                Puerto.WriteLine(" ")
                ' The date part and the long time string are joined by late-bound string
                ' conversion, so their format follows the current culture.
                Puerto.WriteLine("Fecha: " + p_FechaTicket.Date + "   Hora: " + p_FechaTicket.ToLongTimeString)
                Puerto.WriteLine("Cliente: " + nomcli)
                Puerto.WriteLine("-------------------------------------")
                Puerto.WriteLine("CANTIDAD COBRADA A CUENTA")
                Puerto.WriteLine("")
                ' The "###0.00" format always shows two decimals without thousands separators,
                ' e.g. 1234.5 prints as "1234.50".
                Puerto.WriteLine(Format(p_Entrega, formatocantidad))
                Puerto.WriteLine("")
                Puerto.WriteLine("")
                Puerto.WriteLine("")
                Puerto.WriteLine("Gracias por su visita")
                ' ESC d n is the ESC/POS command to print and feed n lines, here 6, which ends
                ' each copy.
                Puerto.WriteLine(Chr(27) + "d" + Chr(6))

            Next

            Finally
                ' Closes the port even when a write fails partway through the copies.
                Puerto.Close()
            End Try

        Else

        End If


    End Sub

End Class
