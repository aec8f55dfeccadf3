Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Lo que comparten las pruebas de facturación: SQL contra tpvman para escribir y leer las filas
''' de cada prueba, el modo de lanzar los manejadores de un formulario y de responder sus ventanas.
''' </summary>
Friend Module Comun
    ''' <summary>Los dos dígitos del año, como los guardan las facturas.</summary>
    Friend Function Ano(ByVal fecha As Date) As String
        Return fecha.Year.ToString.Substring(2)
    End Function

    Friend Sub Cliente(ByVal num As Integer, ByVal nom As String)
        Sql("DELETE FROM cliente WHERE CliNum = @p0", num)
        Sql("INSERT INTO cliente (CliNum, CliNom, CliNif, CliDir, CliLoc) VALUES (@p0, @p1, '00000000T', 'CALLE SOL 2', 'TOLEDO')", num, nom)
    End Sub

    Friend Sub Proveedor(ByVal num As Integer, ByVal nom As String)
        Sql("DELETE FROM proveedores WHERE ProNum = @p0", num)
        Sql("INSERT INTO proveedores (ProNum, ProNom, ProDir, ProLoc) VALUES (@p0, @p1, 'CALLE LUNA 3', 'AVILA')", num, nom)
    End Sub

    ''' <summary>Un producto con precio de venta con IVA, coste, IVA y código de barras.</summary>
    Friend Sub Producto(ByVal cod As String, ByVal des As String, ByVal pre As Decimal, ByVal com As Decimal, ByVal iva As Integer, ByVal barras As String)
        Sql("DELETE FROM productos WHERE CodPro = @p0", cod)
        Sql("INSERT INTO productos (CodPro, DesPro, PrePro, PreCom, BenPro, IvaPro, BarPro, FamPro, StoPro) VALUES (@p0, @p1, @p2, @p3, 0, @p4, @p5, 'PRUEBAS', 1)", cod, des, pre, com, iva, barras)
    End Sub

    ''' <summary>Una factura de facturaslav; cada línea: código, concepto, unidades, precio, % IVA.</summary>
    Friend Sub FacturaLav(ByVal serie As String, ByVal num As Integer, ByVal cli As Integer, ByVal fecha As Date, ByVal ParamArray lineas()() As Object)
        Dim ano As String = Comun.Ano(fecha)
        Sql("DELETE FROM facturaslav WHERE FacSer = @p0 AND FacAno = @p1 AND FacNum = @p2", serie, ano, num)
        Sql("DELETE FROM productosfacturalav WHERE PFaSer = @p0 AND PFaAno = @p1 AND PFaNum = @p2", serie, ano, num)
        Sql("INSERT INTO facturaslav (FacSer, FacAno, FacNum, FacCli, FacDat, FacIva, FacRet, FacEst, FacEmp) VALUES (@p0, @p1, @p2, @p3, @p4, 0, 0, 'PC', 1)", serie, ano, num, cli, fecha.Date)
        For Each l As Object() In lineas
            Sql("INSERT INTO productosfacturalav (PFaSer, PFaAno, PFaNum, PFaRef, PFaCod, PFaCon, PFaUnd, PFaVen, PFaBen, PFaCos, PFaDto) VALUES (@p0, @p1, @p2, 'SF', @p3, @p4, @p5, @p6, @p7, 0, 0)",
                serie, ano, num, l(0), l(1), l(2), l(3), l(4))
        Next
    End Sub

    ''' <summary>Una factura de facturas; cada línea: código, concepto, unidades, precio, % IVA (PFaIva y PFaBen).</summary>
    Friend Sub FacturaVenta(ByVal serie As String, ByVal num As Integer, ByVal cli As Integer, ByVal fecha As Date, ByVal ParamArray lineas()() As Object)
        Dim ano As String = Comun.Ano(fecha)
        Sql("DELETE FROM facturas WHERE FacSer = @p0 AND FacAno = @p1 AND FacNum = @p2", serie, ano, num)
        Sql("DELETE FROM productosfactura WHERE PFaSer = @p0 AND PFaAno = @p1 AND PFaNum = @p2", serie, ano, num)
        Sql("INSERT INTO facturas (FacSer, FacAno, FacNum, FacCli, FacDat, FacIva, FacRet, FacEst) VALUES (@p0, @p1, @p2, @p3, @p4, 0, 0, 'CO')", serie, ano, num, cli, fecha.Date)
        For Each l As Object() In lineas
            Sql("INSERT INTO productosfactura (PFaSer, PFaAno, PFaNum, PFaRef, PFaCod, PFaCon, PFaUnd, PFaVen, PFaIva, PFaBen, PFaCos, PFaDto) VALUES (@p0, @p1, @p2, 'SF', @p3, @p4, @p5, @p6, @p7, @p7, 0, 0)",
                serie, ano, num, l(0), l(1), l(2), l(3), l(4))
        Next
    End Sub

    ''' <summary>Un pedido a proveedor; cada línea: código (de un producto, que se crea si falta), concepto, unidades, coste.</summary>
    Friend Sub Pedido(ByVal serie As String, ByVal num As String, ByVal prv As Integer, ByVal fecha As Date, ByVal ParamArray lineas()() As Object)
        Dim ano As String = Comun.Ano(fecha)
        Sql("DELETE FROM facturasprov WHERE FacSer = @p0 AND FacAno = @p1 AND FacNum = @p2", serie, ano, num)
        Sql("DELETE FROM productosfacturaprov WHERE PFaSer = @p0 AND PFaAno = @p1 AND PFaNum = @p2", serie, ano, num)
        Sql("INSERT INTO facturasprov (FacSer, FacAno, FacNum, FacPrv, FacDat, FacIva, FacRet, FacEst) VALUES (@p0, @p1, @p2, @p3, @p4, 0, 0, 'PC')", serie, ano, num, prv, fecha.Date)
        For Each l As Object() In lineas
            Sql("INSERT INTO productos (CodPro, DesPro, FamPro) SELECT @p0, @p1, 'PRUEBAS' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM productos WHERE CodPro = @p0)", l(0), l(1))
            Sql("INSERT INTO productosfacturaprov (PFaSer, PFaAno, PFaNum, PFaRef, PFaCod, PFaCon, PFaUnd, PFaCos, PFaVen, PFaBen, PFaDto) VALUES (@p0, @p1, @p2, 'SF', @p3, @p4, @p5, @p6, 0, 0, 0)",
                serie, ano, num, l(0), l(1), l(2), l(3))
        Next
    End Sub

    ''' <summary>Hasta que aparece una ventana de ese tipo, o dos segundos; deja correr sus eventos.</summary>
    Friend Function Abierto(Of T As Form)() As T
        For i As Integer = 1 To 100
            Application.DoEvents()
            For Each f As Form In Application.OpenForms
                If TypeOf f Is T AndAlso Not f.IsDisposed Then Return CType(f, T)
            Next
            Threading.Thread.Sleep(20)
        Next
        Return Nothing
    End Function

    ''' <summary>Cierra las ventanas que una prueba deja abiertas.</summary>
    Friend Sub CerrarTodo()
        Using d As New Dialogos()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Close()
                f.Dispose()
            Next
        End Using
    End Sub
End Module

''' <summary>
''' Responde, una tras otra, las ventanas modales (ShowDialog, MsgBox) que se abran mientras vive:
''' cada acción recibe la ventana nueva. Una ventana que llega sin acción pendiente se anota en
''' Inesperadas y se cierra, para que la prueba no quede esperando.
''' </summary>
Friend Class Dialogos
    Implements IDisposable

    Private ReadOnly Pendientes As Queue(Of Action(Of Form))
    Private ReadOnly Vistas As New HashSet(Of Form)
    Private WithEvents Reloj As New Timer With {.Interval = 100}
    Friend ReadOnly Inesperadas As New List(Of String)
    Friend ReadOnly Textos As New List(Of String)

    Friend Sub New(ByVal ParamArray acciones() As Action(Of Form))
        Pendientes = New Queue(Of Action(Of Form))(acciones)
        For Each f As Form In Application.OpenForms
            Vistas.Add(f)
        Next
        Reloj.Start()
    End Sub

    Private Sub Reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Visible AndAlso f.Modal AndAlso Vistas.Add(f) Then
                Textos.Add(Mensaje(f))
                If Pendientes.Count > 0 Then
                    Pendientes.Dequeue()(f)
                Else
                    Inesperadas.Add(f.Text & ": " & Mensaje(f))
                    f.DialogResult = DialogResult.Cancel
                    f.Close()
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Contesta con el botón que da ese resultado (Sí, Aceptar...).</summary>
    Friend Shared Function Responder(ByVal resultado As DialogResult) As Action(Of Form)
        Return Sub(f As Form)
                   For Each c As Control In Todos(f)
                       If TypeOf c Is Button AndAlso CType(c, Button).DialogResult = resultado Then
                           CType(c, Button).PerformClick()
                           Return
                       End If
                   Next
                   f.DialogResult = resultado
                   f.Close()
               End Sub
    End Function

    Private Shared Iterator Function Todos(ByVal c As Control) As IEnumerable(Of Control)
        For Each h As Control In c.Controls
            Yield h
            For Each n As Control In Todos(h)
                Yield n
            Next
        Next
    End Function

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

''' <summary>Cómo escribe el usuario en la rejilla: activa la celda, la edita y sale de ella.</summary>
Friend Module Rejilla
    Friend Sub Escribir(ByVal g As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal fila As Infragistics.Win.UltraWinGrid.UltraGridRow, ByVal columna As String, ByVal valor As Object)
        g.ActiveCell = fila.Cells(columna)
        g.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
        g.ActiveCell.Value = valor
        g.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
        Application.DoEvents()
    End Sub

    ''' <summary>La fila de la banda 0 cuyo número de factura es num.</summary>
    Friend Function Fila(ByVal g As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal num As Object) As Infragistics.Win.UltraWinGrid.UltraGridRow
        Return g.Rows.FirstOrDefault(Function(r) r.Cells("FacNum").Value.ToString = num.ToString)
    End Function
End Module
