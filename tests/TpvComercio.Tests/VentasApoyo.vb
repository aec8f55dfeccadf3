''' <summary>
''' What the start and sales tests share: the rows they write (with GestionComun's Sql), the
''' program's way into the sales screen (MDIParent1's Ventas button) and the answers given to the
''' dialogs it opens.
''' </summary>
Friend Module VentasApoyo
    ''' <summary>
    ''' No till today (nor change, tickets or lines of a till no longer there); drinks families
    ''' F01..F09 (hoja 1..9, two pages); family F01 holds 27 products 101..127 (three pages of 13)
    ''' at 1.50, stock 100, barcode 84000000000 and the number (102: 8400000000002); salon tables
    ''' M1..M15 and bar seats B1..B15, all free.
    ''' </summary>
    Public Sub DatosVenta()
        ' The drawer script is started in the working directory "C:\", taken as a folder of that
        ' name in the current one (the runner's: the test assembly's folder).
        Process.Start("mkdir", "-p 'C:\'").WaitForExit()
        Sql("DELETE FROM cajas WHERE CajDat = CURDATE()")
        ' The till opened next may take the number of one removed: nothing of that one is left.
        For Each t In {"cambio WHERE CamCaj", "tickets WHERE TckCaj", "productosticket WHERE PtkCaj"}
            Sql("DELETE FROM " & t & " NOT IN (SELECT CajNum FROM cajas)")
        Next
        For Each t In {"familias", "productos", "salon", "habitaciones", "ticketsabiertos"}
            Sql("DELETE FROM " & t)
        Next
        Sql("UPDATE configuracion SET opencajon = '1', Imprimir = 'IMPRIMIR', Pago = 'EFECTIVO', Terraza = '0'")
        For i As Integer = 1 To 9
            Sql("INSERT INTO familias (CodFam, DesFam, ImgFam, hoja, plato, botella) VALUES (@p0, @p1, '', @p2, 'BEBIDA', 0)", "F0" & i, "FAMILIA " & i, i)
        Next
        For i As Integer = 1 To 27
            Sql("INSERT INTO productos (CodPro, DesPro, PrePro, StoPro, FamPro, IvaPro, ImgPro, BarPro, OrdPro) VALUES (@p0, @p1, 1.5, 100, 'F01', 10, '', @p2, @p3)",
                CStr(100 + i), "PRODUCTO " & i, "84000000000" & i.ToString("00"), i)
        Next
        For i As Integer = 1 To 15
            Sql("INSERT INTO salon (Id, CodMes, DesMes, ImgMes, TckMes, hoja) VALUES (@p0, @p1, @p2, '', 0, 1)", i, "M" & i, "Mesa " & i)
            Sql("INSERT INTO habitaciones (Id, CodMes, DesMes, ImgMes, TckMes, hoja) VALUES (@p0, @p1, @p2, '', 0, 1)", i, "B" & i, "Barra " & i)
        Next
    End Sub

    ''' <summary>
    ''' Text of every message box shown since the last Iniciar; each is closed as it opens.
    ''' </summary>
    Public Mensajes As New List(Of String)
    Private Respuestas As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private WithEvents Reloj As Timer

    ''' <summary>
    ''' The next dialog of type T that opens gets accion done on it (which should close it).
    ''' </summary>
    Public Sub AlAbrir(Of T As Form)(ByVal accion As Action(Of T))
        Respuestas.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) accion(CType(f, T))))
    End Sub

    Private Sub Reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Reloj.Tick
        Dim abiertas = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.Modal).ToList()
        ' A message box is on top of the dialog that shows it: it is answered first.
        Dim caja = abiertas.FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
        If caja IsNot Nothing Then
            Dim campo = caja.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Mensajes.Add(If(campo Is Nothing, caja.Text, CStr(campo.GetValue(caja))))
            caja.Close()
            Return
        End If
        For Each f As Form In abiertas
            Dim r = Respuestas.FirstOrDefault(Function(x) x.Key Is f.GetType())
            If r.Value IsNot Nothing Then
                Respuestas.Remove(r)
                r.Value.Invoke(f)
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the main window, as the program starts.
    ''' </summary>
    Public Function Iniciar() As MDIParent1
        Mensajes.Clear()
        Respuestas.Clear()
        If Reloj Is Nothing Then Reloj = New Timer With {.Interval = 50}
        Reloj.Start()
        Dim mdi As New MDIParent1
        mdi.Show()
        Application.DoEvents()
        Return mdi
    End Function

    ''' <summary>
    ''' Opens the sales screen as the user does: MDIParent1's Ventas button.
    ''' </summary>
    Public Function AbrirVentas(ByRef mdi As MDIParent1) As Fprincipal7
        mdi = Iniciar()
        mdi.BtnVentas.PerformClick()
        Application.DoEvents()
        Return CType(mdi.ActiveMdiChild, Fprincipal7)
    End Function

    ''' <summary>
    ''' Closes the main window (and so the sales screen), answering its questions with the default.
    ''' </summary>
    Public Sub Cerrar(ByVal mdi As MDIParent1)
        If mdi IsNot Nothing AndAlso Not mdi.IsDisposed Then mdi.Close()
        Application.DoEvents()
        Reloj.Stop()
    End Sub
End Module
