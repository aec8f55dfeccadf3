' Lists the files of a fixed folder in ListBox1, copies that list to the clipboard, and passes
' each listed file to the service to link it to a product. ListBox1 is the shared state, so
' Button1 must fill it before the other buttons have anything to act on.
Imports ClassDatos

Public Class ficheros

    Public ws As New ClassDatos.Service

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Items are appended without clearing, so a second click lists each file twice.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
            "c:\Saved Pictures")
            ListBox1.Items.Add(foundFile)
        Next
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        My.Computer.Clipboard.Clear()
        ' Join puts CRLF only between items, so no newline follows the last one.
        If ListBox1.Items.Count > 0 Then My.Computer.Clipboard.SetText(String.Join(vbCrLf, ListBox1.Items.Cast(Of String)))

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim foundFile As String
        For a As Integer = 0 To ListBox1.Items.Count - 1
            ' Each item is followed by CRLF, so two files give "a" CRLF "b" CRLF.
            foundFile = foundFile & ListBox1.Items(a) & vbCrLf
        Next

        My.Computer.Clipboard.Clear()
        ' An empty list leaves foundFile as Nothing, which VB compares equal to "", so the
        ' clipboard stays cleared.
        If foundFile <> "" Then My.Computer.Clipboard.SetText(foundFile)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim valorfile As String
        Dim sku As String = "0"
        Dim nombre As String
        Dim a As Integer


        For a = 0 To ListBox1.Items.Count - 1
            valorfile = CStr(ListBox1.Items(a))
            ' The file name without folder and extension, so "c:\Saved Pictures\ab12.jpg" gives "ab12".
            nombre = IO.Path.GetFileNameWithoutExtension(valorfile)
            sku = ws.Getcodpro(nombre)
            ' A code of "0" is taken as no match, and that file is skipped.
            If sku <> "0" Then ws.ActimgProducto(sku, valorfile)

        Next

    End Sub
End Class
