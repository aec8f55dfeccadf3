Imports System.IO
Imports Xunit

Public Class FicherosPruebas

    ''' <summary>
    ''' The screen reads the folder "c:\Saved Pictures", under Mono relative to the current
    ''' directory (as "c:/Saved Pictures" with MONO_IOMAP, else by its literal name): the test makes
    ''' it in a folder of its own, with an image named as a product's description and one named as
    ''' none.
    ''' </summary>
    <Fact>
    Public Sub CadaImagenVaAlProductoDeSuNombre()
        Bd.Producto("99801", "FOTO FICHEROS", 1D, 21)
        Bd.Producto("99802", "OTRO FICHEROS", 1D, 21)
        Dim actual As String = Environment.CurrentDirectory
        Dim foto As String = Nothing
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "ayuda-ficheros-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Try
            Shell_("mkdir -p 'c:/Saved Pictures' && ln -s 'c:/Saved Pictures' 'c:\Saved Pictures' && touch 'c:/Saved Pictures/FOTO FICHEROS.jpg' 'c:/Saved Pictures/SIN PRODUCTO.jpg'", carpeta)
            Environment.CurrentDirectory = carpeta
            Using f As New Ayuda.ficheros
                f.Show()
                f.Button1.PerformClick()
                Assert.Equal(2, f.ListBox1.Items.Count)
                foto = f.ListBox1.Items.Cast(Of String).Single(Function(i) i.EndsWith("FOTO FICHEROS.jpg"))
                f.Button4.PerformClick()
            End Using
        Finally
            Environment.CurrentDirectory = actual
            Shell_("rm -rf '" & carpeta & "'", actual)
        End Try

        Assert.Equal(foto, Sql("SELECT ImgPro FROM productos WHERE CodPro = '99801'"))
        Assert.IsType(Of DBNull)(Sql("SELECT ImgPro FROM productos WHERE CodPro = '99802'"))
    End Sub

    <Fact>
    Public Sub Button2CopiaLasRutasListadas()
        Dim actual As String = Environment.CurrentDirectory
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "ayuda-ficheros-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Try
            Shell_("mkdir -p 'c:/Saved Pictures' && ln -s 'c:/Saved Pictures' 'c:\Saved Pictures' && touch 'c:/Saved Pictures/A.jpg' 'c:/Saved Pictures/B.jpg'", carpeta)
            Environment.CurrentDirectory = carpeta
            Using f As New Ayuda.ficheros
                f.Show()
                f.Button1.PerformClick()
                f.Button2.PerformClick()
                Assert.Equal(String.Join(vbCrLf, f.ListBox1.Items.Cast(Of String)), Clipboard.GetText())
            End Using
        Finally
            Environment.CurrentDirectory = actual
            Shell_("rm -rf '" & carpeta & "'", actual)
        End Try
    End Sub

    ''' <summary>Before the folder is listed: each copy button empties the clipboard and the screen stays.</summary>
    <Fact>
    Public Sub SinListarLosBotonesDeCopiaVacianElPortapapeles()
        Clipboard.SetText("ANTERIOR")
        Using f As New Ayuda.ficheros
            f.Show()
            f.Button2.PerformClick()
            f.Button3.PerformClick()
        End Using
        Assert.False(Clipboard.ContainsText())
    End Sub

    Private Sub Shell_(ByVal orden As String, ByVal carpeta As String)
        Dim p As New ProcessStartInfo("/bin/sh", "-c """ & orden & """")
        p.UseShellExecute = False
        p.WorkingDirectory = carpeta
        Using pr As Process = Process.Start(p)
            pr.WaitForExit()
            Assert.Equal(0, pr.ExitCode)
        End Using
    End Sub

End Class
