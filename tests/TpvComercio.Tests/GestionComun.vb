Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient

''' <summary>
''' Lo que comparten las pruebas de las pantallas de gestión: SQL contra tpvman para escribir y
''' leer las filas de cada prueba, y el modo de pulsar o responder los controles de un formulario.
''' </summary>
Friend Module GestionComun
    ''' <summary>La fila de la rejilla, de la banda que sea, cuya celda clave vale valor.</summary>
    Friend Function FilaDe(ByVal grid As UltraGrid, ByVal clave As String, ByVal valor As Object) As UltraGridRow
        Return FilaDe(grid.Rows, clave, valor)
    End Function

    Private Function FilaDe(ByVal filas As IEnumerable(Of UltraGridRow), ByVal clave As String, ByVal valor As Object) As UltraGridRow
        For Each r As UltraGridRow In filas
            If r.Cells.Exists(clave) AndAlso r.Cells(clave).Value.ToString = valor.ToString Then Return r
            For Each hijas As UltraGridChildBand In r.ChildBands
                Dim h As UltraGridRow = FilaDe(hijas.Rows, clave, valor)
                If h IsNot Nothing Then Return h
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>Lanza el evento del control como lo haría el usuario (OnClick, OnLeave...).</summary>
    Friend Sub Lanzar(ByVal c As Control, ByVal metodo As String, Optional ByVal e As EventArgs = Nothing)
        Dim m As MethodInfo = c.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        m.Invoke(c, New Object() {If(e, EventArgs.Empty)})
    End Sub

    Friend Sub Pulsar(ByVal c As Control)
        Lanzar(c, "OnClick")
    End Sub

    Friend Sub DobleClic(ByVal c As Control)
        Lanzar(c, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
    End Sub

    ''' <summary>Hasta que aparece una ventana de ese tipo, o un segundo; deja correr sus eventos.</summary>
    Friend Function Abierto(Of T As Form)() As T
        For i As Integer = 1 To 50
            Application.DoEvents()
            For Each f As Form In Application.OpenForms
                If TypeOf f Is T Then Return CType(f, T)
            Next
            Threading.Thread.Sleep(20)
        Next
        Return Nothing
    End Function

    Private ReadOnly CarpetaPdf As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    ''' <summary>Los PDF que la cola TPV ha dejado en ~/PDF.</summary>
    Friend Function Impresos() As Integer
        If Not IO.Directory.Exists(CarpetaPdf) Then Return 0
        Return IO.Directory.GetFiles(CarpetaPdf, "*.pdf").Length
    End Function

    ''' <summary>Espera (hasta 20 s) a que la cola TPV deje un PDF más de los que había.</summary>
    Friend Function SeImprime(ByVal antes As Integer) As Boolean
        For i As Integer = 1 To 100
            If Impresos() > antes Then Return True
            Threading.Thread.Sleep(200)
        Next
        Return False
    End Function

    ''' <summary>El texto del PDF más nuevo de ~/PDF, una vez que la cola ha dejado uno más.</summary>
    Friend Function TextoImpreso(ByVal antes As Integer) As String
        If Not SeImprime(antes) Then Return ""
        Threading.Thread.Sleep(1000)
        Dim ultimo As String = IO.Directory.GetFiles(CarpetaPdf, "*.pdf").OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last()
        Dim p As New ProcessStartInfo("pdftotext", "-layout """ & ultimo & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using pr As Process = Process.Start(p)
            Return Text.RegularExpressions.Regex.Replace(pr.StandardOutput.ReadToEnd(), " {2,}", " ")
        End Using
    End Function
End Module

''' <summary>
''' Responde, una tras otra, las ventanas modales (ShowDialog, MsgBox) que se abran mientras vive:
''' cada acción recibe la ventana nueva. Una ventana que llega sin acción pendiente se anota en
''' Inesperadas y se cierra, para que la prueba no quede esperando.
''' </summary>
Friend Class Dialogos
    Implements IDisposable

    Private ReadOnly Pendientes As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly Vistas As New HashSet(Of Form)
    Private WithEvents Reloj As New Timer With {.Interval = 100}
    Friend ReadOnly Inesperadas As New List(Of String)

    ''' <summary>Cada acción responde a la siguiente ventana que se abra, sea cual sea.</summary>
    Friend Sub New(ByVal ParamArray acciones() As Action(Of Form))
        For Each a As Action(Of Form) In acciones
            Pendientes.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(Form), a))
        Next
        For Each f As Form In Application.OpenForms
            Vistas.Add(f)
        Next
        Reloj.Start()
    End Sub

    ''' <summary>Responde a la siguiente ventana de tipo T; las que se abran antes son inesperadas.</summary>
    Friend Function Y(Of T As Form)(ByVal accion As Action(Of T)) As Dialogos
        Pendientes.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) accion(CType(f, T))))
        Return Me
    End Function

    Friend ReadOnly Property Respondidas As Boolean
        Get
            Return Pendientes.Count = 0
        End Get
    End Property

    Private Sub Reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Visible AndAlso f.Modal AndAlso Vistas.Add(f) Then
                If Pendientes.Count > 0 AndAlso Pendientes.Peek().Key.IsInstanceOfType(f) Then
                    Try
                        Pendientes.Dequeue().Value.Invoke(f)
                    Catch ex As Exception
                        Inesperadas.Add(f.Text & ": " & ex.Message)
                        f.Close()
                    End Try
                Else
                    Inesperadas.Add(f.Text & ": " & Mensaje(f))
                    f.DialogResult = DialogResult.Cancel
                    f.Close()
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>El texto de un cuadro de mensaje, o el de los controles de la ventana.</summary>
    Friend Shared Function Mensaje(ByVal f As Form) As String
        Dim campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If campo IsNot Nothing Then Return CStr(campo.GetValue(f))
        Return String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Reloj.Stop()
        Reloj.Dispose()
    End Sub
End Class
