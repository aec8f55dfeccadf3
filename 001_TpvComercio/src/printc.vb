' Prints a fixed text file through a PrintDocument, pulling lines on demand from a shared
' StreamReader. printB opens the reader, sets the copy count and calls Print, which raises
' pd_PrintPage once per page; each call resumes where the reader stopped. printB closes the reader
' and font afterwards. newp shows the file's first line in a message box.
Imports System.Drawing.Printing
Imports System.IO
Partial Public Class printc

    ''' <summary>
    ''' Shared with pd_PrintPage, which replaces it on every line; printB disposes whatever instance
    ''' is left.
    ''' </summary>
    Private printFont As Font
    ' The contents of the file are read in this variable.
    Private streamToPrint As StreamReader

    Private Sub newp()
        Dim reader As System.IO.StreamReader
        reader = My.Computer.FileSystem.OpenTextFileReader("C:\ticket.txt")
        Dim line As String
        line = reader.ReadLine
        MsgBox("The first line of the file is " & line)

    End Sub

    ' The PrintPage event is raised for each page to be printed.
    Public Sub printB(ByVal ncopias As Integer)
        Try

            ' Open the file.

            streamToPrint = _
               New StreamReader("C:\ticket.txt")
            Try
                ' Create the printer font.
                printFont = New Font("Courier New", 8, _
                   FontStyle.Bold)

                ' Create the printer and configure it.
                Dim pd As PrintDocument = New PrintDocument()
                AddHandler pd.PrintPage, AddressOf _
                 pd_PrintPage

                ' Print the document.
                pd.DefaultPageSettings.PrinterSettings.Copies = ncopias
                ' Print returns only after every page event has run, so the Finally block closes
                ' the stream after pd_PrintPage has finished with it.
                pd.Print()
            Finally
                streamToPrint.Close()
                If Not (printFont Is Nothing) Then
                    printFont.Dispose()
                End If
            End Try

        Catch ex As Exception
            ' Any exception, such as a missing file, is shown to the user rather than rethrown.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)

        Dim count As Integer = 0
        Dim yPos As Single = 0
        Dim linesPerPage As Single = 0
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim topMargin As Single = ev.MarginBounds.Top
        Dim line As String = Nothing

        ' A page holds at most 200 lines, whatever the paper height.
        linesPerPage = 200

        ' Iterate over the file, printing each line.
        While (count < linesPerPage)
            If Not (printFont Is Nothing) Then
                printFont.Dispose()
            End If
            ' The first line of each page (count 0) uses 9pt and the rest use 8pt.
            If count = 0 Then
                printFont = New Font("Courier New", 9, FontStyle.Bold)
            Else
                printFont = New Font("Courier New", 8, FontStyle.Bold)
            End If


            line = streamToPrint.ReadLine()
            If line Is Nothing Then
                Exit While

            End If


            ' The vertical offset is count times the current font's height, so the third line
            ' (count 2) sits two 8pt line heights below the top margin.
            yPos = topMargin + (count * printFont.GetHeight(ev.Graphics))

            ev.Graphics.DrawString(line, printFont, Brushes.Black, 0, yPos, New StringFormat())

            count += 1
        End While

        ' If more lines exist, print another page.
        If Not (line Is Nothing) AndAlso streamToPrint.Peek() <> -1 Then
            ' This is reached only when the loop filled all 200 lines and Peek still finds unread
            ' text, so the next page continues from the reader's position.
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub

End Class
