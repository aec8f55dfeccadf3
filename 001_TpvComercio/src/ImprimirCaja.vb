Imports System.Drawing.Printing


Partial Public Class ImprimirCaja
    Dim Ws As New ClassDatos.Service
    Dim DsPt As ClassDatos.DsControlTickets
    Dim dtpt As DataTable
    Dim Cdatos As New Ayuda.Datos
    Dim DsConfig As New ClassDatos.DsConfig

    Public nomfile As String
    Public nomfileT As String = "C:/ticketT.txt"
    WithEvents pd As New PrintDocument
    Dim numl As Single
    Dim lineaInicio As Integer = 0
    Friend TextToBePrinted As String


    ''' Imprimir Caja 

    Sub imp(ByVal caja As Integer)
        Dim dt As New DataTable


        'obtengo los ticket por caja
        dt = Cdatos.GetTicketsCaja(caja)
        ' imprimo con el objeto ticket
        Dim F As DateTime
        Dim ticketamp As Integer
        'obtengo el objeto ticket
        Dim ticket As New Ayuda.Imprimir

        For i As Integer = 0 To dt.Rows.Count - 1
            ' Implicit conversion; a DBNull ticket number throws here and stops the remaining
            ' tickets and the footer.
            ticketamp = dt.Rows(i).Item("TckNum")

            If dt.Rows(i).Item("Fecha").ToString <> "" Then
                F = CDate(dt.Rows(i).Item("Fecha").ToString)
            Else
                ' CDate fails on an empty string; DBNull dates also read as empty and get this
                ' placeholder.
                F = CDate("01/01/1900")
            End If


            ticket.ImprimirTicket(ticketamp, F, caja, 0, 1, 0, 0, CStr(0))

        Next

        ' Runs only after every ticket of the till has printed, so the file comes out last.
        impfile(DsConfig.Tables(0).Rows(0).Item("impresora")) 'imprimo el fichero a pie de pagina 
    End Sub

    ''' impfile
    Sub impfile(ByVal nomimpresora As String)


        Dim newPageSettings As New PageSettings() 'creo objeto de configuracion de paginas
        pd.PrinterSettings.PrinterName = nomimpresora ' selecciono la impresora 
        newPageSettings = pd.PrinterSettings.DefaultPageSettings ' aplico la configuracion de pagina por defecto en la impresora 

        lineaInicio = 0
        pd.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        Dim numeroLinea As Integer = 0
        Dim numeroLineas As Single = 0
        Dim StringLinea As String = String.Empty

        Dim fuente As Font = New Font("Courier New", 6, FontStyle.Bold)
        ' Obtiene el fichero
        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(nomfileT)
        For i As Integer = 1 To lineaInicio
            sr.ReadLine()
        Next

        ' Size
        Dim x As Single = 0.0

        ' Margen derecho
        e.PageSettings.Margins.Right = 20
        ' Calcula lineas por pagina
        numeroLineas = e.MarginBounds.Height / fuente.GetHeight(e.Graphics)


        ' Each PrintPage call reopens nomfileT, skips the lines already printed and draws at most the lines that fit
        ' in the margin height.
        While numeroLinea < numeroLineas
            ' Procesamos linea a linea el documento
            StringLinea = sr.ReadLine()

            ' compruebo si quedan mas lineas
            If StringLinea Is Nothing Then
                'si no quedan mas lineas por leer salgo del bucle
                Exit While
            End If
            ' Imprimir linea a linea
            x = 5 + ((numeroLinea) * fuente.GetHeight(e.Graphics))

            ' With a font height of 10, line index 3 is drawn at y = 35.
            e.Graphics.DrawString(StringLinea, fuente, Brushes.Black, 0, x, New StringFormat())

            numeroLinea += 1
        End While

        e.HasMorePages = numeroLinea > 0 AndAlso sr.Peek() >= 0
        If e.HasMorePages Then lineaInicio += numeroLinea Else lineaInicio = 0
        sr.Close()
        fuente.Dispose()

    End Sub


#Region "Impresora "
    ' para imprimir ticket a medida 

    Public Sub prt(ByVal text As String, ByVal nom As String)

        ' Kept in a field because PrintPageHandler reads it while Print runs.
        TextToBePrinted = text
        Dim docToPrint As New PrintDocument
        Using (docToPrint)


            docToPrint.PrinterSettings.PrinterName = nom


            AddHandler docToPrint.PrintPage, AddressOf PrintPageHandler
            docToPrint.Print()
            RemoveHandler docToPrint.PrintPage, AddressOf PrintPageHandler
        End Using

    End Sub

    Private Sub PrintPageHandler(ByVal sender As Object, ByVal args As PrintPageEventArgs)

        Dim printFont As New System.Drawing.Font("Microsoft San Serif", 8)
        Dim fuente As New System.Drawing.Font(printFont, FontStyle.Regular)

        ' The whole text goes in one call at (50, 50), with no paging.
        args.Graphics.DrawString(TextToBePrinted, fuente, Brushes.Black, 50, 50)
        fuente.Dispose()
        printFont.Dispose()


    End Sub
#End Region

End Class
