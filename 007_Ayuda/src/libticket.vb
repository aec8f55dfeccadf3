Imports System.Drawing.Printing

''' <summary>
''' Ticket for a Windows printer (USB port): AddHeaderLine gathers the lines and PrintTicket prints
''' them on the named printer in the font FontName of size FontSize, one line under another. Lines
''' longer than m_maxChar characters go on in m_maxChar-character pieces, each on its own line.
''' </summary>
Public Class libticket

    Public m_maxChar As Integer = 40
    Public m_fontSize As Single = 9
    Public FontName As String = "Lucida Console"
    Dim lineas As New List(Of String)
    Dim trozos As List(Of String)
    Dim indice As Integer

    Public Property FontSize() As Single
        Get
            Return m_fontSize
        End Get
        Set(ByVal value As Single)
            m_fontSize = value
        End Set
    End Property

    Public Sub AddHeaderLine(ByVal linea As String)
        lineas.Add(linea)
    End Sub

    Public Sub PrintTicket(ByVal impresora As String)
        trozos = New List(Of String)
        For Each linea As String In lineas
            Do While linea.Length > m_maxChar
                trozos.Add(linea.Substring(0, m_maxChar))
                linea = linea.Substring(m_maxChar)
            Loop
            trozos.Add(linea)
        Next
        indice = 0
        Dim printDoc As New PrintDocument()
        printDoc.PrinterSettings.PrinterName = impresora
        AddHandler printDoc.PrintPage, AddressOf print_PrintPage
        printDoc.Print()
    End Sub

    ''' <summary>
    ''' Draws the pieces from indice down to the bottom margin and asks for another page while any
    ''' are left.
    ''' </summary>
    Private Sub print_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim fuente As New Font(FontName, m_fontSize)
        Dim alto As Single = fuente.GetHeight(e.Graphics)
        Dim separador As Single = 0
        Do While indice < trozos.Count AndAlso (separador = 0 OrElse separador + alto <= e.MarginBounds.Bottom)
            e.Graphics.DrawString(trozos(indice), fuente, Brushes.Black, 0, separador)
            separador = separador + alto
            indice += 1
        Loop
        e.HasMorePages = indice < trozos.Count
        fuente.Dispose()
    End Sub

End Class
