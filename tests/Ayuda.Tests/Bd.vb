Imports System.IO
Imports MySql.Data.MySqlClient

''' <summary>
''' What the tests need around the program: rows of tpvman (written with Pruebas.Sql) and the
''' text of the PDF that the printer queue writes under ~/PDF.
''' </summary>
Module Bd

    Function Filas(ByVal sql As String) As DataTable
        Using cn As New MySqlConnection(CnStr), da As New MySqlDataAdapter(sql, cn)
            Dim dt As New DataTable
            da.Fill(dt)
            Return dt
        End Using
    End Function

    ''' <summary>A product as the sales screen reads it.</summary>
    Sub Producto(ByVal cod As String, ByVal des As String, ByVal pre As Decimal, ByVal iva As Integer)
        Sql("DELETE FROM productos WHERE CodPro = @p0 OR DesPro = @p1", cod, des)
        Sql("INSERT INTO productos (CodPro, DesPro, PrePro, IvaPro) VALUES (@p0, @p1, @p2, @p3)", cod, des, pre, iva)
    End Sub

    Sub Cliente(ByVal num As Integer, ByVal nom As String)
        Sql("DELETE FROM cliente WHERE CliNum = @p0", num)
        Sql("INSERT INTO cliente (CliNum, CliNom, CliDir, CliLoc) VALUES (@p0, @p1, 'CALLE SOL 2', 'TOLEDO')", num, nom)
    End Sub

    ''' <summary>A ticket header and its lines (description, units, price, VAT %) in till caja.</summary>
    Sub Ticket(ByVal caja As Integer, ByVal num As Integer, ByVal ParamArray lineas()() As Object)
        Sql("DELETE FROM tickets WHERE TckCaj = @p0 AND TckNum = @p1", caja, num)
        Sql("DELETE FROM productosticket WHERE PtkCaj = @p0 AND PtkNum = @p1", caja, num)
        Sql("INSERT INTO tickets (TckNum, TckCaj, TckPag, Fecha, mesa, comensales) VALUES (@p0, @p1, 'EFECTIVO', NOW(), '', '')", num, caja)
        For Each l As Object() In lineas
            Sql("INSERT INTO productosticket (PtkNum, PtkCaj, PtkPro, PtkDes, PtkCan, PtkPre, PtkDto, PtkIva) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 0, @p6)",
                     num, caja, l(0), l(1), l(2), l(3), l(4))
        Next
    End Sub

    Private vistos As New HashSet(Of String)

    ''' <summary>
    ''' Waits (at most a minute) for a PDF, written under ~/PDF after desde and not yet returned,
    ''' whose text holds marca, and returns that text with runs of spaces made one.
    ''' </summary>
    Function Pdf(ByVal desde As Date, ByVal marca As String) As String
        Dim carpeta As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")
        Dim hasta As Date = Now.AddSeconds(60)
        Do While Now < hasta
            If Directory.Exists(carpeta) Then
                For Each f As String In Directory.GetFiles(carpeta, "*.pdf")
                    If Not vistos.Contains(f) AndAlso File.GetLastWriteTime(f) >= desde.AddSeconds(-1) Then
                        Dim t As String = TextoDe(f)
                        If t.Contains(marca) AndAlso vistos.Add(f) Then Return t
                    End If
                Next
            End If
            Threading.Thread.Sleep(500)
        Loop
        Throw New TimeoutException("Ningún PDF con """ & marca & """ en " & carpeta)
    End Function

    Private Function TextoDe(ByVal fichero As String) As String
        Dim p As New ProcessStartInfo("pdftotext", "-layout """ & fichero & """ -")
        p.UseShellExecute = False
        p.RedirectStandardOutput = True
        Using pr As Process = Process.Start(p)
            Dim s As String = pr.StandardOutput.ReadToEnd()
            pr.WaitForExit()
            Return Text.RegularExpressions.Regex.Replace(s, " {2,}", " ")
        End Using
    End Function

End Module
